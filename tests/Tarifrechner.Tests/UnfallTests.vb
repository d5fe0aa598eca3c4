Imports System.Reflection
Imports Tarifrechner

''' <summary>
''' Gruppenunfall (jobs 6 to 8): a calculation per model through the form as mdlApplHandling opens
''' it, saving to the application file and loading it again, and the document's field table. Rates
''' from Tarife/Unfall Tarif.xml; Bäckerei is hazard group A, Fußball risk class 4.
''' </summary>
Public Class UnfallTests

    Public Sub New()
        Programm.Starten()
    End Sub

    Private Shared Function Privat(o As Object, sName As String, ParamArray arrArgs() As Object) As Object
        Return o.GetType().InvokeMember(sName, BindingFlags.InvokeMethod Or BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, o, arrArgs)
    End Function

    ''' <summary>Model Betrieb: one group, Invalidität and Unfalltod, the coverage option recalculates.</summary>
    Private Shared Function NeuBetrieb(iPersonen As Integer, nInvalidität As Decimal, nUnfalltod As Decimal) As frmAntragGruppenunfall
        Dim frm As New frmAntragGruppenunfall
        frm.Show()
        frm.cmdModell1.PerformClick()
        With frm.objGUVBetrieb.objDetailGruppeBetriebe
            .cmbHauptwagnis.EditValue = "Bäckerei"
            .cmbAltersgruppe.SelectedIndex = 0
            .txtAnzahlPersonen.EditValue = CStr(iPersonen)
        End With
        frm.objGUVBetrieb.optGUB03_01.SelectedIndex = 1
        frm.objGUVBetrieb.optGUB03_02.SelectedIndex = 0
        With frm.GruppeBetrieb(1)
            .curGUBInvaliditätGrundsumme.DecimalValue = nInvalidität
            .curGUBUnfalltod.DecimalValue = nUnfalltod
            .optGUBDeckungsumfang.SelectedIndex = 1
            .optGUBDeckungsumfang.SelectedIndex = 0
        End With
        Return frm
    End Function

    <Fact>
    Public Sub Betrieb_BeitragAusGefahrengruppeUndPersonenzahl()
        Using frm = NeuBetrieb(10, 100000D, 50000D)
            Assert.Equal("A", frm.objGUVBetrieb.objDetailGruppeBetriebe.txtGefahrengruppe.Text)
            ' 6 to 20 persons, group A: 0,95 ‰ of 100.000 plus 0,57 ‰ of 50.000 = 123,50 per person.
            Assert.Equal(1235D, frm.NettoBeitragsSumme)
            Assert.Equal(1235D, frm.curNettojahresbeitragB.DecimalValue)
            Assert.Equal(1469.65D, frm.BruttoJahresBeitrag)
            Assert.True(frm.page02Leistungsumfang.PageEnabled)
        End Using
    End Sub

    <Fact>
    Public Sub Betrieb_MindestbeitragUndMindestens3Personen()
        Using frm = NeuBetrieb(3, 10000D, 0D)
            ' 3 persons at 1 ‰ of 10.000 = 30, lifted to the minimum premium of 100.
            Assert.Equal(30D, frm.NettoBeitragsSumme)
            Assert.Equal(100D, frm.NettoJahresBeitrag)
            Assert.Equal("Mindestbeitrag", frm.GenLabel9.Text)
            frm.objGUVBetrieb.objDetailGruppeBetriebe.txtAnzahlPersonen.EditValue = "2"
            Assert.False(CBool(Privat(frm, "ValidierungGültigkeitTarifierungskonzept", False)))
            ' A new calculation ("Zurücksetzen") starts again without model and premium.
            Privat(frm, "cmdResetInput_ItemClick", Nothing, Nothing)
            Assert.False(frm.Modell1)
            Assert.Equal(0D, frm.NettoBeitragsSumme)
            Assert.False(frm.pg01KalkulationBetriebe.PageEnabled)
        End Using
    End Sub

    <Fact>
    Public Sub Sportverein_BeitragNachRisikoklasseDerSportart()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell2.PerformClick()
            With frm.objGUVSportvereine.objDetailSportverein
                .cmbStatus.EditValue = "Aktives Mitglied"
                .cmbAbteilung.EditValue = "Fußball"
                .txtAnzahlPersonen.EditValue = "20"
                Assert.Equal("4", .txtGefahrengruppe.Text)
            End With
            With frm(1)
                .curGUBInvaliditätGrundsumme.DecimalValue = 10000D
                .optGUBProgression.SelectedIndex = 0
                .optGUBProgression.SelectedIndex = 1
                Assert.Equal(clsUnfall.RisikoklasseEnum.RK4, .Risikoklasse)
            End With
            ' Risk class 4, no progression: 1,5 ‰ of 10.000 = 15 per member.
            Assert.Equal(300D, frm.NettoBeitragsSumme)
            Assert.True(frm.page12Leistungsumfang.PageEnabled)
        End Using
    End Sub

    <Fact>
    Public Sub Verein_PrueflingeUndAlleUebrigenNachIhrerTaetigkeit()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell3.PerformClick()
            frm.objGUVVereine.cmbVerein.EditValue = "IHK"
            With frm.objGUVVereine.objDetailVerein
                .cmbStatus.EditValue = "Prüflinge"
                .txtAnzahlPersonen.EditValue = "5"
                Assert.Equal(clsUnfall.VersicherteTätigkeitEnum.Prüflinge, frm(1).VersicherteTätigkeit)
                .cmbStatus.EditValue = "Alle Übrigen"
                Assert.Equal(clsUnfall.VersicherteTätigkeitEnum.AlleÜbrigen, frm(1).VersicherteTätigkeit)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub Bauhelfer_GeklicktesModellBestimmtDenBeitrag()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell4.PerformClick()
            frm.txtBauhelferAnzVP.EditValue = "5"
            frm.cmbBauhelferDauer.EditValue = "1 Jahr"
            ' The user clicks the third of the six options (the designer's items have no value).
            frm.optModellBauhelfer.Controls(0).Controls.OfType(Of System.Windows.Forms.RadioButton)().ElementAt(2).PerformClick()
            Assert.Equal(2, frm.optModellBauhelfer.SelectedIndex)
            ' 5 persons at model 3's 39,80 a person, not model 1's 29,10.
            Assert.Equal(199D, frm.NettoBeitragsSumme)
        End Using
    End Sub

    <Fact>
    Public Sub Antrag_SpeichernUndWiederLaden()
        Dim sPfad = Path.Combine(Path.GetTempPath(), "GUV Test.xml")
        Using frm = NeuBetrieb(10, 100000D, 50000D)
            With frm.objAllgemeineFragen(0, 1)
                .txtVorname.EditValue = "Erika"
                .txtNachname.EditValue = "Muster"
                .dtmGeburtsdatum.EditValue = "01.02.1980"
                .Frage1 = 1
            End With
            Privat(frm, "SaveAntrag", Path.GetFileName(sPfad), Path.GetTempPath(), False)
        End Using
        Using frm As New frmAntragGruppenunfall
            Assert.True(frm.LoadAntrag(sPfad))
            frm.Show()
            Assert.True(frm.Modell1)
            Assert.Equal("Bäckerei", frm.objGUVBetrieb.objDetailGruppeBetriebe.cmbHauptwagnis.Text)
            Assert.Equal(100000D, frm.GruppeBetrieb(1).curGUBInvaliditätGrundsumme.DecimalValue)
            Assert.Equal(1235D, frm.NettoBeitragsSumme)
            Assert.Equal("Erika Muster", frm.objAllgemeineFragen(0, 1).GetPersonName())
            Assert.Equal(1S, frm.objAllgemeineFragen(0, 1).Frage1)
        End Using
        File.Delete(sPfad)
    End Sub

    <Fact>
    Public Sub Dokument_FeldtabelleMitBeitragUndGruppe()
        Using frm = NeuBetrieb(10, 100000D, 50000D)
            Dim oRow As DataRow = clsRTFAusgabeUnfall.FormData(frm).Rows(0)
            Assert.Equal(frm.KonditionenStand, oRow("Tarifstand"))
            Assert.Equal("Bäckerei, Gefahrengruppe A", oRow("GUV_Tätigkeit_g01"))
            Assert.Equal(FormatCurrency(1235D), oRow("Beitrag"))
        End Using
    End Sub

    ''' <summary>The list of named persons (Antragsfragen) reaches to the end of its panel and scrolls the rest itself.</summary>
    <Fact>
    Public Sub Antragsfragen_PersonenlisteReichtBisZumEndeDesPanels()
        Using frm = NeuBetrieb(25, 100000D, 50000D)
            Assert.Equal(frm.objAllgemeineFragen.Height, frm.objAllgemeineFragen.objLayoutControl.Bottom)
        End Using
    End Sub

    ''' <summary>Model Betrieb saves the name list of its own group only: no unnamed group 21 with an empty person.</summary>
    <Fact>
    Public Sub Betrieb_SpeichertKeineNamenloseGruppe()
        Dim sPfad = Path.Combine(Path.GetTempPath(), "GUV Gruppen.xml")
        Using frm = NeuBetrieb(10, 100000D, 50000D)
            Privat(frm, "SaveAntrag", Path.GetFileName(sPfad), Path.GetTempPath(), False)
        End Using
        Dim oXML As New Xml.XmlDocument
        oXML.Load(sPfad)
        File.Delete(sPfad)
        Dim lstGruppen = oXML.SelectNodes("//Personenliste").Cast(Of Xml.XmlElement).Select(Function(n) n.GetAttribute("Gruppe") & " " & n("Gruppenname").InnerText)
        Assert.Equal({"1 Bäckerei"}, lstGruppen)
    End Sub

    ''' <summary>Model Verein: the member page opens once the person count is typed, without a further answer.</summary>
    <Fact>
    Public Sub Verein_LeistungsumfangNachEingabeDerPersonenzahl()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell3.PerformClick()
            frm.objGUVVereine.cmbVerein.EditValue = "Gesangsverein"
            With frm.objGUVVereine.objDetailVerein
                .cmbStatus.EditValue = "Aktives Mitglied"
                .txtAnzahlPersonen.EditValue = "12"
            End With
            Assert.True(frm.page22Leistungsumfang.PageEnabled)
        End Using
    End Sub

    ''' <summary>Deleting group 1 of two: the second group moves up with its sums, and the premium is its own.</summary>
    <Fact>
    Public Sub Betrieb_GruppeLoeschenBehaeltDieFolgendeGruppe()
        Using frm = NeuBetrieb(10, 100000D, 50000D)
            frm.objGUVBetrieb.cmdAddDetailGruppeBetriebe.PerformClick()
            With frm.objGUVBetrieb.grpGruppenBetriebe04.Controls.OfType(Of ucDetailBetrieb)().Single(Function(r) r.LfdNummer = 2)
                .cmbHauptwagnis.EditValue = "Bäckerei"
                .cmbAltersgruppe.SelectedIndex = 0
                .txtAnzahlPersonen.EditValue = "10"
            End With
            With frm.GruppeBetrieb(2)
                .curGUBInvaliditätGrundsumme.DecimalValue = 200000D
                .optGUBDeckungsumfang.SelectedIndex = 1
                .optGUBDeckungsumfang.SelectedIndex = 0
            End With
            Privat(frm.objGUVBetrieb, "DelListenelement", 1S)
            Assert.Equal(200000D, frm.GruppeBetrieb(1).curGUBInvaliditätGrundsumme.DecimalValue)
            ' 10 persons, group A: 0,95 ‰ of 200.000 = 190 per person.
            Assert.Equal(1900D, frm.NettoBeitragsSumme)
        End Using
    End Sub

    ''' <summary>A sports group named with an ampersand is saved as a file that loads again.</summary>
    <Fact>
    Public Sub Sportverein_GruppennameMitUndZeichenBleibtLesbar()
        Dim sPfad = Path.Combine(Path.GetTempPath(), "GUV Sparte.xml")
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell2.PerformClick()
            With frm.objGUVSportvereine.objDetailSportverein
                .cmbStatus.EditValue = "Aktives Mitglied"
                .cmbAbteilung.EditValue = "sonstige Sportart"
                .txtSparte.EditValue = "Rudern & Segeln"
                .txtGefahrengruppe.EditValue = "2"
                .txtAnzahlPersonen.EditValue = "20"
            End With
            Privat(frm, "SaveAntrag", Path.GetFileName(sPfad), Path.GetTempPath(), False)
        End Using
        Dim oXML As New Xml.XmlDocument
        Try
            oXML.Load(sPfad)
        Finally
            File.Delete(sPfad)
        End Try
        Assert.Equal("Rudern & Segeln", oXML.SelectSingleNode("//Personenliste[@Gruppe='1']/Gruppenname").InnerText)
    End Sub

    ''' <summary>Model Verein: the application's direct-claim boxes follow the club's answer, not the unused company panel's.</summary>
    <Fact>
    Public Sub Dokument_VereinRisikoangabenNachDerAntwortDesVereins()
        Using frm As New frmAntragGruppenunfall
            frm.Show()
            frm.cmdModell3.PerformClick()
            frm.objGUVVereine.optGUB03_01.SelectedIndex = 1
            frm.objGUVVereine.optGUB03_02.SelectedIndex = 0
            frm.objGUVBetrieb.optGUB03_02.SelectedIndex = 1
            Dim sPdf As String = Path.GetTempFileName()
            clsRepotFields.PrintRTFGruppenunfall(frm, "Vorlage_Antrag_Gruppenunfallversicherung.rtf", "Antrag", 2, sPdf)
            Dim sText As String = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
            File.Delete(sPdf)
            Assert.Contains("[Risikoangaben121_check_ja]", sText)
            Assert.DoesNotContain("[Risikoangaben121_check_nein]", sText)
        End Using
    End Sub

    ''' <summary>A failed company check stays failed when the user goes on past a later group's sum warning.</summary>
    <Fact>
    Public Sub Betrieb_FehlerBleibtTrotzFortfahrenBeiSummenwarnung()
        Using frm = NeuBetrieb(2, 10000D, 0D)
            frm.objGUVBetrieb.cmdAddDetailGruppeBetriebe.PerformClick()
            With frm.objGUVBetrieb.grpGruppenBetriebe04.Controls.OfType(Of ucDetailBetrieb)().Single(Function(r) r.LfdNummer = 2)
                .cmbHauptwagnis.EditValue = "Bäckerei"
                .cmbAltersgruppe.SelectedIndex = 0
                .txtAnzahlPersonen.EditValue = "1"
            End With
            frm.GruppeBetrieb(2).curGUBInvaliditätGrundsumme.DecimalValue = 1000000D
            Using oMeldungen As New Meldungen()
                ' No large company in agriculture: this alone fails the tariff concept.
                frm.objGUVBetrieb.cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau"
                frm.objGUVBetrieb.optGUB02_02.SelectedIndex = 1
                oMeldungen.Texte.Clear()
                Assert.False(CBool(Privat(frm, "ValidierungGültigkeitTarifierungskonzept", True)))
                Assert.Equal(2, oMeldungen.Texte.Count)
            End Using
        End Using
    End Sub

    ''' <summary>Model Betrieb: a "Nein" to the Großbetrieb question, asked for agriculture only, does not block the branch chosen afterwards.</summary>
    <Fact>
    Public Sub Betrieb_GrossbetriebZaehltNurInDerLandwirtschaft()
        Using oMeldungen As New Meldungen(), frm = NeuBetrieb(10, 100000D, 50000D)
            With frm.objGUVBetrieb
                .cmbGUB02_01.EditValue = "Landwirtschaft und Weinbau"
                .optGUB02_02.SelectedIndex = 1
                Assert.False(.ValidierungGültigkeitTarifierungskonzept(False))
                .cmbGUB02_01.EditValue = "Bauhandwerk"
                Assert.True(.ValidierungGültigkeitTarifierungskonzept(False))
            End With
        End Using
    End Sub

    ''' <summary>A person count above 32767 (the Short of the panels' RisikoChanged) typed into any group row does not end the program.</summary>
    <Fact>
    Public Sub Personenzahl_UeberShortBereichBrichtNichtAb()
        Using oMeldungen As New Meldungen(), frm As New frmAntragGruppenunfall
            frm.Show()
            frm.objGUVBetrieb.objDetailGruppeBetriebe.txtAnzahlPersonen.EditValue = "40000"
            frm.objGUVSportvereine.objDetailSportverein.txtAnzahlPersonen.EditValue = "40000"
            frm.objGUVSportvereine.objDetailBetrieb.txtAnzahlPersonen.EditValue = "40000"
            frm.objGUVVereine.objDetailVerein.txtAnzahlPersonen.EditValue = "40000"
            frm.objGUVVereine.objDetailBetrieb.txtAnzahlPersonen.EditValue = "40000"
        End Using
    End Sub

    ''' <summary>A file that is no XML is refused, so no empty form opens under its name.</summary>
    <Fact>
    Public Sub Laden_UnlesbareDateiWirdAbgewiesen()
        Dim sDatei = Path.Combine(Path.GetTempPath(), "GUV Defekt.xml")
        File.WriteAllText(sDatei, "kein XML")
        Using oMeldungen As New Meldungen(), frm As New frmAntragGruppenunfall
            Assert.False(frm.LoadAntrag(sDatei))
            Assert.Single(oMeldungen.Texte)
            Assert.Equal("", frm.FileName & "")
        End Using
        File.Delete(sDatei)
    End Sub

End Class
