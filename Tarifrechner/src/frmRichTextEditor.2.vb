' Holds document metadata (title, author, subject) and uses it to export the printable content to
' PDF and to size the form for small screens. The export handler, shared by two menu items, names
' the default file after the title. It then stamps all three values into the PDF document options,
' builds the document and writes the chosen file.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraBars

Imports DevExpress.XtraPrinting

Partial Public Class frmRichTextEditor
    Inherits DevExpress.XtraEditors.XtraForm

    Property DocTitel() As String
        Get
            Return msDocTitel
        End Get
        Set(ByVal Value As String)
            msDocTitel = Value
        End Set
    End Property

    Property Autor() As String
        Get
            Return msAutor
        End Get
        Set(ByVal Value As String)
            msAutor = Value
        End Set
    End Property

    Property Thema() As String
        Get
            Return msThema
        End Get
        Set(ByVal Value As String)
            msThema = Value
        End Set
    End Property

    Private Sub mitemExport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mitemExport.ItemClick, mitemExport2.ItemClick
        ' Show the PDF Document
        With objSaveFileDialog
            .AddExtension = True
            ' A title of "Angebot" proposes "Angebot.pdf" in the user's Documents folder.
            .FileName = msDocTitel & ".pdf"
            .DefaultExt = "pdf"
            .Filter = "PDF-Dateien|*.pdf"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

            ' Cancelling or an empty name leaves the export options untouched and writes nothing.
            If .FileName = "" Then Exit Sub

            Me.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions.Application = "Rentador Tarifrechner"
            Me.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions.Author = Autor
            Me.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions.Title = DocTitel
            Me.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions.Subject = Thema
            ' The document must be created before the export so the printing system holds current
            ' pages.
            Me.objPrintableComponentLink.CreateDocument()
            Me.objPrintableComponentLink.PrintingSystem.ExportToPdf(.FileName)
        End With
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmRichTextEditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Screens 768 pixels tall or less open maximized; taller screens keep the designed window
        ' state.
        If Screen.PrimaryScreen.Bounds.Height <= 768 Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
End Class
