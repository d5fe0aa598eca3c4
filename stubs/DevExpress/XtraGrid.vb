' Stand-in for DevExpress WinForms (DevExpress.XtraGrid): a grid control on a WinForms DataGridView
' that shows its DataSource's rows; its grid view reads and edits them by row handle.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Global.DevExpress.XtraGrid

    ''' <summary>
    ''' Imitates the DevExpress XtraGrid on a WinForms DataGridView. GridControl hosts the
    ''' DataGridView and a caption label, and its MainView, a GridView, binds that grid to the data
    ''' source whenever the source or main view is set or an update or init ends. Row handles are
    ''' plain indexes into the bound list (a DataTable's default view, a DataSet table's default
    ''' view, an IListSource's list or an IList), so cell reads and writes go straight to that list.
    ''' Column and option changes reach the DataGridView through SyncColumns, which a syncing flag
    ''' guards against re-entry while it or an edit rollback is running.
    ''' </summary>
    Public Class ViewCollection
        Inherits Collection(Of BaseView)
        Private ReadOnly _owner As GridControl
        Friend Sub New(owner As GridControl)
            _owner = owner
        End Sub
        Public Sub AddRange(views As IEnumerable(Of BaseView))
            For Each v In views
                Add(v)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            If Not Contains(item) Then MyBase.InsertItem(index, item)
            item.GridControl = _owner
        End Sub
    End Class

    ''' <summary>Hosts a DataGridView (and the view caption above it); its MainView does the data work.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Private _dataSource As Object
        Private _mainView As BaseView
        Private _defaultView As BaseView
        Friend ReadOnly Grid As New DataGridView()
        Friend ReadOnly Caption As New Label() With {.Dock = DockStyle.Top, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft}

        Public Sub New()
            ViewCollection = New ViewCollection(Me)
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.RowHeadersVisible = False
            Grid.BackgroundColor = SystemColors.Window
            Grid.BorderStyle = BorderStyle.None
            Controls.Add(Grid)
            Controls.Add(Caption)
            _defaultView = New GridView()
            MainView = _defaultView
        End Sub
        Public ReadOnly Property ViewCollection As ViewCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value) Else value.GridControl = Me
                    If value IsNot _defaultView Then ViewCollection.Remove(_defaultView)
                    value.Bind()
                End If
            End Set
        End Property
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _mainView IsNot Nothing Then _mainView.Bind()
            End Set
        End Property
        Public Property DataMember As String
        ''' <summary>Shows the data source's current rows again.</summary>
        Public Sub RefreshDataSource()
            If _mainView IsNot Nothing Then _mainView.Bind()
        End Sub
        Public Sub BeginUpdate()
            SuspendLayout()
        End Sub
        Public Sub EndUpdate()
            ResumeLayout()
            RefreshDataSource()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshDataSource()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefreshDataSource()
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
    End Class

    ''' <summary>A column of a grid view, bound to a field of the data source.</summary>
    Public Class GridColumn
        Inherits Component
        ''' <summary>
        ''' A column starts visible here; in DevExpress a column created in code stays hidden
        ''' (VisibleIndex -1) until Visible or a VisibleIndex is set.
        ''' </summary>
        Private _visible As Boolean = True
        Private _caption As String
        Private _width As Integer = 75
        Public Property View As GridView
        Public Property Name As String
        Public Property FieldName As String
        Public Property VisibleIndex As Integer
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public Property Caption As String
            Get
                Return If(_caption, FieldName)
            End Get
            Set(value As String)
                _caption = value : Sync()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Sync()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Sync()
            End Set
        End Property
        Private Sub Sync()
            If View IsNot Nothing Then View.SyncColumns()
        End Sub
        ''' <summary>Puts the column's settings on the DataGridView column that shows it.</summary>
        Friend Sub ApplyTo(c As DataGridViewColumn)
            c.HeaderText = Caption : c.Visible = _visible : c.Width = Math.Max(5, _width) : c.FillWeight = Math.Max(1, _width)
            c.ReadOnly = Not OptionsColumn.AllowEdit
            Dim st As DataGridViewCellStyle = c.DefaultCellStyle
            If AppearanceCell.Options.UseBackColor AndAlso AppearanceCell.BackColor.A = 255 Then st.BackColor = AppearanceCell.BackColor
            If AppearanceCell.Options.UseForeColor Then st.ForeColor = AppearanceCell.ForeColor
            If AppearanceCell.Options.UseFont Then st.Font = AppearanceCell.Font
            Dim tx As TextOptions = AppearanceCell.TextOptions
            If tx.HAlignment <> HorzAlignment.Default OrElse tx.VAlignment <> VertAlignment.Default Then
                Dim h As Integer = If(tx.HAlignment = HorzAlignment.Far, 2, If(tx.HAlignment = HorzAlignment.Center, 1, 0))
                Dim v As Integer = If(tx.VAlignment = VertAlignment.Top, 0, If(tx.VAlignment = VertAlignment.Bottom, 2, 1))
                st.Alignment = CType(1 << (v * 4 + h), DataGridViewContentAlignment)
            End If
            st.WrapMode = If(tx.WordWrap = WordWrap.Wrap OrElse TypeOf ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            ' Composite format strings such as {0:n2} are dropped here, so such columns show
            ' unformatted values, whereas DevExpress applies them.
            If Not DisplayFormat.IsEmpty() AndAlso DisplayFormat.FormatString <> "" AndAlso Not DisplayFormat.FormatString.Contains("{") Then st.Format = DisplayFormat.FormatString
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub
        ''' <summary>The column bound to a field (Nothing when there is none).</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Overloads Function Add() As GridColumn
            Dim c As New GridColumn()
            Add(c)
            Return c
        End Function
        Friend Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function
        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c As GridColumn = AddField(fieldName)
            c.Caption = caption
            Return c
        End Function
        Public Sub AddRange(cols As IEnumerable(Of GridColumn))
            For Each c In cols
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            ' A VisibleIndex of 0 counts as unset and becomes the column's position in the
            ' collection (the third column added gets 2), unlike DevExpress, where 0 places a
            ' column first.
            If item.VisibleIndex = 0 Then item.VisibleIndex = Count
            MyBase.InsertItem(index, item)
            _view.SyncColumns()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _view.SyncColumns()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _view.SyncColumns()
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Base

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    ''' <summary>A view of a grid control; the grid view shows the data source in the control.</summary>
    <DesignTimeVisible(False)> Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private _grid As GridControl
        Public Property Name As String
        Public Property Tag As Object
        Public Overridable Property ViewCaption As String
        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property
        Friend Overridable Sub Bind()
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        ''' <summary>
        ''' These options are only stored; no group panel is drawn although ShowGroupPanel starts
        ''' True, while DevExpress shows the group panel by default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property RowAutoHeight As Boolean
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    ''' <summary>Rows of the grid control's data source by row handle (the shown order), edited in place.</summary>
    Public Class GridView
        Inherits ColumnView
        Private _focused As Integer
        Private _syncing As Boolean
        Public Event RowUpdated As RowObjectEventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub
        Public Sub New(grid As GridControl)
            Me.New()
            Me.GridControl = grid
        End Sub
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property FixedLineWidth As Integer = 2

        ''' <summary>The list behind the rows: a DataTable's default view, a DataView or any IList.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Dim ds As Object = If(GridControl Is Nothing, Nothing, GridControl.DataSource)
                If TypeOf ds Is DataTable Then Return DirectCast(ds, DataTable).DefaultView
                If TypeOf ds Is DataSet AndAlso DirectCast(ds, DataSet).Tables.Count > 0 Then
                    Dim set1 As DataSet = DirectCast(ds, DataSet)
                    Return If(set1.Tables(If(GridControl.DataMember, "")), set1.Tables(0)).DefaultView
                End If
                If TypeOf ds Is IListSource Then Return DirectCast(ds, IListSource).GetList()
                Return ds
            End Get
        End Property
        Private ReadOnly Property List As IList
            Get
                Return TryCast(DataSource, IList)
            End Get
        End Property
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(List Is Nothing, 0, List.Count)
            End Get
        End Property
        Public Property FocusedRowHandle As Integer
            Get
                Return If(_focused < RowCount, _focused, GridControl.InvalidRowHandle)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= RowCount Then Return
                _focused = value
                Dim g As DataGridView = GridControl.Grid
                If value < g.Rows.Count Then
                    Dim col As DataGridViewColumn = g.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                    If col IsNot Nothing Then g.CurrentCell = g.Rows(value).Cells(col.Index)
                End If
                _focused = value
            End Set
        End Property
        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function
        Public Function GetRow(rowHandle As Integer) As Object
            Return If(IsValidRowHandle(rowHandle), List(rowHandle), Nothing)
        End Function
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim v As DataRowView = TryCast(GetRow(rowHandle), DataRowView)
            Return If(v Is Nothing, Nothing, v.Row)
        End Function
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim r As DataRow = GetDataRow(rowHandle)
            If r IsNot Nothing Then Return r.Table.Rows.IndexOf(r)
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function
        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return GetDataSourceRowIndex(FocusedRowHandle)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        Private Shared Function FieldOf(column As Object) As String
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn).FieldName
            Return CStr(column)
        End Function
        ''' <summary>The value of a field in a row; Nothing for a handle that is no row.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            Dim field As String = FieldOf(column)
            If TypeOf row Is DataRowView Then Return DirectCast(row, DataRowView).Row(field)
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing Then Return
            Dim field As String = FieldOf(column)
            If TypeOf row Is DataRowView Then
                DirectCast(row, DataRowView).Row(field) = If(value, DBNull.Value)
            Else
                Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(field, True)
                If p Is Nothing Then Return
                p.SetValue(row, value)
            End If
            If GridControl IsNot Nothing Then GridControl.Grid.InvalidateRow(Math.Min(rowHandle, Math.Max(0, GridControl.Grid.Rows.Count - 1)))
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, Columns(field), value))
        End Sub
        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function
        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub
        Public Sub DeleteRow(rowHandle As Integer)
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing Then Return
            If TypeOf row Is DataRowView Then DirectCast(row, DataRowView).Delete() Else List.RemoveAt(rowHandle)
            Refresh()
        End Sub
        ''' <summary>Adds an empty row at the end and focuses it.</summary>
        Public Sub AddNewRow()
            If TypeOf DataSource Is DataView Then
                ' The new row is committed at once by EndEdit and focused by its ordinary handle
                ' at the end of the list; DevExpress instead focuses the new item row
                ' (NewItemRowHandle) and keeps it in edit until it is posted.
                Dim v As DataRowView = DirectCast(DataSource, DataView).AddNew()
                v.EndEdit()
            ElseIf TypeOf DataSource Is IBindingList Then
                DirectCast(DataSource, IBindingList).AddNew()
            Else
                Return
            End If
            Refresh()
            FocusedRowHandle = RowCount - 1
        End Sub
        ''' <summary>Commits the edit of the focused row and reports it through RowUpdated.</summary>
        Public Function UpdateCurrentRow() As Boolean
            ' Returns True whenever a grid control is set, with no row validation; DevExpress
            ' returns False when the focused row fails validation and is not saved.
            If GridControl Is Nothing Then Return False
            GridControl.Grid.EndEdit()
            Dim h As Integer = FocusedRowHandle
            Dim v As DataRowView = TryCast(GetRow(h), DataRowView)
            If v IsNot Nothing Then v.EndEdit()
            If IsValidRowHandle(h) Then RaiseEvent RowUpdated(Me, New RowObjectEventArgs(h, GetRow(h)))
            Return True
        End Function
        Public Sub ClearSorting()
            If TypeOf DataSource Is DataView Then DirectCast(DataSource, DataView).Sort = ""
            Refresh()
        End Sub
        Private Sub PopulateColumns()
            Columns.Clear()
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(DataSource)
            For Each p As PropertyDescriptor In props
                Columns.AddField(p.Name).Caption = p.DisplayName
            Next
        End Sub
        Public Sub Refresh()
            If GridControl IsNot Nothing Then GridControl.Grid.Refresh()
        End Sub

        ''' <summary>Binds the grid control's DataGridView to the data source; columns come from it when none are set.</summary>
        Friend Overrides Sub Bind()
            If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return
            Dim g As DataGridView = GridControl.Grid
            Dim src As Object = DataSource
            If src IsNot Nothing AndAlso Columns.Count = 0 Then PopulateColumns()
            If g.DataSource IsNot src Then
                g.DataSource = src
                AttachGrid(g)
            ElseIf src IsNot Nothing AndAlso g.BindingContext IsNot Nothing Then
                Dim cm As CurrencyManager = TryCast(g.BindingContext(src), CurrencyManager)
                If cm IsNot Nothing Then cm.Refresh()
            End If
            SyncColumns()
        End Sub
        Private _attached As DataGridView
        Private Sub AttachGrid(g As DataGridView)
            If _attached Is g Then Return
            _attached = g
            AddHandler g.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler g.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler g.DataError, Sub(s, e) e.ThrowException = False
            AddHandler g.CurrentCellChanged, Sub() _focused = If(g.CurrentCell Is Nothing, 0, g.CurrentCell.RowIndex)
        End Sub
        Private _editOld As Object, _editing As Boolean
        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            _editing = True : _focused = e.RowIndex
            _editOld = DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End Sub
        ''' <summary>A value the user typed goes through ValidatingEditor: the handler may change it, or refuse it (the old value stays).</summary>
        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse _syncing Then Return
            Dim g As DataGridView = DirectCast(sender, DataGridView)
            Dim col As GridColumn = Columns(g.Columns(e.ColumnIndex).DataPropertyName)
            If _editing AndAlso col IsNot Nothing Then
                _editing = False
                Dim typed As Object = GetRowCellValue(e.RowIndex, col)
                Dim a As New BaseContainerValidateEditorEventArgs(typed)
                ' Raised after the typed value is already in the data source, and a refusal writes
                ' the old value back through SetRowCellValue; DevExpress raises ValidatingEditor
                ' before posting, so a refused value never reaches the source.
                RaiseEvent ValidatingEditor(Me, a)
                g.Rows(e.RowIndex).ErrorText = If(a.Valid, "", a.ErrorText)
                Dim keep As Object = If(a.Valid, a.Value, _editOld)
                If Not Object.Equals(keep, typed) Then
                    _syncing = True
                    Try
                        SetRowCellValue(e.RowIndex, col, keep)
                    Finally
                        _syncing = False
                    End Try
                End If
            End If
            Dim v As DataRowView = TryCast(GetRow(e.RowIndex), DataRowView)
            If v IsNot Nothing AndAlso v.IsEdit Then g.BeginInvokeIfCreated(Sub() v.EndEdit())
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, col, GetRowCellValue(e.RowIndex, col)))
            ' Raised after every cell change; DevExpress raises RowUpdated only once the row's
            ' edit is committed, for example on leaving the row or calling UpdateCurrentRow.
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(e.RowIndex, GetRow(e.RowIndex)))
        End Sub

        ''' <summary>Makes the DataGridView's columns and styles follow the view's columns and options.</summary>
        Friend Sub SyncColumns()
            If GridControl Is Nothing OrElse GridControl.MainView IsNot Me OrElse _syncing Then Return
            _syncing = True
            Try
                Dim g As DataGridView = GridControl.Grid
                Dim wanted As List(Of GridColumn) = Columns.OrderBy(Function(c) c.VisibleIndex).ToList()
                For Each dc As DataGridViewColumn In g.Columns.Cast(Of DataGridViewColumn).ToArray()
                    If Not wanted.Any(Function(c) c.FieldName = dc.DataPropertyName) Then g.Columns.Remove(dc)
                Next
                Dim boolField As Func(Of String, Boolean) = Function(f)
                                                                Dim p As PropertyDescriptor = ListBindingHelper.GetListItemProperties(DataSource).Find(f, True)
                                                                Return p IsNot Nothing AndAlso p.PropertyType Is GetType(Boolean)
                                                            End Function
                For Each c In wanted
                    Dim dc As DataGridViewColumn = g.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.DataPropertyName = c.FieldName)
                    If dc Is Nothing Then
                        dc = If(boolField(c.FieldName), CType(New DataGridViewCheckBoxColumn(), DataGridViewColumn), New DataGridViewTextBoxColumn())
                        dc.DataPropertyName = c.FieldName : dc.Name = If(c.Name, c.FieldName)
                                                g.Columns.Add(dc)
                    End If
                    c.ApplyTo(dc)
                Next
                ' DevExpress shows its new item row only where NewItemRowPosition asks for it, which no view here does.
                g.AllowUserToAddRows = False
                g.AllowUserToDeleteRows = OptionsBehavior.AllowDeleteRows <> DefaultBoolean.False
                g.ReadOnly = Not OptionsBehavior.Editable
                g.AllowUserToResizeRows = OptionsCustomization.AllowRowSizing
                                g.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
                g.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                g.CellBorderStyle = If(OptionsView.ShowVertLines, DataGridViewCellBorderStyle.Single, DataGridViewCellBorderStyle.SingleHorizontal)
                If Appearance.HorzLine.BorderColor.A = 255 Then g.GridColor = Appearance.HorzLine.BorderColor
                If Appearance.Row.Options.UseFont Then g.DefaultCellStyle.Font = Appearance.Row.Font
                If Appearance.HeaderPanel.Options.UseFont Then g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
                If Appearance.HeaderPanel.Options.UseForeColor Then g.ColumnHeadersDefaultCellStyle.ForeColor = Appearance.HeaderPanel.ForeColor
                If Not OptionsSelection.EnableAppearanceFocusedRow Then
                    g.DefaultCellStyle.SelectionBackColor = g.DefaultCellStyle.BackColor
                    g.DefaultCellStyle.SelectionForeColor = g.DefaultCellStyle.ForeColor
                End If
                Dim cap As Label = GridControl.Caption
                cap.Text = ViewCaption : cap.Visible = OptionsView.ShowViewCaption
                Appearance.ViewCaption.ApplyTo(cap)
                cap.Height = cap.PreferredHeight + 6
            Finally
                _syncing = False
            End Try
        End Sub
    End Class

    Friend Module GridExtensions
        <Runtime.CompilerServices.Extension>
        Friend Sub BeginInvokeIfCreated(c As Control, a As Action)
            If c.IsHandleCreated Then c.BeginInvoke(a) Else a()
        End Sub
    End Module

End Namespace
