Imports System.Windows.Forms
Imports DevExpress.XtraRichEdit
Imports Tarifrechner

''' <summary>Documents: a template with a bookmark and a merge field becomes a document, saved as RTF and PDF through the cover-letter editor.</summary>
Public Class RichEditTests

    <Fact>
    Public Sub Vorlage_WirdGemischtUndAlsRtfUndPdfGespeichert()
        Dim oVorlage As New RichEditDocumentServer()
        ' The bookmark Weg encloses the first paragraph, and the second paragraph holds a
        ' MERGEFIELD called Name.
        oVorlage.RtfText = "{\rtf1{\fonttbl{\f0 Arial;}}\pard {\*\bkmkstart Weg}Entf\'e4llt\par{\*\bkmkend Weg}Kunde: {\field{\*\fldinst MERGEFIELD Name}{\fldrslt \'abName\'bb}}\par}"
        oVorlage.Document.SelectBookmark(oVorlage.Document.Bookmarks("Weg"))
        ' Deleting the bookmarked selection removes the whole first paragraph, which is why no
        ' "Entf" may appear in the PDF.
        oVorlage.Document.Delete(oVorlage.Document.Selection)
        Dim dt As New DataTable()
        dt.Columns.Add("Name")
        dt.Rows.Add("Muster GmbH")
        oVorlage.Options.MailMerge.DataSource = dt
        Dim oAusgabe As New RichEditDocumentServer()
        ' Mail merge with the one-row table writes a document into oAusgabe in which the field is
        ' replaced by "Muster GmbH".
        oVorlage.Document.MailMerge(oAusgabe.Document)

        Using frm As New frmRichTextEditor()
            frm.objRTFEdit.RtfText = oAusgabe.RtfText
            Dim sRtf = Path.GetTempFileName(), sPdf = Path.ChangeExtension(sRtf, "pdf")
            frm.objRTFEdit.SaveDocument(sRtf, DocumentFormat.Rtf)
            ' The printable link must build its document before its printing system has pages to
            ' export.
            frm.objPrintableComponentLink.CreateDocument()
            frm.objPrintableComponentLink.PrintingSystem.ExportToPdf(sPdf)
            Assert.Contains("Kunde: Muster GmbH", File.ReadAllText(sRtf))
            ' The PDF is read as single-byte text, so a literal PDF string such as "(Kunde: Muster
            ' GmbH)" can be searched byte for byte.
            Dim sText = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            Assert.Contains("(Kunde: Muster GmbH)", sText)
            Assert.DoesNotContain("Entf", sText)
            File.Delete(sRtf) : File.Delete(sPdf)
        End Using
    End Sub

    <Fact>
    Public Sub Anschreiben_MitTabelleOeffnetImEditor()
        Programm.Starten()
        ' The cover letter holds the Rechenweg table: its rows must not break the box when the editor's window is made.
        Dim lstFehler As New List(Of Exception)
        ' Exceptions thrown inside the message loop while the editor lays out its window go to
        ' Application.ThreadException, so they are collected here instead of going unseen.
        Dim h As Threading.ThreadExceptionEventHandler = Sub(s, e) lstFehler.Add(e.Exception)
        AddHandler Application.ThreadException, h
        Try
            Using frm As New frmRichTextEditor()
                frm.objRTFEdit.RtfText = File.ReadAllText(ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Vorlagen) & "Vorlage_Anschreiben_Kunde.rtf", Text.Encoding.GetEncoding(1252))
                frm.Show()
                Application.DoEvents()
            End Using
        Finally
            ' The handler is removed in Finally so that it does not stay attached to
            ' Application.ThreadException after this test.
            RemoveHandler Application.ThreadException, h
        End Try
        Assert.Empty(lstFehler)
    End Sub
End Class
