' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Controls): editor items, buttons, styles and event arguments.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
        DisabledTransparent = 8
    End Enum

    Public Enum CheckStyles
        Standard = 0
        Radio = 1
        UserDefined = 2
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ok = 6
        Plus = 7
        Minus = 8
        Undo = 9
        Redo = 10
        Search = 11
        Clear = 12
        Delete = 13
        Combo = 14
        Ellipsis = 15
        DropDown = 16
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
    End Enum

    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
    End Enum

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    ''' <summary>Value check of a cell editor: the handler may refuse the value with an ErrorText.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description) : Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        ''' <summary>
        ''' DevExpress' item collections pass a CollectionChangeEventArgs naming the action and
        ''' element. This event passes only EventArgs.Empty, once per change, or once at the
        ''' EndUpdate that brings the lock back to zero.
        ''' </summary>
        Public Event CollectionChanged As EventHandler
        Private _lock As Integer
        Public Sub AddRange(items As IEnumerable(Of T))
            BeginUpdate()
            For Each i As T In items
                Add(i)
            Next
            EndUpdate()
        End Sub
        Public Sub BeginUpdate()
            _lock += 1
        End Sub
        Public Sub EndUpdate()
            _lock -= 1 : Changed()
        End Sub
        Protected Sub Changed()
            If _lock = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : Changed()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : Changed()
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
        Public Overloads Sub AddRange(items As Object())
            MyBase.AddRange(items)
        End Sub
        Public Overloads Sub AddRange(items As ICollection)
            MyBase.AddRange(items.Cast(Of Object)())
        End Sub
    End Class

    Public Class EditorButton
        Public Event Changed As EventHandler
        Private _visible As Boolean = True, _enabled As Boolean = True
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.Kind = kind : Me.Caption = caption
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Image As Image
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property Shortcut As Object
        Public Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>The text a WinForms button shows for it.</summary>
        Public Function DisplayCaption() As String
            ' DevExpress' EditorButton has no such method and draws its predefined kinds as skin
            ' glyphs. Here a non-empty Caption wins; otherwise a text symbol stands for the kind,
            ' and every other kind, Glyph, Ellipsis and Search among them, shows three dots.
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down : Return "▼"
                Case ButtonPredefines.Up : Return "▲"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "×"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Right : Return ">"
                Case ButtonPredefines.Left : Return "<"
                Case ButtonPredefines.Ok : Return "OK"
                Case Else : Return "..."
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyingCollection(Of EditorButton)
        Public Overloads Sub AddRange(items As EditorButton())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption) : Me.Width = width
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property Visible As Boolean = True
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits NotifyingCollection(Of LookUpColumnInfo)
        Public Overloads Sub AddRange(items As LookUpColumnInfo())
            MyBase.AddRange(items)
        End Sub
    End Class

End Namespace
