Imports System.Text.RegularExpressions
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
    Public Sub Angebot_GewerbeDatumAlsEinWort()
        ' The template's bookmark "Dokument" holds its title only, so the digit spacing leaves the merged date alone.
        Using New Meldungen
            Dim frm = Oeffnen(Of frmAntragInhalt)(AddressOf OpenGewerbe)
            Dim sPdf As String = Path.GetTempFileName()
            clsRepotFields.PrintRTFInhalt(frm, "Vorlage_Angebot_Geschäftsversicherung.rtf", "Vorschlag", 2, sPdf)
            Assert.Contains(String.Format("(Datum: {0:dd.MM.yyyy})", Today), File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591)))
            File.Delete(sPdf) : frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Zusatzerklaerung_MehrzeiligerWertLaesstDasNaechsteFeldStehen()
        Using frm As frmAntragGruppenunfall = Antrag()
            Dim sPdf As String = Path.GetTempFileName()
            ' A new person's first answer is a statement, CR LF and the (empty) illnesses; "\253" would be a field's stray "«".
            clsRepotFields.PrintRTFGruppenunfallAnlagePerson(frm, New ucDetailPersonen, "Zusatzerklärung_Gruppenunfall.rtf", "Zusatzerklärung", 2, sPdf)
            Dim sText As String = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            Assert.Contains("(VersPersonFrage2: Die zu versichernde", sText)
            Assert.DoesNotContain("\253", sText)
            File.Delete(sPdf)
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

    ''' <summary>The merge fields of a template in Vorlagen (RTF's \'xx read as code page 1252).</summary>
    Private Shared Function Felder(sVorlage As String) As HashSet(Of String)
        Dim oKodierung = Text.Encoding.GetEncoding(1252)
        Dim sText = File.ReadAllText(ValidPath(Tarifrechner.My.MySettings.Default.Verzeichnis_Vorlagen) & sVorlage, oKodierung)
        sText = Regex.Replace(sText, "\\'([0-9a-f]{2})", Function(m) oKodierung.GetString({Convert.ToByte(m.Groups(1).Value, 16)}))
        Return New HashSet(Of String)(Regex.Matches(sText, "MERGEFIELD ([^}\s]+)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
    End Function

    ''' <summary>Every column the product's FormData fills stands as a merge field in each of its templates.</summary>
    Private Shared Sub AlleFelderIn(dt As DataTable, ParamArray arrVorlagen() As String)
        For Each sVorlage In arrVorlagen
            Dim oFelder = Felder(sVorlage)
            Assert.Empty(dt.Columns.Cast(Of DataColumn)().Where(Function(c) Not oFelder.Contains(c.ColumnName)).Select(Function(c) sVorlage & ": " & c.ColumnName))
        Next
    End Sub

    ''' <summary>Opens a product as the main window does (mdlApplHandling.Open...) and gives its form.</summary>
    Private Shared Function Oeffnen(Of T As Form)(pOpen As Action(Of String)) As T
        Tarifrechner.My.Forms.mdiApplication.Show()
        pOpen("")
        Application.DoEvents()
        Return Tarifrechner.My.Forms.mdiApplication.MdiChildren.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub Vorlagen_EnthaltenJedesFeldIhresProdukts()
        Dim arrDokumente = {"Angebot_{0}.rtf", "Antrag_{0}.rtf", "Antrag_vDZ_{0}.rtf", "vDeckungszusage_{0}.rtf"}
        Dim Vorlagen = Function(sProdukt As String, arrWeitere As String()) arrDokumente.Select(Function(s) "Vorlage_" & String.Format(s, sProdukt)).Concat(arrWeitere).ToArray()
        Using New Meldungen
            Dim frmGewerbe = Oeffnen(Of frmAntragInhalt)(AddressOf OpenGewerbe), frmLW = Oeffnen(Of frmAntragLWFeuer)(AddressOf OpenLandwirtschaft)
            Dim frmGebäude = Oeffnen(Of frmGewerbeGebäude)(AddressOf OpenGebäude), frmHaft = Oeffnen(Of frmAntragHaft)(AddressOf OpenHaft)
            Dim frmUnfall = Oeffnen(Of frmAntragGruppenunfall)(AddressOf OpenGruppenunfall)
            Try
                AlleFelderIn(clsRTFAusgabeInhalt.FormData(frmGewerbe), Vorlagen("Geschäftsversicherung", {"Vorlage_Rechenweg.rtf", "Vorlage_Gesamtfragebogen_Sach.rtf", "Vorlage_Fragebogen_Gaststaetten.rtf", "Vorlage_Anschreiben_Kunde.rtf"}))
                AlleFelderIn(clsRTFAusgabeLandwirtschaft.FormData(frmLW), Vorlagen("LandwirtschaftlVersicherung", {"Vorlage_Rechenweg.rtf", "Vorlage_Gesamtfragebogen_Sach.rtf", "Vorlage_Anschreiben_Kunde.rtf"}))
                AlleFelderIn(clsRTFAusgabeGebaeude.FormData(frmGebäude), Vorlagen("Gebäudeversicherung", {"Vorlage_Rechenweg_Gebäude.rtf", "Vorlage_Anschreiben_Kunde_Gebäude.rtf"}))
                AlleFelderIn(clsRTFAusgabeHaft.FormData(frmHaft), Vorlagen("Haftpflichtversicherung", {"Vorlage_Anschreiben_Kunde_BHV.rtf"}))
                AlleFelderIn(clsRTFAusgabeUnfall.FormData(frmUnfall), Vorlagen("Gruppenunfallversicherung", {"Vorlage_Anschreiben_Unfall.rtf"}))
                AlleFelderIn(clsRTFAusgabeUnfall.FormData2(frmUnfall, New ucDetailPersonen), "Zusatzerklärung_Gruppenunfall.rtf")
            Finally
                For Each frm As Form In {frmGewerbe, frmLW, frmGebäude, frmHaft, frmUnfall}
                    frm.Close()
                Next
            End Try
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
