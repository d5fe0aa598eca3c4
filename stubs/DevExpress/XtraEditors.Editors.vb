' Stand-in for DevExpress WinForms (DevExpress.XtraEditors): check box, radio group, combo box, look-up, date, button and track-bar editors.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraEditors

    ''' <summary>A check box: EditValue is ValueChecked/ValueUnchecked; the caption is Properties.Caption.</summary>
    <DefaultEvent("CheckedChanged")>
    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            Box.AutoCheck = False
            AddHandler Box.Click, AddressOf Box_Click
            MyBase.EditValue = False
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New CheckBox With {.AutoSize = False}
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return CType(Inner, CheckBox)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return SameValue(EditValue, Properties.ValueChecked) OrElse (TypeOf EditValue Is Boolean AndAlso CBool(EditValue) AndAlso TypeOf Properties.ValueChecked Is Boolean)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return If(Checked, CheckState.Checked, If(SameValue(EditValue, Properties.ValueUnchecked), CheckState.Unchecked, CheckState.Indeterminate))
            End Get
            Set(value As CheckState)
                EditValue = If(value = CheckState.Checked, Properties.ValueChecked, If(value = CheckState.Unchecked, Properties.ValueUnchecked, Properties.ValueGrayed))
            End Set
        End Property

        Private Sub Box_Click(sender As Object, e As EventArgs)
            If Properties.ReadOnly Then Return
            If Properties.CheckStyle = CheckStyles.Radio AndAlso Checked Then Return
            SetValue(If(Checked, Properties.ValueUnchecked, Properties.ValueChecked), True)
            ShowValue()
        End Sub

        Protected Overrides Sub ShowValue()
            If Inner Is Nothing Then Return
            Box.CheckState = CheckState
            Box.Text = Properties.Caption
        End Sub

        Protected Overrides ReadOnly Property DisplayText As String
            Get
                Return Properties.Caption
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        ''' <summary>Checking one radio-style edit unchecks the others of its RadioGroupIndex in the same container.</summary>
        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            If Checked AndAlso Properties.RadioGroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                For Each c As CheckEdit In Parent.Controls.OfType(Of CheckEdit)()
                    If c IsNot Me AndAlso c.Properties.RadioGroupIndex = Properties.RadioGroupIndex Then c.Checked = False
                Next
            End If
            MyBase.OnEditValueChanged(e)
            RaiseEvent CheckedChanged(Me, e)
            RaiseEvent CheckStateChanged(Me, e)
            Properties.RaiseCheckedChanged(Me)
        End Sub

        Protected Overrides Sub ApplyAppearance()
            MyBase.ApplyAppearance()
            If Not BackColor.IsEmpty AndAlso Properties.Appearance.BackColor.IsEmpty Then Inner.BackColor = BackColor
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items; EditValue is the chosen item's Value.</summary>
    <DefaultEvent("SelectedIndexChanged")>
    Public Class RadioGroup
        Inherits BaseEdit
        Private _index As Integer = -1, _wanted As Integer?
        Public Event SelectedIndexChanged As EventHandler

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New Panel
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        ''' <summary>The chosen index is kept, also among items that share a value (items without a value).</summary>
        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                SelectIndex(value, False)
            End Set
        End Property

        Private Sub SelectIndex(i As Integer, fromUser As Boolean)
            If i < 0 OrElse i >= Properties.Items.Count Then i = -1
            _wanted = i
            Try
                If Not SetValue(If(i < 0, Nothing, Properties.Items(i).Value), fromUser) Then Return
            Finally
                _wanted = Nothing
            End Try
            IndexChanged(i)
        End Sub

        Private Sub IndexChanged(i As Integer)
            If i = _index Then Return
            _index = i
            ShowValue()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            Properties.RaiseSelectedIndexChanged(Me)
        End Sub

        Private Function IndexOf(value As Object) As Integer
            If _index >= 0 AndAlso _index < Properties.Items.Count AndAlso SameValue(Properties.Items(_index).Value, value) Then Return _index
            Dim i As Integer = Properties.Items.GetItemIndexByValue(value)
            If i >= 0 OrElse value Is Nothing OrElse Not IsNumeric(value) Then Return i
            For j As Integer = 0 To Properties.Items.Count - 1
                Dim v As Object = Properties.Items(j).Value
                If v IsNot Nothing AndAlso Not TypeOf v Is Boolean AndAlso IsNumeric(v) AndAlso CDec(v) = CDec(value) Then Return j
            Next
            Return -1
        End Function

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            IndexChanged(If(_wanted.HasValue, _wanted.Value, IndexOf(EditValue)))
        End Sub

        Protected Overrides ReadOnly Property DisplayText As String
            Get
                Dim i As Integer = SelectedIndex
                Return If(i < 0, "", Properties.Items(i).Description)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                Dim it As RadioGroupItem = Properties.Items.FirstOrDefault(Function(x) x.Description = value)
                EditValue = If(it Is Nothing, Nothing, it.Value)
            End Set
        End Property

        ''' <summary>Rebuilds the radio buttons when the items change.</summary>
        Protected Overrides Sub OnPropertiesChanged()
            Dim items As RadioGroupItemCollection = Properties.Items
            Dim buttons As List(Of RadioButton) = Inner.Controls.OfType(Of RadioButton)().ToList()
            If buttons.Count <> items.Count Then
                Inner.Controls.Clear()
                For i As Integer = 0 To items.Count - 1
                    Dim rb As New RadioButton With {.AutoCheck = False, .Tag = i}
                    AddHandler rb.Click, AddressOf Radio_Click
                    AddHandler rb.KeyPress, Sub(s, e) OnKeyPress(e)
                    AddHandler rb.MouseWheel, Sub(s, e) OnMouseWheel(e)
                    Inner.Controls.Add(rb)
                Next
            End If
            _index = IndexOf(EditValue)
            MyBase.OnPropertiesChanged()
            LayoutItems()
        End Sub

        Private Sub Radio_Click(sender As Object, e As EventArgs)
            If Properties.ReadOnly Then Return
            Dim i As Integer = CInt(CType(sender, RadioButton).Tag)
            If i < Properties.Items.Count AndAlso Properties.Items(i).Enabled Then SelectIndex(i, True)
            ShowValue()
            OnClick(e)
        End Sub

        Protected Overrides Sub ShowValue()
            If Inner Is Nothing Then Return
            Dim sel As Integer = SelectedIndex
            For Each rb As RadioButton In Inner.Controls.OfType(Of RadioButton)()
                Dim i As Integer = CInt(rb.Tag)
                If i >= Properties.Items.Count Then Continue For
                rb.Text = Properties.Items(i).Description
                rb.Enabled = Properties.Items(i).Enabled
                rb.Checked = i = sel
                rb.TabStop = i = sel OrElse (sel < 0 AndAlso i = 0)
            Next
        End Sub

        ''' <summary>Columns items per row (0: one column when the height allows, else one row).</summary>
        Private Sub LayoutItems()
            Dim n As Integer = Inner.Controls.Count
            If n = 0 Then Return
            Dim rowH As Integer = Math.Max(Font.Height + 4, 17)
            Dim cols As Integer = Properties.Columns
            If cols <= 0 Then cols = If(Inner.ClientSize.Height >= n * rowH, 1, n)
            Dim rows As Integer = CInt(Math.Ceiling(n / cols))
            Dim w As Integer = Math.Max(1, (Inner.ClientSize.Width - 4) \ cols), h As Integer = Math.Max(rowH, Inner.ClientSize.Height \ rows)
            For Each rb As RadioButton In Inner.Controls.OfType(Of RadioButton)()
                Dim i As Integer = CInt(rb.Tag)
                rb.Bounds = New Rectangle(2 + (i Mod cols) * w, (i \ cols) * h + Math.Max(0, (h - rowH) \ 2), w, rowH)
            Next
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutItems()
        End Sub

        Protected Overrides Sub ApplyAppearance()
            MyBase.ApplyAppearance()
            If Not BackColor.IsEmpty AndAlso Properties.Appearance.BackColor.IsEmpty Then Inner.BackColor = BackColor
            Dim p As Panel = CType(Inner, Panel)
            p.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.FixedSingle)
        End Sub
    End Class

    ''' <summary>A text editor with buttons (Properties.Buttons) that raise ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            Controls.Add(_buttons)
            _buttons.SendToBack()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            ' Both events fire together on the click here. DevExpress raises ButtonPressed when
            ' the button is pushed down and ButtonClick only on a full click.
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            _buttons.Controls.Clear()
            If ShowsButtons Then
                For Each b As EditorButton In Properties.Buttons.Where(Function(x) x.Visible)
                    Dim eb As EditorButton = b
                    ' The buttons are flat WinForms Buttons beside the text box, with a text
                    ' caption. A Width that is not positive, such as the default -1 that
                    ' DevExpress sizes automatically, becomes 20 pixels here.
                    Dim btn As New Button With {.Text = b.DisplayCaption(), .Image = b.Image, .Enabled = b.Enabled, .Width = If(b.Width > 0, b.Width, 20), .Height = Height, .Margin = Padding.Empty, .TabStop = False, .FlatStyle = FlatStyle.Flat}
                    AddHandler btn.Click, Sub() If Enabled AndAlso Not Properties.ReadOnly Then PerformClick(eb)
                    _buttons.Controls.Add(btn)
                Next
            End If
            _buttons.Visible = ShowsButtons
            MyBase.OnPropertiesChanged()
            If Box IsNot Nothing AndAlso Properties.TextEditStyle <> TextEditStyles.Standard Then Box.ReadOnly = True
        End Sub
    End Class

    ''' <summary>An editor with a drop-down (combo box, look-up, date): a ButtonEdit whose inner control opens the popup.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Public Event QueryPopUp As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event Closed As EventHandler

        ' A click into a combo box's text part focuses Mono's own ComboTextBox in its WndProc and selects it again in Control's:
        ' a field being left that refuses its validation (with a message) is validated twice. .NET tries once, and so does the
        ' combo box here before its text box sees the click (&H201 = WM_LBUTTONDOWN), as TextBoxMaskBox does.
        Private NotInheritable Class ComboTextClick
            Implements IMessageFilter
            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Dim c As Control = If(m.Msg = &H201, Control.FromHandle(m.HWnd), Nothing)
                Return TypeOf c Is TextBox AndAlso TypeOf c.Parent Is ComboBox AndAlso TypeOf c.Parent.Parent Is PopupBaseEdit AndAlso Not c.Parent.Focused AndAlso Not c.Parent.Focus()
            End Function
        End Class

        Shared Sub New()
            Application.AddMessageFilter(New ComboTextClick)
        End Sub

        ''' <summary>
        ''' Properties.Buttons of combo boxes and look-ups are not shown; the inner ComboBox's own
        ''' arrow opens the list. DevExpress draws a popup editor's buttons, extra ones included,
        ''' beside its text.
        ''' </summary>
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Public Property IsPopupOpen As Boolean
            Get
                Dim cb As ComboBox = TryCast(Inner, ComboBox)
                Return cb IsNot Nothing AndAlso cb.DroppedDown
            End Get
            Set(value As Boolean)
                If value Then ShowPopup() Else ClosePopup()
            End Set
        End Property

        Public Sub ShowPopup()
            Dim e As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, e)
            Dim cb As ComboBox = TryCast(Inner, ComboBox)
            If Not e.Cancel AndAlso cb IsNot Nothing Then cb.DroppedDown = True
        End Sub

        Public Sub ClosePopup()
            Dim cb As ComboBox = TryCast(Inner, ComboBox)
            If cb IsNot Nothing Then cb.DroppedDown = False
        End Sub

        Protected Sub OnPopup()
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me)
        End Sub

        ''' <summary>
        ''' Closed passes plain EventArgs here, while DevExpress' Closed event gives a
        ''' ClosedEventArgs with the CloseMode.
        ''' </summary>
        Protected Sub OnClosed()
            Properties.RaiseCloseUp(Me)
            RaiseEvent Closed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A combo box over Properties.Items; EditValue is the chosen item or the typed text.</summary>
    <DefaultEvent("SelectedIndexChanged")>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Private _index As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            AddHandler Box.SelectedIndexChanged, AddressOf Box_SelectedIndexChanged
            AddHandler Box.TextChanged, AddressOf Box_TextChanged
            AddHandler Box.KeyPress, Sub(s, e) If Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard Then e.Handled = True
            AddHandler Box.DropDown, Sub() OnPopup()
            AddHandler Box.DropDownClosed, Sub() OnClosed()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Shadows ReadOnly Property Box As ComboBox
            Get
                Return CType(Inner, ComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.IndexOf(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return If(SelectedIndex >= 0, EditValue, Nothing)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Private Sub Box_SelectedIndexChanged(sender As Object, e As EventArgs)
            If Updating OrElse Box.SelectedIndex < 0 OrElse Box.SelectedIndex >= Properties.Items.Count Then Return
            SetValue(Properties.Items(Box.SelectedIndex), True)
        End Sub

        Private Sub Box_TextChanged(sender As Object, e As EventArgs)
            If Updating Then Return
            Dim t As String = Box.Text
            Dim item As Object = Properties.Items.FirstOrDefault(Function(x) Convert.ToString(x) = t)
            If SetValue(If(item, t), True) Then OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim i As Integer = SelectedIndex
            If i <> _index Then
                _index = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me)
            End If
        End Sub

        Protected Overrides Sub ShowValue()
            If Updating OrElse Inner Is Nothing Then Return
            Updating = True
            Try
                Dim i As Integer = SelectedIndex
                If Box.SelectedIndex <> i Then Box.SelectedIndex = i
                If Box.Text <> DisplayText Then Box.Text = DisplayText
            Finally
                Updating = False
            End Try
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            Updating = True
            Try
                Box.Sorted = False
                Box.Items.Clear()
                Box.Items.AddRange(Properties.Items.ToArray())
                Box.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            Finally
                Updating = False
            End Try
            _index = SelectedIndex
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If Properties.TextEditStyle <> TextEditStyles.Standard AndAlso Not Properties.ReadOnly AndAlso Enabled Then ShowPopup()
        End Sub

    End Class

    ''' <summary>A font-name combo box.</summary>
    Public Class FontEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemFontEdit
        End Function
    End Class

    ''' <summary>A look-up over Properties.DataSource: shows DisplayMember, EditValue is the ValueMember of the chosen row.</summary>
    Public Class LookUpEdit
        Inherits PopupBaseEdit

        Public Sub New()
            AddHandler Box.SelectedIndexChanged, AddressOf Box_SelectedIndexChanged
            AddHandler Box.Leave, Sub() ShowValue()
            AddHandler Box.KeyPress, Sub(s, e) If Properties.ReadOnly Then e.Handled = True
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .AutoCompleteMode = AutoCompleteMode.SuggestAppend, .AutoCompleteSource = AutoCompleteSource.ListItems, .IntegralHeight = False}
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Private Shadows ReadOnly Property Box As ComboBox
            Get
                Return CType(Inner, ComboBox)
            End Get
        End Property

        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function

        Public Function GetColumnValue(fieldName As String) As Object
            Return RepositoryItemLookUpEditBase.GetMember(GetSelectedDataRow(), fieldName)
        End Function

        Public Property ItemIndex As Integer
            Get
                Dim r As Object = GetSelectedDataRow()
                Return If(r Is Nothing, -1, Properties.GetRows().IndexOf(r))
            End Get
            Set(value As Integer)
                Dim rows As IList = Properties.GetRows()
                EditValue = If(value >= 0 AndAlso value < rows.Count, RepositoryItemLookUpEditBase.GetMember(rows(value), Properties.ValueMember), Nothing)
            End Set
        End Property

        ''' <summary>Setting the text picks the row with that display text.</summary>
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                Dim row As Object = Properties.GetRows().Cast(Of Object)().FirstOrDefault(Function(r) Convert.ToString(RepositoryItemLookUpEditBase.GetMember(r, Properties.DisplayMember)) = value)
                EditValue = If(row Is Nothing, Nothing, RepositoryItemLookUpEditBase.GetMember(row, Properties.ValueMember))
            End Set
        End Property

        Protected Overrides ReadOnly Property DisplayText As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
        End Property

        Private Sub Box_SelectedIndexChanged(sender As Object, e As EventArgs)
            If Updating OrElse Box.SelectedIndex < 0 Then Return
            Dim rows As IList = Properties.GetRows()
            If Box.SelectedIndex < rows.Count AndAlso Not Properties.ReadOnly Then
                If SetValue(RepositoryItemLookUpEditBase.GetMember(rows(Box.SelectedIndex), Properties.ValueMember), True) Then OnTextChanged(e)
            End If
        End Sub

        Protected Overrides Sub ShowValue()
            If Updating OrElse Inner Is Nothing Then Return
            Updating = True
            Try
                Dim i As Integer = ItemIndex
                If Box.SelectedIndex <> i AndAlso i < Box.Items.Count Then Box.SelectedIndex = i
                If i < 0 Then Box.Text = DisplayText
            Finally
                Updating = False
            End Try
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            Updating = True
            Try
                Box.Items.Clear()
                ' The drop-down lists only each row's DisplayMember text. DevExpress' LookUpEdit
                ' opens a popup with a column for each entry of Properties.Columns.
                For Each r As Object In Properties.GetRows()
                    Box.Items.Add(Convert.ToString(RepositoryItemLookUpEditBase.GetMember(r, Properties.DisplayMember)))
                Next
                Box.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            Finally
                Updating = False
            End Try
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>
    ''' A date editor as DevExpress' is: a text box that takes a typed date (dd.MM.yyyy) and its drop-down button
    ''' opening a MonthCalendar; EditValue is a Date or Nothing (emptying the box clears it).
    ''' </summary>
    Public Class DateEdit
        Inherits PopupBaseEdit
        Private ReadOnly _calendar As New MonthCalendar With {.MaxSelectionCount = 1}
        Private ReadOnly _popup As New ToolStripDropDown With {.Padding = Padding.Empty}

        Public Sub New()
            _popup.Items.Add(New ToolStripControlHost(_calendar) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
            AddHandler _calendar.DateSelected, AddressOf Calendar_DateSelected
            ' Mono's ToolStripDropDown.Close, unlike its own dismissal, leaves the keyboard captured by the hidden
            ' drop-down, so that keys reach no field; .NET lets go on every close.
            AddHandler _popup.Closed, Sub()
                                          GetType(ToolStrip).GetProperty("KeyboardActive", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(_popup, False)
                                          OnClosed()
                                      End Sub
            AddHandler ButtonClick, Sub() If _popup.Visible Then _popup.Close() Else ShowCalendar()
            ' As under DevExpress' date mask, the box takes the digits and separators of a date only.
            AddHandler Box.KeyPress, Sub(s, e) If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c) Then e.Handled = True
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        ''' <summary>The drop-down button of Properties.Buttons opens the calendar.</summary>
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Private ReadOnly Property Pattern As String
            Get
                ' When DisplayFormat is empty or a composite format with braces, dd.MM.yyyy is
                ' used whatever the culture. DevExpress' DateEdit formats with the current
                ' culture's short date pattern by default.
                Dim f As FormatInfo = Properties.DisplayFormat
                Return If(f.FormatString <> "" AndAlso Not f.FormatString.Contains("{"), f.FormatString, "dd.MM.yyyy")
            End Get
        End Property

        Protected Overrides ReadOnly Property DisplayText As String
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue).ToString(Pattern), "")
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                Dim t As Date
                EditValue = If(Date.TryParse(value, t), CObj(t), Nothing)
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim t As Date
                    value = If(Date.TryParse(CStr(value), t), CObj(t), Nothing)
                ElseIf TypeOf value Is DBNull Then
                    value = Nothing
                End If
                MyBase.EditValue = value
            End Set
        End Property

        ''' <summary>A typed date becomes the value once it is complete (d.M.yyyy); an emptied box clears it.</summary>
        Protected Overrides Function ParseText(s As String) As Object
            Dim t As Date
            If s.Trim() = "" Then Return If(Properties.AllowNullInput = DefaultBoolean.False, EditValue, Nothing)
            If Date.TryParseExact(s.Trim(), {Pattern, "d.M.yyyy"}, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, t) Then Return t
            Return EditValue
        End Function

        ''' <summary>On leaving, a shorter date ("13.12.80") is taken as well; text that is no date shows the value again.</summary>
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            Dim t As Date
            If Box.Text.Trim() <> "" AndAlso Date.TryParse(Box.Text, t) Then SetValue(t.Date, True)
            ShowValue()
            MyBase.OnValidating(e)
        End Sub

        Private Sub ShowCalendar()
            _calendar.SetDate(If(TypeOf EditValue Is Date, CDate(EditValue), Today))
            _popup.Show(Me, New Point(0, Height))
            OnPopup()
        End Sub

        Private Sub Calendar_DateSelected(sender As Object, e As DateRangeEventArgs)
            _popup.Close()
            If Properties.ReadOnly Then Return
            If SetValue(e.Start.Date, True) Then ShowValue()
            Box.Focus()
            Box.SelectAll()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _popup.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub Copy()
            ' Copies the whole displayed date, whatever part of the box is selected. DevExpress'
            ' Copy, like a TextBox's, copies only the selection; Cut and Paste here also act on
            ' the whole value.
            If DisplayText <> "" Then Clipboard.SetText(DisplayText)
        End Sub

        Public Overrides Sub Cut()
            Copy()
            If Not Properties.ReadOnly Then EditValue = Nothing
        End Sub

        Public Overrides Sub Paste()
            If Not Properties.ReadOnly AndAlso Clipboard.ContainsText() Then Text = Clipboard.GetText()
        End Sub
    End Class

    ''' <summary>A track bar; EditValue and Value are its position.</summary>
    Public Class TrackBarControl
        Inherits BaseEdit

        Public Sub New()
            AddHandler Bar.ValueChanged, Sub() If Not Updating Then SetValue(Bar.Value, True)
            MyBase.EditValue = 0
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTrackBar
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New TrackBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return CType(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property

        Private ReadOnly Property Bar As TrackBar
            Get
                Return CType(Inner, TrackBar)
            End Get
        End Property

        Public Property Value As Integer
            Get
                Return If(EditValue Is Nothing, 0, CInt(EditValue))
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub ShowValue()
            If Updating OrElse Inner Is Nothing Then Return
            Updating = True
            Try
                Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Value))
            Finally
                Updating = False
            End Try
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            Bar.Minimum = Properties.Minimum
            Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            Bar.TickFrequency = Properties.TickFrequency
            Bar.SmallChange = Properties.SmallChange
            Bar.LargeChange = Properties.LargeChange
            Bar.Orientation = Properties.Orientation
            Bar.TickStyle = Properties.TickStyle
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub ApplyReadOnly(value As Boolean)
            Bar.Enabled = Not value
        End Sub
    End Class

End Namespace
