' Stand-in for DevExpress WinForms (DevExpress.XtraEditors): the value editors, each a real WinForms control inside.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraEditors

    ''' <summary>
    ''' An editor: holds EditValue, shows it in an inner WinForms control and raises
    ''' EditValueChanging (cancellable), EditValueChanged and TextChanged when it changes.
    ''' </summary>
    <DefaultEvent("EditValueChanged")>
    Public Class BaseEdit
        Inherits UserControl
        Private _value As Object, _error As String = "", _errors As ErrorProvider
        Private ReadOnly _props As RepositoryItem
        Protected Updating As Boolean
        Protected ReadOnly Inner As Control
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event Modified As EventHandler
        Public Event InvalidValue As EventHandler

        Public Sub New()
            _props = CreateProperties()
            _props.OwnerEdit = Me
            AddHandler _props.PropertiesChanged, Sub() OnPropertiesChanged()
            Inner = CreateInner()
            Inner.Dock = DockStyle.Fill
            Controls.Add(Inner)
            AddHandler Inner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler Inner.MouseWheel, Sub(s, e) OnMouseWheel(e)
            AddHandler Inner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler Inner.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler Inner.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler Inner.MouseLeave, Sub(s, e) OnMouseLeave(e)
            AddHandler Inner.Click, Sub(s, e) OnClick(e)
            AddHandler Inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Inner.GotFocus, AddressOf Inner_FocusChanged
            AddHandler Inner.LostFocus, AddressOf Inner_FocusChanged
        End Sub

        Private _fromInner As Boolean, _innerFocused As Boolean

        ''' <summary>GotFocus/LostFocus are raised for the inner control's focus only.</summary>
        Private Sub Inner_FocusChanged(sender As Object, e As EventArgs)
            If Inner.Focused = _innerFocused Then Return
            _innerFocused = Inner.Focused
            _fromInner = True
            Try
                If Inner.Focused Then OnGotFocus(e) Else OnLostFocus(e)
            Finally
                _fromInner = False
            End Try
            ShowValue()
            ApplyAppearance()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If _fromInner Then MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If _fromInner Then MyBase.OnLostFocus(e)
        End Sub

        ''' <summary>
        ''' Mono's ContainerControl.Select goes on into the inner control even when the field being left
        ''' refused its validation and kept the focus, so that field is validated (and its message shown)
        ''' a second time; .NET stops there.
        ''' </summary>
        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            Dim c As IContainerControl = If(Parent Is Nothing, Nothing, Parent.GetContainerControl())
            If c IsNot Nothing Then
                c.ActiveControl = Me
                If c.ActiveControl IsNot Me Then Return
            End If
            MyBase.Select(directed, forward)
        End Sub

        ''' <summary>
        ''' When the field being left refuses a click into the inner control, Mono keeps that field (outside this editor)
        ''' as this editor's active control, and the focus coming into the editor (WM_SETFOCUS, e.g. by Tab) throws
        ''' "Cannot activate invisible or disabled control"; .NET keeps only the editor's own children active.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            If m.Msg = &H7 AndAlso ActiveControl IsNot Nothing AndAlso Not Contains(ActiveControl) Then
                GetType(ContainerControl).GetField("active_control", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Me, Nothing)
            End If
            MyBase.WndProc(m)
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItem
        End Function

        ''' <summary>
        ''' A DevExpress editor paints itself and hosts no plain WinForms control. Here every editor
        ''' shows its value in the control this method makes, a borderless Label by default. As a
        ''' result, the inner control's own selection, caret and scrolling behaviour is what the
        ''' user gets.
        ''' </summary>
        Protected Overridable Function CreateInner() As Control
            Return New Label With {.AutoSize = False}
        End Function

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        Public ReadOnly Property EditorTypeName As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _props.LookAndFeel
            End Get
        End Property

        Public Property OldEditValue As Object
        Public Property IsModified As Boolean
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        ''' <summary>
        ''' EnterMoveNextControl, MenuManager, the tooltip members and InplaceType are only stored
        ''' in this stub. In DevExpress, EnterMoveNextControl makes the Enter key move the focus to
        ''' the next control, and ToolTip text appears when the mouse rests on the editor; neither
        ''' happens here.
        ''' </summary>
        Public Property EnterMoveNextControl As Boolean
        Public Property InplaceType As Integer

        Public Overridable Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetValue(value, False)
            End Set
        End Property

        ''' <summary>Changes the value through EditValueChanging; returns False when a handler refused.</summary>
        Protected Function SetValue(value As Object, fromUser As Boolean) As Boolean
            If SameValue(value, _value) Then
                If Not fromUser Then ShowValue()
                Return True
            End If
            Dim e As New ChangingEventArgs(_value, value)
            OnEditValueChanging(e)
            If e.Cancel Then
                ShowValue()
                Return False
            End If
            Dim oldText As String = Text
            OldEditValue = _value
            _value = e.NewValue
            If fromUser Then IsModified = True : RaiseEvent Modified(Me, EventArgs.Empty) Else ShowValue()
            OnEditValueChanged(EventArgs.Empty)
            If Text <> oldText Then OnTextChanged(EventArgs.Empty)
            Return True
        End Function

        Protected Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function

        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            _props.RaiseEditValueChanging(Me, e)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            If _props.IsLoading Then Return
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub

        ''' <summary>Puts the value into the inner control without raising value events.</summary>
        Protected Overridable Sub ShowValue()
            If Updating OrElse Inner Is Nothing Then Return
            Updating = True
            Try
                Inner.Text = DisplayText
            Finally
                Updating = False
            End Try
        End Sub

        ''' <summary>The text shown: EditFormat while focused, DisplayFormat otherwise.</summary>
        Protected Overridable ReadOnly Property DisplayText As String
            Get
                If _value Is Nothing OrElse TypeOf _value Is DBNull Then Return ""
                If Inner IsNot Nothing AndAlso Inner.Focused AndAlso Not _props.EditFormat.IsEmpty Then Return _props.EditFormat.GetDisplayText(_value)
                Return _props.GetDisplayText(_value)
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                If Inner Is Nothing Then Return ""
                Return Inner.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        ''' <summary>The error shown next to the editor (an ErrorProvider icon with the text as tip).</summary>
        Public Property ErrorText As String
            Get
                Return _error
            End Get
            Set(value As String)
                _error = If(value, "")
                If _errors Is Nothing AndAlso _error = "" Then Return
                If _errors Is Nothing Then _errors = New ErrorProvider With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}
                _errors.SetIconAlignment(Me, ErrorIconAlignment.MiddleRight)
                _errors.SetIconPadding(Me, -18)
                _errors.SetError(Me, _error)
            End Set
        End Property

        ''' <summary>
        ''' ErrorIcon is stored but never read: the ErrorText setter always shows the
        ''' ErrorProvider's default icon. DevExpress shows this image as the error icon when it is
        ''' set.
        ''' </summary>
        Public Property ErrorIcon As Image

        Public Overridable Function DoValidate() As Boolean
            Dim e As New CancelEventArgs
            OnValidating(e)
            If Not e.Cancel Then OnValidated(EventArgs.Empty)
            Return Not e.Cancel
        End Function

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub

        Public Sub SendKey(e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub

        Protected Overridable Sub OnPropertiesChanged()
            Inner.Enabled = True
            ApplyReadOnly(_props.ReadOnly)
            ShowValue()
            ApplyAppearance()
        End Sub

        Protected Overridable Sub ApplyReadOnly(value As Boolean)
        End Sub

        ''' <summary>Applies Appearance, then the state's appearance (disabled, read-only, focused).</summary>
        Protected Overridable Sub ApplyAppearance()
            Dim a As AppearanceObject = _props.Appearance
            Dim state As AppearanceObject = If(Not Enabled, _props.AppearanceDisabled, If(_props.ReadOnly, _props.AppearanceReadOnly, If(Inner.Focused, _props.AppearanceFocused, Nothing)))
            a.ApplyTo(Inner)
            If state IsNot Nothing Then state.ApplyTo(Inner)
            If TypeOf Inner Is TextBox AndAlso a.Options.UseTextOptions Then
                Dim h As HorzAlignment = a.TextOptions.HAlignment
                Dim al As HorizontalAlignment = If(h = HorzAlignment.Far, HorizontalAlignment.Right, If(h = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
                If CType(Inner, TextBox).TextAlign <> al Then CType(Inner, TextBox).TextAlign = al
            End If
            Dim tb As TextBoxBase = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then
                Dim bs As BorderStyle = If(_props.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, If(_props.BorderStyle = BorderStyles.Default OrElse _props.BorderStyle = BorderStyles.Style3D, BorderStyle.Fixed3D, BorderStyle.FixedSingle))
                If tb.BorderStyle <> bs Then tb.BorderStyle = bs
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            OnPropertiesChanged()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyAppearance()
        End Sub

        Public Sub SelectAll()
            Dim tb As TextBoxBase = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.SelectAll()
            Dim cb As ComboBox = TryCast(Inner, ComboBox)
            If cb IsNot Nothing AndAlso cb.DropDownStyle <> ComboBoxStyle.DropDownList Then cb.SelectAll()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _errors IsNot Nothing Then _errors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A text editor on a WinForms TextBox; typing sets EditValue (a string, or a number/date under a mask).
    ''' The popup editors derive from it with their own inner control.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Public Sub New()
            If Box Is Nothing Then Return
            AddHandler Box.TextChanged, AddressOf Box_TextChanged
            AddHandler Box.KeyPress, AddressOf Box_KeyPress
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New TextBoxMaskBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        ''' <summary>The inner text box (Nothing for editors with another inner control).</summary>
        Protected ReadOnly Property Box As TextBox
            Get
                Return TryCast(Inner, TextBox)
            End Get
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return Properties.BorderStyle
            End Get
            Set(value As BorderStyles)
                Properties.BorderStyle = value
            End Set
        End Property

        Private Sub Box_TextChanged(sender As Object, e As EventArgs)
            If Updating Then Return
            If SetValue(ParseText(Box.Text), True) Then OnTextChanged(e)
        End Sub

        ''' <summary>The value for a typed text: a string, or under a numeric/date mask a number/date.</summary>
        Protected Overridable Function ParseText(s As String) As Object
            Dim m As DevExpress.XtraEditors.Mask.MaskProperties = Properties.Mask
            If s = "" AndAlso m.MaskType <> DevExpress.XtraEditors.Mask.MaskType.None AndAlso m.MaskType <> DevExpress.XtraEditors.Mask.MaskType.Simple Then Return Nothing
            Select Case m.MaskType
                Case DevExpress.XtraEditors.Mask.MaskType.Numeric
                    Dim d As Decimal
                    If Decimal.TryParse(s, d) Then Return d
                Case DevExpress.XtraEditors.Mask.MaskType.DateTime, DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
                    Dim t As Date
                    If Date.TryParse(s, t) Then Return t
            End Select
            Return s
        End Function

        Private Sub Box_KeyPress(sender As Object, e As KeyPressEventArgs)
            Dim m As DevExpress.XtraEditors.Mask.MaskProperties = Properties.Mask
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Properties.ReadOnly Then Return
            ' Only Simple and Regular masks limit typed characters by mask position, and Numeric
            ' limits them to digits, signs and separators. DateTime and every other mask type let
            ' any key through in this stub, unlike DevExpress, whose masked editors accept only
            ' input that fits the mask.
            Select Case m.MaskType
                Case DevExpress.XtraEditors.Mask.MaskType.Simple, DevExpress.XtraEditors.Mask.MaskType.Regular
                    Dim pos As Integer = Box.SelectionStart
                    Dim mask As String = m.EditMask
                    Dim lit As String = ""
                    While pos < mask.Length AndAlso DevExpress.XtraEditors.Mask.MaskProperties.IsLiteral(mask(pos)) AndAlso mask(pos) <> e.KeyChar
                        lit &= mask(pos) : pos += 1
                    End While
                    e.Handled = True
                    If pos >= mask.Length OrElse Not DevExpress.XtraEditors.Mask.MaskProperties.Fits(mask(pos), e.KeyChar) Then Return
                    Dim t As String = Box.Text.Remove(Box.SelectionStart, Box.SelectionLength)
                    Dim ss As Integer = Box.SelectionStart
                    Box.Text = t.Substring(0, ss) & lit & e.KeyChar & t.Substring(Math.Min(t.Length, ss + lit.Length + 1))
                    Box.SelectionStart = pos + 1
                Case DevExpress.XtraEditors.Mask.MaskType.Numeric
                    If Not (Char.IsDigit(e.KeyChar) OrElse "-+.,".IndexOf(e.KeyChar) >= 0) Then e.Handled = True
            End Select
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            If Box IsNot Nothing AndAlso Not Properties.Mask.IsMatch(Box.Text) Then
                ErrorText = "Die Eingabe ist unvollständig."
                e.Cancel = True
                Return
            End If
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub ApplyReadOnly(value As Boolean)
            If Box IsNot Nothing Then Box.ReadOnly = value
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            If Box IsNot Nothing Then
                Box.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
                Box.CharacterCasing = Properties.CharacterCasing
                Box.PasswordChar = Properties.PasswordChar
                Box.UseSystemPasswordChar = Properties.UseSystemPasswordChar
            End If
            MyBase.OnPropertiesChanged()
        End Sub

        ''' <summary>The selected text of the inner control.</summary>
        Public Property SelectedText As String
            Get
                If Box IsNot Nothing Then Return Box.SelectedText
                Dim cb As ComboBox = TryCast(Inner, ComboBox)
                Return If(cb Is Nothing, If(DisplayText, ""), cb.SelectedText)
            End Get
            Set(value As String)
                If Box IsNot Nothing Then Box.SelectedText = value : Return
                Dim cb As ComboBox = TryCast(Inner, ComboBox)
                If cb IsNot Nothing AndAlso cb.DropDownStyle <> ComboBoxStyle.DropDownList Then cb.SelectedText = value Else Text = value
            End Set
        End Property

        Public Overridable Sub Copy()
            If SelectedText <> "" Then Clipboard.SetText(SelectedText)
        End Sub

        Public Overridable Sub Cut()
            Copy()
            If Not Properties.ReadOnly Then SelectedText = ""
        End Sub

        Public Overridable Sub Paste()
            If Not Properties.ReadOnly AndAlso Clipboard.ContainsText() Then SelectedText = Clipboard.GetText()
        End Sub

        Public Sub DeselectAll()
            If Box IsNot Nothing Then Box.DeselectAll()
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return If(Box Is Nothing, 0, Box.SelectionStart)
            End Get
            Set(value As Integer)
                If Box IsNot Nothing Then Box.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return If(Box Is Nothing, 0, Box.SelectionLength)
            End Get
            Set(value As Integer)
                If Box IsNot Nothing Then Box.SelectionLength = value
            End Set
        End Property
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Box.Multiline = True
            Box.ScrollBars = ScrollBars.Vertical
            Box.AcceptsReturn = True
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 96)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Box.ScrollBars = Properties.ScrollBars
            Box.WordWrap = Properties.WordWrap
            Box.AcceptsReturn = Properties.AcceptsReturn
            Box.AcceptsTab = Properties.AcceptsTab
            MyBase.OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Lines As String()
            Get
                Return Box.Lines
            End Get
        End Property

        Public Sub ScrollToCaret()
            Box.ScrollToCaret()
        End Sub
    End Class

End Namespace
