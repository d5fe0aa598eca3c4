' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Repository): the settings behind each editor's Properties.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace Global.DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor; changes go to the owning editor, which applies them.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean, _border As BorderStyles, _init As Integer
        Friend OwnerEdit As BaseEdit
        Public Event PropertiesChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Sub New()
            For Each a As AppearanceObject In {Appearance, AppearanceDisabled, AppearanceReadOnly, AppearanceFocused}
                AddHandler a.Changed, AddressOf OnChanged
            Next
            AddHandler DisplayFormat.Changed, AddressOf OnChanged
            AddHandler EditFormat.Changed, AddressOf OnChanged
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property NullText As String = ""
        Public Property Name As String
        Public Property Tag As Object
        Public Property AccessibleName As String
        Public Property ExportMode As Integer
        Public ReadOnly Property OwnerEditControl As BaseEdit
            Get
                Return OwnerEdit
            End Get
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value : OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Sub OnChanged(sender As Object, e As EventArgs)
            If _init = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub
        Protected Sub Changed()
            OnChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return _init > 0
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1) : Changed()
        End Sub
        Public Sub BeginUpdate()
            BeginInit()
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub
        ''' <summary>
        ''' Assign copies only the main Appearance, both formats, ReadOnly, BorderStyle and NullText
        ''' in this stub. The DevExpress method copies every setting of the given item. Here the
        ''' other appearances, AutoHeight, AllowNullInput and subclass settings such as MaxLength or
        ''' Mask keep their old values, because no subclass overrides Assign.
        ''' </summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            Appearance.Assign(item.Appearance) : DisplayFormat.Assign(item.DisplayFormat) : EditFormat.Assign(item.EditFormat)
            _readOnly = item._readOnly : _border = item._border : NullText = item.NullText : Changed()
        End Sub
        ''' <summary>The text the editor shows for a value.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return DisplayFormat.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _max As Integer, _casing As CharacterCasing, _pwd As Char
        Public Sub New()
            AddHandler Mask.Changed, AddressOf OnChanged
        End Sub
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
        Public Property ValidateOnEnterKey As Boolean
        Public Property HideSelection As Boolean = True
        Public Property UseSystemPasswordChar As Boolean
        Public Property MaxLength As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : Changed()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : Changed()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _pwd
            End Get
            Set(value As Char)
                _pwd = value : Changed()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub New()
            AddHandler Buttons.CollectionChanged, AddressOf OnChanged
        End Sub
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : Changed()
            End Set
        End Property
        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property PopupSizeable As Boolean
        Public Property ShowPopupShadow As Boolean = True
        Public Property CloseUpKey As Object
        Public Property PopupFormMinSize As Size
        Public Property PopupFormSize As Size
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Friend Sub RaisePopup(sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Friend Sub RaiseCloseUp(sender As Object)
            RaiseEvent CloseUp(sender, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Private _sorted As Boolean
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Items.CollectionChanged, AddressOf Items_Changed
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property AutoComplete As Boolean = True
        Public Property CaseSensitiveSearch As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property Sorted As Boolean
            Get
                Return _sorted
            End Get
            Set(value As Boolean)
                _sorted = value : Items_Changed(Items, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>With Sorted the items stand in ascending order; putting them in order raises the change again.</summary>
        Private Sub Items_Changed(sender As Object, e As EventArgs)
            If _sorted Then
                Dim order As Object() = Items.OrderBy(Function(x) Convert.ToString(x), StringComparer.CurrentCultureIgnoreCase).ToArray()
                If Not order.SequenceEqual(Items) Then
                    Items.BeginUpdate() : Items.Clear() : Items.AddRange(order) : Items.EndUpdate()
                    Return
                End If
            End If
            OnChanged(sender, e)
        End Sub
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
        Public Sub New()
            ' The list takes the name of every installed font family, and ShowOnlyTrueTypeFonts
            ' changes nothing in this stub. In DevExpress, that property leaves fonts that are not
            ' TrueType out of the list.
            Items.AddRange(FontFamily.Families.Select(Function(f) CObj(f.Name)).ToArray())
        End Sub
        Public Property ShowOnlyTrueTypeFonts As Boolean
        Public Property RecentItemsMaxCount As Integer
    End Class

    ''' <summary>
    ''' Adds nothing to the combo box in this stub, so entered values never join Items. The
    ''' DevExpress MRU editor adds newly entered values to its list.
    ''' </summary>
    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHeaderHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceWeekNumber As New AppearanceObject
        Public ReadOnly Property AppearanceCalendar As New AppearanceObject
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MaxValue
        Public Property ShowClear As Boolean = True
        Public Property ShowToday As Boolean = True
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property NullDate As Object
        Public Property ShowWeekNumbers As Boolean
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        ''' <summary>
        ''' MinValue, MaxValue and Increment are only stored in this stub: nothing clamps a value to
        ''' the range or steps it. In DevExpress, the spin editor keeps its value within MinValue
        ''' and MaxValue unless both are zero.
        ''' </summary>
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _display As String = "", _valueMember As String = ""
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : Changed()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(value As String)
                _display = If(value, "") : Changed()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "") : Changed()
            End Set
        End Property
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode
        Public Property DropDownRows As Integer = 7
        Public Property ImmediatePopup As Boolean
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property PopupWidth As Integer
        Public Property BestFitWidth As Integer = -1
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        ''' <summary>The rows of the data source as a list.</summary>
        Public Function GetRows() As IList
            Dim ds As Object = _ds
            If TypeOf ds Is DataSet AndAlso CType(ds, DataSet).Tables.Count > 0 Then ds = CType(ds, DataSet).Tables(0)
            If TypeOf ds Is IListSource Then Return CType(ds, IListSource).GetList()
            If TypeOf ds Is IList Then Return CType(ds, IList)
            If TypeOf ds Is IEnumerable Then Return CType(ds, IEnumerable).Cast(Of Object)().ToList()
            Return New List(Of Object)
        End Function
        ''' <summary>A member of a row (DataRowView, DataRow or object property).</summary>
        Public Shared Function GetMember(row As Object, member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(member, True)
            If p IsNot Nothing Then Return p.GetValue(row)
            If TypeOf row Is DataRow Then Return CType(row, DataRow)(member)
            Return Nothing
        End Function
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            For Each r As Object In GetRows()
                If Object.Equals(GetMember(r, ValueMember), keyValue) OrElse Convert.ToString(GetMember(r, ValueMember)) = Convert.ToString(keyValue) AndAlso keyValue IsNot Nothing Then Return r
            Next
            Return Nothing
        End Function
        Public Function GetDisplayValueByKeyValue(keyValue As Object) As Object
            Dim r As Object = GetDataSourceRowByKeyValue(keyValue)
            Return If(r Is Nothing, Nothing, GetMember(r, DisplayMember))
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return NullText
            Return Convert.ToString(GetDisplayValueByKeyValue(value))
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property AutoSearchColumnIndex As Integer
        Public Property HeaderClickMode As Integer
        ''' <summary>
        ''' Empty in this stub, so Columns stays as it is. In DevExpress, PopulateColumns creates a
        ''' column for each field of the bound data source.
        ''' </summary>
        Public Sub PopulateColumns()
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "", _style As CheckStyles, _group As Integer = -1
        Public Event CheckedChanged As EventHandler
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property AutoWidth As Boolean
        Public Property GlyphAlignment As HorzAlignment
        Public Property FullFocusRect As Boolean
        Public Property NullStyle As Integer
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
            Get
                Return _style
            End Get
            Set(value As CheckStyles)
                _style = value : Changed()
            End Set
        End Property
        Public Property RadioGroupIndex As Integer
            Get
                Return _group
            End Get
            Set(value As Integer)
                _group = value : Changed()
            End Set
        End Property
        Friend Sub RaiseCheckedChanged(sender As Object)
            RaiseEvent CheckedChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function GetDisplayText(value As Object) As String
            Return If(Object.Equals(value, ValueChecked), "Checked", If(Object.Equals(value, ValueUnchecked), "Unchecked", ""))
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Private _columns As Integer
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Items.CollectionChanged, AddressOf OnChanged
        End Sub
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property EnableFocusRect As Boolean
        Public Property BestFitWidth As Integer = -1
        Public Property GlyphAlignment As HorzAlignment
        Public Property ItemsLayout As Integer
        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(value As Integer)
                _columns = value : Changed()
            End Set
        End Property
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim i As Integer = Items.GetItemIndexByValue(value)
            Return If(i < 0, "", Items(i).Description)
        End Function
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property TickFrequency As Integer = 1
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property Orientation As Orientation
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public Property ShowValueToolTip As Boolean
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As PictureBoxSizeMode
        Public Property ShowMenu As Boolean = True
    End Class

End Namespace
