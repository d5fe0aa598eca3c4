Imports System.Reflection
Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>
''' Gebäude calculator (jobs 4, 7, 8, 9): opened as mdlApplHandling.OpenGebäude does, model 1, one
''' location (PLZ 20095, zone 1) with the building "Bäckerei" (BANR 10710), sum 1.000.000; premium,
''' save and load, field table with the Rechenweg fields.
''' </summary>
Public Class GebaeudeTests

    Public Sub New()
        Programm.Starten()
    End Sub

    ''' <summary>Opens the form as OpenGebäude does.</summary>
    Private Shared Function NeuesFormular() As frmGewerbeGebäude
        Tarifrechner.My.Forms.mdiApplication.Show()
        Dim frm As New frmGewerbeGebäude
        frm.MdiParent = Tarifrechner.My.Forms.mdiApplication
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Model 1, one location and its first building, the sum entered in the building panel.</summary>
    Private Shared Function NeueBerechnung(sHauptnutzung As String, yVSU As Decimal) As frmGewerbeGebäude
        Dim frm = NeuesFormular()
        frm.cmdModell1.PerformClick()
        With frm.objVersicherungsort1
            .objRisikoOrt.txtRisikoPLZ.Text = "20095"
            .objRisikoOrt.txtRisikoOrt.Text = "Hamburg"
            .objRisikoOrt.txtRisikoStrasse.Text = "Hauptstraße"
            .objRisikoOrt.txtRisikoNr.Text = "1"
            .objRisikoOrt.BestimmeZonen()
            .objGebaeude1.cmbGebaeudeTyp.EditValue = "Gebäude"
            .objGebaeude1.txtGebaeudeBaujahr.Text = "2000"
            .objGebaeude1.cmbHauptwagnis.EditValue = sHauptnutzung
        End With
        Dim oPanel = Gebäudepanel(frm, 0)
        ' Leaving the field as the user does (Validated) reloads the rates for the sum and calculates.
        oPanel.curCalc_GG_VSU1.DecimalValue = yVSU
        oPanel.ValidateChildren()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Gebäudepanel(frm As frmGewerbeGebäude, i As Integer) As panelGebäudeVersicherung
        Return CType(CType(frm.m_arrTarifierung(i).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0), DevExpress.XtraLayout.LayoutControlItem).Control
    End Function

    <Fact>
    Public Sub NeueBerechnung_BaeckereiBeitragAusSumme()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim p = Gebäudepanel(frm, 0)
            Assert.True(frm.pg01Kalkulation.PageEnabled)
            Assert.Equal("10710", p.BANR)
            Assert.Equal(1, frm.objVersicherungsort1.ZoneLW)
            ' Fire rate of BANR 10710 for 1.000.000 (Tarifwerk Gebäude FE), loaded when the sum is left.
            Assert.Equal(0.9D, p.bsCalc_GBS_F.DecimalValue)
            Assert.True(p.curBB_FE.DecimalValue > 0 And p.curBB_LW.DecimalValue > 0 And p.curBB_ST.DecimalValue > 0)
            Assert.Equal(p.curBB_FE.DecimalValue, frm.curBruttoFE.DecimalValue)
            Assert.Equal(p.curBB_FE.DecimalValue + p.curBB_LW.DecimalValue + p.curBB_ST.DecimalValue, frm.curBruttoSum.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SpeichernUndLaden_GibtDieselbeBerechnung()
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "GebaeudeTests")
        Directory.CreateDirectory(sOrdner)
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Dim ySumme = frm.curBruttoSum.DecimalValue
        frm.Vorgang = "4711"
        GetType(frmGewerbeGebäude).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Baeckerei.xml", sOrdner, False})
        frm.Close()
        Dim sDatei = Path.Combine(sOrdner, "Baeckerei.xml")
        Dim frm2 = NeuesFormular()
        Try
            Assert.True(frm2.LoadAntrag(sDatei))
            Assert.True(frm2.Modell1)
            Assert.Equal("20095", frm2.objVersicherungsort1.objRisikoOrt.txtRisikoPLZ.Text)
            Assert.Equal("Bäckerei", frm2.objVersicherungsort1.objGebaeude1.cmbHauptwagnis.Text)
            Assert.Equal(1000000D, Gebäudepanel(frm2, 0).curCalc_GG_VSU1.DecimalValue)
            Assert.Equal(ySumme, frm2.curBruttoSum.DecimalValue)
            ' The loaded case keeps its number, so saving it again does not start a new case.
            Assert.Equal("4711", frm2.Vorgang)
        Finally
            frm2.Close()
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub Dokument_FeldtabelleMitOrtGebaeudeUndRechenweg()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim dt As DataTable = clsRTFAusgabeGebaeude.FormData(frm)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Hauptstraße 1, 20095 Hamburg", dt.Rows(0)("Versicherungsort_o1"))
            Assert.Equal("Bäckerei", dt.Rows(0)("Gebäude_g01"))
            Assert.Equal(Gebäudepanel(frm, 0).bsCalc_GBS_F.Text & " ‰", dt.Rows(0)("GG_FE_GBS_g01"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Dokument_AnspracheFirma()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            frm.objInteressent.cmbAnrede.EditValue = "Firma"
            Dim dt As DataTable = clsRTFAusgabeGebaeude.FormData(frm)
            Assert.Equal("Sehr geehrte Damen und Herren,", dt.Rows(0)("Ansprache_Kunde"))
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With a deductible on LW and ST their Zwischensumme 2 falls below Zwischensumme 1; the
    ''' Rechenweg's total of Zwischensumme 2 is the sum of the three per-peril rows.
    ''' </summary>
    <Fact>
    Public Sub Dokument_RechenwegSummeZwischensumme2MitSelbstbehalt()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim p = Gebäudepanel(frm, 0)
            p.cmbCalcSB_LW.EditValue = "500 €"
            p.cmbCalcSB_ST.EditValue = "500 €"
            Application.DoEvents()
            Dim r As DataRow = clsRTFAusgabeGebaeude.FormData(frm).Rows(0)
            Dim Promille = Function(sFeld As String) Decimal.Parse(CStr(r(sFeld)).Replace("‰", "").Trim(), Globalization.CultureInfo.GetCultureInfo("de-DE"))
            Assert.True(Promille("GG_LW_ZS2_g01") < Promille("GG_LW_ZS1_g01"))
            Assert.Equal(Math.Round(Promille("GG_FE_ZS2_g01") + Promille("GG_LW_ZS2_g01") + Promille("GG_ST_ZS2_g01"), 3), Promille("GG_SU_ZS2_g01"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Hauptnutzung_MitAnfragepflichtMeldetSieMitTariflichemSelbstbehalt()
        Dim frm = NeuesFormular()
        Try
            frm.cmdModell1.PerformClick()
            Dim sMeldung As String = ""
            MeldungBeantworten(Sub(dlg) sMeldung = dlg.lblMessage.Text)
            frm.objVersicherungsort1.objGebaeude1.cmbHauptwagnis.EditValue = "Scheune"
            Assert.Contains("Anfragepflicht", sMeldung)
            Assert.Contains("Selbstbehalt gemäß Tarif: 500 EUR", sMeldung)
            Assert.True(frm.objVersicherungsort1.objGebaeude1.Anfrage_LW)
            Assert.Equal("01110", Gebäudepanel(frm, 0).BANR)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Gebaeude_HinzufuegenRichtetSlotEinUndEntfernenRaeumtIhn()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            With frm.objVersicherungsort1
                .cmdAddGebäude.PerformClick()
                Assert.Equal(2, .AnzGebaeude)
                Assert.IsType(Of panelGebäudeVersicherung)(Gebäudepanel(frm, 1))
                Assert.True(frm.m_arrTarifierung(1).RisikoGG)
                ' The second building follows the first one's perils and cannot change them.
                Assert.False(Gebäudepanel(frm, 1).chkCalc_F.Enabled)
                Assert.False(.RisikoValid)
                .marrGebaeude(1).cmdLöschen.PerformClick()
                Assert.Equal(1, .AnzGebaeude)
                Assert.Null(Gebäudepanel(frm, 1))
                Assert.False(frm.m_arrTarifierung(1).RisikoGG)
                Assert.True(.RisikoValid)
            End With
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Laden_AntragEinesAnderenProduktsWirdAbgelehnt()
        Dim sDatei = Path.Combine(Path.GetTempPath(), "GebaeudeTestsHaft.xml")
        File.WriteAllText(sDatei, "<RENTADOR><Produkt>Haftpflichtversicherung</Produkt><Version><Anwendung>0.0.0</Anwendung><Tarif /></Version><Vorgang /></RENTADOR>")
        Dim frm = NeuesFormular()
        Try
            Dim sMeldung As String = ""
            MeldungBeantworten(Sub(dlg) sMeldung = dlg.lblMessage.Text)
            Assert.False(frm.LoadAntrag(sDatei))
            Assert.Contains("keinen Antrag", sMeldung)
            Assert.False(frm.Modell1)
            ' The refused file leaves the form calculating as before.
            Assert.False(frm.IsLoading)
        Finally
            frm.Close()
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub Mietverlust_BeschriftungenLesbar()
        ' Captions of one line's height (AutoSizeMode None) are drawn and hold their whole text.
        Using p As New panelGebäudeMietverlust
            For Each lbl In {p.lblCalc_GG_VSU1, p.lblCalc_GG_VSU}
                Assert.True(lbl.PreferredWidth <= lbl.Width, lbl.Text)
                Using bmp As New Drawing.Bitmap(lbl.Width, lbl.Height)
                    lbl.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, lbl.Width, lbl.Height))
                    Assert.True(Enumerable.Range(0, bmp.Width).Any(Function(x) bmp.GetPixel(x, bmp.Height \ 2).GetBrightness() < 0.5), lbl.Text)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Rechenweg_ZuklappenAmEndeZeigtDenAnfang()
        ' Collapsing all buildings while scrolled to the end sets the scroll range to what is left.
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            frm.objTabKalkulation.SelectedTabPage = frm.page06Rechenweg
            Application.DoEvents()
            frm.objLCRechenweg.AutoScrollPosition = New Drawing.Point(0, 5000)
            Assert.True(frm.objLCRechenweg.AutoScrollPosition.Y < 0)
            frm.cmdRWZu.PerformClick()
            Application.DoEvents()
            Assert.Equal(0, frm.objLCRechenweg.AutoScrollPosition.Y)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Versicherungsort_ErstenEntfernenRuecktDenZweitenNach()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            frm.cmdAddRisikoort.PerformClick()
            Assert.Equal(2, frm.AnzRisikoorte)
            Dim oOrt2 = frm.marrRisikoorte(1).Risiko
            Dim oPanel2 = Gebäudepanel(frm, 5)
            Assert.Equal(2, oOrt2.LfdNrRisikoort)
            MeldungBeantworten(Sub(dlg) Return)
            frm.objVersicherungsort1.cmdDelete.PerformClick()
            Assert.Equal(1, frm.AnzRisikoorte)
            Assert.Same(oOrt2, frm.marrRisikoorte(0).Risiko)
            Assert.Equal(1, oOrt2.LfdNrRisikoort)
            Assert.Same(oPanel2, Gebäudepanel(frm, 0))
            Assert.Null(Gebäudepanel(frm, 5))
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>The second location's flat-rate declaration moves up with it, as its building panel does.</summary>
    <Fact>
    Public Sub Versicherungsort_ErstenEntfernenRuecktDiePauschaldeklarationNach()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            frm.cmdAddRisikoort.PerformClick()
            Dim oPD2 As panelGebäudePauschaldeklaration = CType(frm.m_arrVersicherungsorte(1).Pauschaldeklaration(0), DevExpress.XtraLayout.LayoutControlItem).Control
            MeldungBeantworten(Sub(dlg) Return)
            frm.objVersicherungsort1.cmdDelete.PerformClick()
            Assert.Same(oPD2, CType(frm.m_arrVersicherungsorte(0).Pauschaldeklaration(0), DevExpress.XtraLayout.LayoutControlItem).Control)
            Assert.Equal(1S, oPD2.VersicherungsortNummer)
            Assert.Null(CType(frm.m_arrVersicherungsorte(1).Pauschaldeklaration(0), DevExpress.XtraLayout.LayoutControlItem).Control)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A new location, incomplete at first, locks the building pages; building 1 keeps its perils
    ''' (building and Mietverlust) and its premium, also when an empty third one is added and removed.
    ''' </summary>
    <Fact>
    Public Sub Versicherungsort_HinzufuegenBehaeltGefahrenUndBeitrag()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim ySumme = frm.curBruttoSum.DecimalValue
            frm.cmdAddRisikoort.PerformClick()
            frm.cmdAddRisikoort.PerformClick()
            MeldungBeantworten(Sub(dlg) Return)
            frm.marrRisikoorte(2).Risiko.cmdDelete.PerformClick()
            Assert.Equal(2, frm.AnzRisikoorte)
            Dim p = Gebäudepanel(frm, 0)
            Dim mv As panelGebäudeMietverlust = CType(frm.m_arrTarifierung(0).Mietverlust(0), DevExpress.XtraLayout.LayoutControlItem).Control
            Assert.True(p.chkCalc_F.Checked And p.chkCalc_LW.Checked And p.chkCalc_ST.Checked)
            Assert.True(mv.chkCalc_F.Checked And mv.chkCalc_LW.Checked And mv.chkCalc_ST.Checked)
            Assert.Equal(ySumme, frm.curBruttoSum.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The differing business type of the general questions (01.6) is written by the save and read
    ''' back by the load.
    ''' </summary>
    <Fact>
    Public Sub SpeichernUndLaden_AbweichendeBetriebsartBleibt()
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "GebaeudeTests")
        Directory.CreateDirectory(sOrdner)
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        frm.objAllgemeineFragen.txtAbwBetriebsart.Text = "Konditorei"
        GetType(frmGewerbeGebäude).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"Abweichend.xml", sOrdner, False})
        frm.Close()
        Dim sDatei = Path.Combine(sOrdner, "Abweichend.xml")
        Dim frm2 = NeuesFormular()
        Try
            Assert.True(frm2.LoadAntrag(sDatei))
            Assert.Equal("Konditorei", frm2.objAllgemeineFragen.txtAbwBetriebsart.Text)
        Finally
            frm2.Close()
            File.Delete(sDatei)
        End Try
    End Sub

    ''' <summary>
    ''' Each building's Mietverlust panel keeps its own business type: a second building "Scheune"
    ''' (01110) leaves the fire rate of the first building's rent loss (Bäckerei, 10710) as it was.
    ''' </summary>
    <Fact>
    Public Sub Mietverlust_ZweitesGebaeudeLaesstDenSatzDesErsten()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            frm.objVersicherungsort1.objRisikoOrt.chkSparteMV.Checked = True
            Dim mv As panelGebäudeMietverlust = CType(frm.m_arrTarifierung(0).Mietverlust(0), DevExpress.XtraLayout.LayoutControlItem).Control
            mv.curJahresmietwert.DecimalValue = 50000D
            mv.cmbHaftzeit.SelectedIndex = 0
            Dim yBS = mv.BS_FE
            Assert.True(yBS > 0)
            With frm.objVersicherungsort1
                .cmdAddGebäude.PerformClick()
                .marrGebaeude(1).cmbGebaeudeTyp.EditValue = "Gebäude"
                .marrGebaeude(1).txtGebaeudeBaujahr.Text = "2000"
                MeldungBeantworten(Sub(dlg) Return)
                .marrGebaeude(1).cmbHauptwagnis.EditValue = "Scheune"
            End With
            Application.DoEvents()
            ' Choosing another liability period recalculates the first building's rent loss.
            mv.cmbHaftzeit.SelectedIndex = 1
            Assert.Equal(yBS, mv.BS_FE)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Terror: above 10 Mio. fire sum terror is excluded (box free, unchecked); back at 10 Mio. or
    ''' below, the box is checked and locked again and terror is in the base rate: no terror amount.
    ''' </summary>
    <Fact>
    Public Sub Terror_ZurueckUnterZehnMioOhneTerrorbeitrag()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim ySumme = frm.curBruttoSum.DecimalValue
            Dim oPanel = Gebäudepanel(frm, 0)
            Using New Meldungen
                oPanel.curCalc_GG_VSU1.DecimalValue = 15000000D
                oPanel.ValidateChildren()
                Application.DoEvents()
                Assert.True(frm.chkTerror.Enabled)
                Assert.False(frm.chkTerror.Checked)
                oPanel.curCalc_GG_VSU1.DecimalValue = 1000000D
                oPanel.ValidateChildren()
                Application.DoEvents()
            End Using
            Assert.True(frm.chkTerror.Checked And Not frm.chkTerror.Enabled)
            Assert.Equal(0D, frm.bsTerror.DecimalValue)
            Assert.Equal(ySumme, frm.curBruttoSum.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A building whose Rechenweg showed a terror amount loses its building cover: its fire lines,
    ''' the terror line with them, are emptied.
    ''' </summary>
    <Fact>
    Public Sub Rechenweg_OhneGebaeudeversicherungKeinTerrorbetrag()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim oPanel = Gebäudepanel(frm, 0)
            Dim oRW As panelGebäudeRechenweg = CType(frm.m_arrTarifierung(0).Rechenweg(0), DevExpress.XtraLayout.LayoutControlItem).Control
            Using New Meldungen
                oPanel.curCalc_GG_VSU1.DecimalValue = 15000000D
                oPanel.ValidateChildren()
                Application.DoEvents()
                frm.chkTerror.Checked = True
                Assert.True(oRW.curCalc_JNBeitrag_Terror.DecimalValue > 0)
                frm.objVersicherungsort1.objRisikoOrt.chkSparteGG.Checked = False
                Application.DoEvents()
            End Using
            Assert.False(frm.m_arrTarifierung(0).RisikoGG)
            Assert.Equal(0D, oRW.curCalc_JNBeitrag_FE.DecimalValue)
            Assert.Equal(0D, oRW.curCalc_JNBeitrag_Terror.DecimalValue)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A file of a version before 3.11.5 holds the construction type as BesGefahren5 of each slot's
    ''' building cover (Risiko Index 1 to 20): the second location's building takes its own.
    ''' </summary>
    <Fact>
    Public Sub Laden_AlteVersionBauweiseAusEigenemRisiko()
        Dim sOrdner = Path.Combine(Path.GetTempPath(), "GebaeudeTests")
        Directory.CreateDirectory(sOrdner)
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        frm.cmdAddRisikoort.PerformClick()
        With frm.marrRisikoorte(1).Risiko
            .objRisikoOrt.txtRisikoPLZ.Text = "80331"
            .objRisikoOrt.txtRisikoOrt.Text = "München"
            .objRisikoOrt.txtRisikoStrasse.Text = "Marienplatz"
            .objRisikoOrt.txtRisikoNr.Text = "1"
            .objRisikoOrt.BestimmeZonen()
            .objGebaeude1.cmbGebaeudeTyp.EditValue = "Gebäude"
            .objGebaeude1.txtGebaeudeBaujahr.Text = "2000"
            .objGebaeude1.cmbHauptwagnis.EditValue = "Bäckerei"
        End With
        Application.DoEvents()
        GetType(frmGewerbeGebäude).GetMethod("SaveAntrag", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {"BaeckereiAlt.xml", sOrdner, False})
        frm.Close()
        Dim sDatei = Path.Combine(sOrdner, "BaeckereiAlt.xml")
        Dim oXml As New Xml.XmlDocument
        oXml.Load(sDatei)
        oXml.SelectSingleNode("/RENTADOR/Version/Anwendung").InnerText = "3.11.4.0"
        ' Slot 1 (location 1, building 1) with a special construction, slot 6 (location 2, building 1) without.
        For Each iRisiko In {1, 6}
            Dim oGG = oXml.SelectSingleNode(String.Format("/RENTADOR/Antrag/Tarifierungsmerkmale/Risiko[@Index='{0}']/Gebaeudeversicherung", iRisiko))
            If oGG.SelectSingleNode("BesGefahren5") Is Nothing Then oGG.AppendChild(oXml.CreateElement("BesGefahren5"))
            oGG.SelectSingleNode("BesGefahren5").InnerText = (iRisiko = 6).ToString()
        Next
        oXml.Save(sDatei)
        Dim frm2 = NeuesFormular()
        Try
            Using New Meldungen
                Assert.True(frm2.LoadAntrag(sDatei))
            End Using
            Assert.Equal(2, frm2.AnzRisikoorte)
            Assert.Equal("Bitte wählen Sie...", frm2.marrRisikoorte(0).Risiko.objGebaeude1.cmbBauweise.Text)
            Assert.Equal("keine besondere Bauweise", frm2.marrRisikoorte(1).Risiko.objGebaeude1.cmbBauweise.Text)
        Finally
            frm2.Close()
            File.Delete(sDatei)
        End Try
    End Sub

#Region "Vorlagen: Abschnitte, die der Druck entfernt"

    ''' <summary>
    ''' The offer prints the Elementar answers (txt07_1 flood area, txt07_2 natural hazards) only
    ''' when Elementar is chosen: without it the code removes "Fragen_ELEM", which holds them.
    ''' </summary>
    <Fact>
    Public Sub Angebot_ElementarAngabenNurMitElementar()
        Dim frm = NeueBerechnung("Bäckerei", 1000000D)
        Try
            Dim Angebot = Function() As String
                              Dim sPdf As String = Path.GetTempFileName()
                              clsRepotFields.PrintRTFGebäude(frm, "Vorlage_Angebot_Gebäudeversicherung.rtf", "Vorschlag", 2, sPdf)
                              Dim sText As String = File.ReadAllText(sPdf, Text.Encoding.GetEncoding(28591))
                              File.Delete(sPdf)
                              Return sText
                          End Function
            Dim sOhne = Angebot()
            Assert.DoesNotContain("berschwemmungsgebiet", sOhne)
            Assert.DoesNotContain("Elementarsch", sOhne)

            Dim oPD As panelGebäudePauschaldeklaration = CType(frm.m_arrVersicherungsorte(0).Pauschaldeklaration(0), DevExpress.XtraLayout.LayoutControlItem).Control
            oPD.chkCalc_Opt3_Elementar.Checked = True
            Application.DoEvents()
            Dim sMit = Angebot()
            Assert.Contains("berschwemmungsgebiet", sMit)
            Assert.Contains("Elementarsch", sMit)
        Finally
            frm.Close()
        End Try
    End Sub

#End Region

End Class
