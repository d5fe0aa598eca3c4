' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.Design): the drop-down lists of the
' font size and style bar items of a RichEditControl.
Namespace Global.DevExpress.XtraRichEdit.Design

    ''' <summary>Font sizes to pick from.</summary>
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Sub New()
            For Each s In {8, 9, 10, 11, 12, 14, 16, 18, 20, 22, 24, 26, 28, 36, 48, 72}
                Items.Add(s)
            Next
        End Sub
        Public Property Control As RichEditControl
    End Class

    ''' <summary>Paragraph styles to pick from (the editor's documents carry only the normal style).</summary>
    Public Class RepositoryItemRichEditStyleEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Sub New()
            Items.Add("Standard")
        End Sub
        Public Property Control As RichEditControl
    End Class

End Namespace
