Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>
''' The documents pipeline (clsRepotFields): a template from Vorlagen through deleting blocks,
''' merging the form's fields and formatting to a PDF file and to the preview.
''' </summary>
Public Class DocumentPipelineTests

    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>A group accident offer for a company, with its name, case number and no private-customer block.</summary>
    Private Shared Function Antrag() As frmAntragGruppenunfall
        Dim frm As New frmAntragGruppenunfall
        frm.Show()
        With frm.objInteressent
            .cmbAnrede.SelectedIndex = 2
            .txtFirma1.Text = "Muster Bau GmbH"
        End With
        frm.Vorgang = "GUV4711"
        Return frm
    End Function

    <Fact>
    Public Sub Vorschlag_AlsPdfMitFeldernOhneGeloeschteBloecke()
        Using frm As frmAntragGruppenunfall = Antrag()
            Dim sPdf As String = Path.GetTempFileName()
            clsRepotFields.PrintRTFGruppenunfall(frm, "Vorlage_Angebot_Gruppenunfallversicherung.rtf", "Vorschlag", 2, sPdf)

            Dim sText As String = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            Assert.StartsWith("%PDF", sText)
            Assert.Contains("/Title (GUV4711)", sText)
            Assert.Contains("(Angebot Gruppenunfallversicherung)", sText)
            Assert.Contains("Muster Bau GmbH", sText)
            ' Not a building-helper model: its blocks are gone, the recurring payment stays.
            Assert.Contains("[Zahlung_wiederkehrend]", sText)
            Assert.DoesNotContain("[ProduktinfoBauhelfer]", sText)
            Assert.DoesNotContain("MERGEFIELD", sText)
            File.Delete(sPdf)
        End Using
    End Sub

    <Fact>
    Public Sub Vorschlag_GemischtesDatumInDerSchriftDesFeldesUndZiffernAlsEinWort()
        ' The program spaces the digits inside the bookmark "Dokument" (a 2 pt space after each); the date outside keeps its field's font.
        Dim sVorlage As String = ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Vorlagen) & "Test_Dokument.rtf"
        File.WriteAllText(sVorlage, "{\rtf1{\fonttbl{\f0 Arial;}}\pard\fs18 {\*\bkmkstart Dokument}Vorgang {\field{\*\fldinst MERGEFIELD Tarifierung}{\fldrslt x}}{\*\bkmkend Dokument}\par Datum: {\field{\*\fldinst MERGEFIELD Datum}{\fldrslt x}}\par}")
        Using frm As frmAntragGruppenunfall = Antrag()
            Dim sPdf As String = Path.GetTempFileName()
            clsRepotFields.PrintRTFGruppenunfall(frm, "Test_Dokument.rtf", "Vorschlag", 2, sPdf)
            Dim sText As String = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            Assert.Contains(String.Format("(Datum: {0:dd.MM.yyyy})", Today), sText)
            ' No space glyph between the spaced digits: a reader takes GUV4711 for one word.
            Assert.DoesNotContain("( ) Tj", sText)
            File.Delete(sPdf) : File.Delete(sVorlage)
        End Using
    End Sub

    <Fact>
    Public Sub Vorschlag_OhneAusgabeartInDerVorschau()
        Using frm As frmAntragGruppenunfall = Antrag()
            clsRepotFields.PrintRTFGruppenunfall(frm, "Vorlage_Angebot_Gruppenunfallversicherung.rtf", "Vorschlag", 0)

            Using objPreview As frmPreview = Application.OpenForms.OfType(Of frmPreview)().Single(Function(f) f.Text = "Vorschau Vorschlag - Vorgang GUV4711")
                Assert.True(objPreview.PrintControl1.PageCount > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Anschreiben_GemischtImEditor()
        Using frm As frmAntragGruppenunfall = Antrag()
            clsRepotFields.EditRTFGUV(frm, "Vorlage_Anschreiben_Unfall.rtf", "Anschreiben Kunde")

            Using objEditor As frmRichTextEditor = Application.OpenForms.OfType(Of frmRichTextEditor)().Single()
                Assert.Equal("Anschreiben Kunde - Dokument GUV4711", objEditor.Text)
                Assert.Contains("Muster Bau GmbH", objEditor.objRTFEdit.Text)
            End Using
        End Using
    End Sub

End Class
