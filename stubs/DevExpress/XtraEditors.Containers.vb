' Stand-in for DevExpress WinForms (DevExpress.XtraEditors): forms, labels, buttons, panels, split containers, message box.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace Global.DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum

    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ''' <summary>The inner text box of a text editor.</summary>
    Public Class TextBoxMaskBox
        Inherits TextBox
        ' A click focuses Mono's TextBox in its WndProc and selects it again in Control's: a field being left that refuses its
        ' validation (with a message) is validated twice. .NET tries once, and so does the box here (&H201 = WM_LBUTTONDOWN).
        Protected Overrides Sub WndProc(ByRef m As Message)
            If m.Msg = &H201 AndAlso Not Focused AndAlso Not Focus() Then Return
            MyBase.WndProc(m)
        End Sub
    End Class

    Public Class XtraForm
        Inherits Form
        Private ReadOnly _appearance As New AppearanceObject
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public Property AllowFormSkin As Boolean = True
        Public Property AllowMdiBar As Boolean
        Public Property FormBorderEffect As Integer

        Private _modalGesperrt As Boolean, _schliessen As Boolean, _dialogeDavor As Integer = -1

        ''' <summary>
        ''' Mono's Form.ShowDialog sets Enabled = False on every other open form, so that each of their
        ''' controls reads Enabled = False and raises EnabledChanged; .NET only disables the window.
        ''' The form keeps Enabled here and notes how many modal dialogs were open before this one: while
        ''' more are open, it stands behind a dialog and takes no mouse input (WndProc).
        ''' </summary>
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            If _modalGesperrt Then Return
            If Not Enabled AndAlso VonShowDialog() Then
                If Not HinterDialog() Then _dialogeDavor = OffeneDialoge()
                _modalGesperrt = True
                Try
                    Enabled = True
                Finally
                    _modalGesperrt = False
                End Try
                Return
            End If
            MyBase.OnEnabledChanged(e)
        End Sub

        ''' <summary>Whether the nearest Enabled setter on the stack was called by Form.ShowDialog.</summary>
        Private Shared Function VonShowDialog() As Boolean
            Dim frames As StackFrame() = New StackTrace().GetFrames()
            Dim i As Integer = Array.FindIndex(frames, Function(f) f.GetMethod().Name = "set_Enabled")
            If i < 0 OrElse i + 1 >= frames.Length Then Return False
            Dim caller As Reflection.MethodBase = frames(i + 1).GetMethod()
            Return caller.Name = "ShowDialog" AndAlso caller.DeclaringType Is GetType(Form)
        End Function

        Private Function HinterDialog() As Boolean
            Return _dialogeDavor >= 0 AndAlso OffeneDialoge() > _dialogeDavor
        End Function

        Private Shared Function OffeneDialoge() As Integer
            Return Application.OpenForms.Cast(Of Form)().Count(Function(f) f.Modal AndAlso f.Visible)
        End Function

        ''' <summary>
        ''' Closing under Mono validates every child (ValidateChildren); .NET validates only the active
        ''' control and its containers, so a hidden or disabled editor the user never entered is not checked.
        ''' Mono hands a click on a form behind a modal dialog to the form's own window, where the enabled
        ''' form would select a field (validating the one it leaves); .NET gives that form no input.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            If m.Msg >= &H200 AndAlso m.Msg <= &H20E AndAlso HinterDialog() Then Return ' WM_MOUSEFIRST..WM_MOUSELAST
            Dim vorher As Boolean = _schliessen
            _schliessen = (m.Msg = &H10) ' WM_CLOSE
            Try
                MyBase.WndProc(m)
            Finally
                _schliessen = vorher
            End Try
        End Sub

        Public Overrides Function ValidateChildren() As Boolean
            If Not _schliessen Then Return MyBase.ValidateChildren()
            _schliessen = False
            Return Validate()
        End Function

        ''' <summary>
        ''' Mono's ContainerControl.Validate only logs "not yet implemented"; .NET validates the active control
        ''' and its containers, so that a form's Me.Validate() takes the value being typed.
        ''' </summary>
        Public Shadows Function Validate() As Boolean
            Dim c As Control = ActiveControl
            While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                c = CType(c, ContainerControl).ActiveControl
            End While
            Const flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            While c IsNot Nothing AndAlso c IsNot Me
                If c.CausesValidation Then
                    Dim e As New CancelEventArgs
                    GetType(Control).GetMethod("OnValidating", flags).Invoke(c, {e})
                    If e.Cancel Then Return False
                    GetType(Control).GetMethod("OnValidated", flags).Invoke(c, {EventArgs.Empty})
                End If
                c = c.Parent
            End While
            Return True
        End Function
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Private ReadOnly _appearance As New AppearanceObject
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
    End Class

    ''' <summary>A label whose Appearance (font, colours, alignment, wrap) is applied to a WinForms Label.</summary>
    Public Class LabelControl
        Inherits Label
        Private ReadOnly _appearance As New AppearanceObject
        Private _sizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        ''' <summary>Mono's Label draws with LineLimit and so leaves a label lower than one line blank; DevExpress draws it clipped.</summary>
        Private Shared ReadOnly _format As Reflection.FieldInfo = GetType(Label).GetField("string_format", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Public Sub New()
            AutoSize = True
            AddHandler _appearance.Changed, Sub() ApplyAppearance()
            Dim sf As StringFormat = TryCast(_format?.GetValue(Me), StringFormat)
            If sf IsNot Nothing Then sf.FormatFlags = sf.FormatFlags And Not StringFormatFlags.LineLimit
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property AllowHtmlString As Boolean
        Public Property LineVisible As Boolean
        Public Property ShowLineShadow As Boolean
        Public Property LineLocation As Integer
        Public Property LineOrientation As Integer
        Public Property ImageAlignToText As Integer
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _sizeMode = value
                AutoSize = value = LabelAutoSizeMode.Horizontal OrElse value = LabelAutoSizeMode.Default
                ApplyAppearance()
            End Set
        End Property
        Private Sub ApplyAppearance()
            _appearance.ApplyTo(Me)
            If _appearance.Image IsNot Nothing Then Image = _appearance.Image
            Dim t As TextOptions = _appearance.TextOptions
            If t.HAlignment <> HorzAlignment.Default OrElse t.VAlignment <> VertAlignment.Default Then
                If t.VAlignment = VertAlignment.Default Then t.VAlignment = VertAlignment.Top
                TextAlign = t.ToContentAlignment()
            End If
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyAppearance()
        End Sub
        ''' <summary>
        ''' Vertical mode: the label keeps its width and grows to the height of the text as it wraps it
        ''' when drawn (TextRenderer measures wider on Mono and so gave a line too many).
        ''' </summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            ZeileAnpassen()
            If _sizeMode = LabelAutoSizeMode.Vertical AndAlso Width > 0 Then
                Height = GetPreferredSize(New Size(Width, 0)).Height
            End If
        End Sub
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ZeileAnpassen()
        End Sub
        ''' <summary>
        ''' A label sized for one line (None or Vertical) widens to its unwrapped text, or to its widest
        ''' word where it wraps, when that is at most a fifth wider: the designer fitted it to Verdana,
        ''' and the font that stands in for Verdana here is wider.
        ''' </summary>
        Private Sub ZeileAnpassen()
            If _sizeMode <> LabelAutoSizeMode.None AndAlso _sizeMode <> LabelAutoSizeMode.Vertical OrElse Height >= 2 * Font.Height OrElse Text = "" Then Return
            Dim iBreite As Integer = If(_appearance.TextOptions.WordWrap = WordWrap.NoWrap, PreferredWidth, Text.Split(" "c).Max(Function(w) TextRenderer.MeasureText(w, Font).Width))
            If iBreite > Width AndAlso iBreite <= Width * 1.2 Then Width = iBreite
        End Sub
    End Class

    ''' <summary>A button whose Appearance, Image and ImageLocation are applied to a WinForms Button.</summary>
    Public Class SimpleButton
        Inherits Button
        Private ReadOnly _appearance As New AppearanceObject
        Private _imageLocation As ImageLocation
        Private _toolTip As String, _tipControl As ToolTip
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property ButtonStyle As BorderStyles
        Public Property AllowFocus As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Property ImageList As Object
        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                If _tipControl Is Nothing Then _tipControl = New ToolTip
                _tipControl.SetToolTip(Me, value)
            End Set
        End Property
        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.TopCenter, ImageLocation.TopLeft, ImageLocation.TopRight
                        ImageAlign = ContentAlignment.TopCenter : TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.MiddleRight
                        ImageAlign = ContentAlignment.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.MiddleCenter
                        ' Overlay only over an image: Mono's Overlay layout leaves a low button's text out.
                        ImageAlign = ContentAlignment.MiddleCenter : TextImageRelation = If(Image Is Nothing, TextImageRelation.ImageBeforeText, TextImageRelation.Overlay)
                    Case Else
                        ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _tipControl IsNot Nothing Then _tipControl.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Private ReadOnly _appearance As New AppearanceObject
        Private _border As BorderStyles
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property ContentImage As Image
        Public Property ContentImageAlignment As ContentAlignment
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property
    End Class

    ''' <summary>A captioned group: a WinForms GroupBox whose caption is Text.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _appearance As New AppearanceObject
        Private ReadOnly _caption As New AppearanceObject
        Private _showCaption As Boolean = True, _text As String = ""
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property AppearanceCaption As AppearanceObject
            Get
                Return _caption
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property CaptionLocation As Integer
        Public Property CaptionImage As Image
        Public Property UseDisabledStatePainter As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property ContentImage As Image
        Public Overrides Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                MyBase.Text = If(_showCaption, _text, "")
            End Set
        End Property
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : Text = _text
            End Set
        End Property
    End Class

    Public Class XtraScrollableControl
        Inherits ScrollableControl
        Private ReadOnly _appearance As New AppearanceObject
        Public Sub New()
            AutoScroll = True
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property FireScrollEventOnMouseWheel As Boolean
    End Class

    ''' <summary>A panel of a split container, with a caption kept as Text.</summary>
    Public Class SplitGroupPanel
        Inherits Panel
        Private ReadOnly _appearance As New AppearanceObject
        Public Sub New()
            AddHandler _appearance.Changed, Sub() _appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Property ShowCaption As Boolean
        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>Two panels with a movable splitter between them; Horizontal puts them side by side.</summary>
    Public Class SplitContainerControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill}
        Private _visibility As SplitPanelVisibility, _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Public Sub New()
            Panel1 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            Panel2 = New SplitGroupPanel With {.Dock = DockStyle.Fill}
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            _split.FixedPanel = FixedPanel.Panel1
            Controls.Add(_split)
            AddHandler _split.SplitterMoved, Sub()
                                                 _position = SplitterPosition
                                                 RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
                                             End Sub
            AddHandler _split.SizeChanged, Sub() PositionAnwenden()
        End Sub
        Public Event SplitterPositionChanged As EventHandler
        Public ReadOnly Property Panel1 As SplitGroupPanel
        Public ReadOnly Property Panel2 As SplitGroupPanel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property ShowCaption As Boolean
        Public Property CollapsePanel As SplitCollapsePanel
        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
        ''' <summary>
        ''' The size of the fixed panel (Panel2's from the right or bottom when it is fixed). A position set
        ''' before the inner split has its size is kept and applied once the split is docked to it.
        ''' </summary>
        Public Property SplitterPosition As Integer
            Get
                Return If(_fixed = SplitFixedPanel.Panel2, Länge() - _split.SplitterWidth - _split.SplitterDistance, _split.SplitterDistance)
            End Get
            Set(value As Integer)
                _position = value
                PositionAnwenden()
            End Set
        End Property
        Private _position As Integer = -1
        Private Function Länge() As Integer
            Return If(Horizontal, _split.Width, _split.Height)
        End Function
        Private Sub PositionAnwenden()
            Dim d As Integer = If(_fixed = SplitFixedPanel.Panel2, Länge() - _split.SplitterWidth - _position, _position)
            ' Mono's SplitContainer does not refuse a distance that does not fit: it moves the splitter
            ' to a negative place, and SplitterMoved would keep that as the position.
            If _position < 0 OrElse _split.SplitterDistance = d OrElse d < _split.Panel1MinSize OrElse Länge() - _split.SplitterWidth - d < _split.Panel2MinSize Then Return
            Try
                _split.SplitterDistance = d
            Catch ex As InvalidOperationException
            Catch ex As ArgumentException
            End Try
        End Sub
        ''' <summary>
        ''' The inner split takes the new size at once, also while the designer holds the layout: the
        ''' children that the designer then places in a panel anchor to the panel's real size.
        ''' </summary>
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            _split.Size = ClientSize
        End Sub
        Public Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                _split.FixedPanel = CType(value, FixedPanel)
                PositionAnwenden()
            End Set
        End Property
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _visibility
            End Get
            Set(value As SplitPanelVisibility)
                _visibility = value
                _split.Panel1Collapsed = value = SplitPanelVisibility.Panel2
                _split.Panel2Collapsed = value = SplitPanelVisibility.Panel1
            End Set
        End Property
        Public Property IsSplitterFixed As Boolean
            Get
                Return _split.IsSplitterFixed
            End Get
            Set(value As Boolean)
                _split.IsSplitterFixed = value
            End Set
        End Property
    End Class

    Public Enum SplitCollapsePanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ''' <summary>The message box: a WinForms MessageBox.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        Public Shared Property AllowCustomLookAndFeel As Boolean
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function
    End Class

    ''' <summary>The file-open dialog: a WinForms OpenFileDialog.</summary>
    Public Class XtraOpenFileDialog
        Inherits Component
        Private ReadOnly _dlg As New OpenFileDialog
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property FileName As String
            Get
                Return _dlg.FileName
            End Get
            Set(value As String)
                _dlg.FileName = value
            End Set
        End Property
        Public ReadOnly Property FileNames As String()
            Get
                Return _dlg.FileNames
            End Get
        End Property
        Public Property Filter As String
            Get
                Return _dlg.Filter
            End Get
            Set(value As String)
                _dlg.Filter = value
            End Set
        End Property
        Public Property FilterIndex As Integer
            Get
                Return _dlg.FilterIndex
            End Get
            Set(value As Integer)
                _dlg.FilterIndex = value
            End Set
        End Property
        Public Property InitialDirectory As String
            Get
                Return _dlg.InitialDirectory
            End Get
            Set(value As String)
                _dlg.InitialDirectory = value
            End Set
        End Property
        Public Property Title As String
            Get
                Return _dlg.Title
            End Get
            Set(value As String)
                _dlg.Title = value
            End Set
        End Property
        Public Property Multiselect As Boolean
            Get
                Return _dlg.Multiselect
            End Get
            Set(value As Boolean)
                _dlg.Multiselect = value
            End Set
        End Property
        Public Property RestoreDirectory As Boolean
            Get
                Return _dlg.RestoreDirectory
            End Get
            Set(value As Boolean)
                _dlg.RestoreDirectory = value
            End Set
        End Property
        Public Function ShowDialog() As DialogResult
            Return _dlg.ShowDialog()
        End Function
        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Return _dlg.ShowDialog(owner)
        End Function
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _dlg.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
