' Stand-in for DevExpress WinForms (DevExpress.XtraTreeList): a tree list shown as a WinForms TreeView.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraTreeList

    Public Class TreeListAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
    End Class

    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeListOptionsView
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ShowRoot As Boolean = True
    End Class

    ''' <summary>A tree of nodes; the columns' captions and the nodes show as the tree view's text.</summary>
    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize
        Public Sub New()
            HideSelection = False
            AddHandler Appearance.EvenRow.Changed, Sub() Appearance.EvenRow.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New TreeListAppearances
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        ''' <summary>
        ''' Columns is a plain list that nothing here reads, so no column or header is shown;
        ''' DevExpress shows each visible column as a grid column with its caption in the header
        ''' panel.
        ''' </summary>
        Public ReadOnly Property Columns As New List(Of Columns.TreeListColumn)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
            ShowRootLines = OptionsView.ShowRoot
            LabelEdit = OptionsBehavior.Editable
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraTreeList.Columns
    Public Class TreeListColumn
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Visible As Boolean = True
        Public Property Width As Integer
    End Class
End Namespace
