Imports DevExpress.XtraRichEdit
Imports Tarifrechner

''' <summary>Documents: a template with a bookmark and a merge field becomes a document, saved as RTF and PDF through the cover-letter editor.</summary>
Public Class RichEditTests

    <Fact>
    Public Sub Vorlage_WirdGemischtUndAlsRtfUndPdfGespeichert()
        Dim oVorlage As New RichEditDocumentServer()
        oVorlage.RtfText = "{\rtf1{\fonttbl{\f0 Arial;}}\pard {\*\bkmkstart Weg}Entf\'e4llt\par{\*\bkmkend Weg}Kunde: {\field{\*\fldinst MERGEFIELD Name}{\fldrslt \'abName\'bb}}\par}"
        oVorlage.Document.SelectBookmark(oVorlage.Document.Bookmarks("Weg"))
        oVorlage.Document.Delete(oVorlage.Document.Selection)
        Dim dt As New DataTable()
        dt.Columns.Add("Name")
        dt.Rows.Add("Muster GmbH")
        oVorlage.Options.MailMerge.DataSource = dt
        Dim oAusgabe As New RichEditDocumentServer()
        oVorlage.Document.MailMerge(oAusgabe.Document)

        Using frm As New frmRichTextEditor()
            frm.objRTFEdit.RtfText = oAusgabe.RtfText
            Dim sRtf = Path.GetTempFileName(), sPdf = Path.ChangeExtension(sRtf, "pdf")
            frm.objRTFEdit.SaveDocument(sRtf, DocumentFormat.Rtf)
            frm.objPrintableComponentLink.CreateDocument()
            frm.objPrintableComponentLink.PrintingSystem.ExportToPdf(sPdf)
            Assert.Contains("Kunde: Muster GmbH", File.ReadAllText(sRtf))
            Dim sText = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            Assert.Contains("(Kunde: Muster GmbH)", sText)
            Assert.DoesNotContain("Entf", sText)
            File.Delete(sRtf) : File.Delete(sPdf)
        End Using
    End Sub
End Class
