Imports System.Xml
Imports Tarifrechner

''' <summary>
''' Gewerbe/Inhalt, job 2: the Sparte panels and their calculation classes price a business type
''' and sums from the tariff files in Tarifrechner/src/Tarife; the questionnaires save and load.
''' Test values: BANR 10710 "Bäckerei" (FE 1,9 x (VSU/1 Mio)^-0,12; ED zone 1 1,1 x ^-0,2;
''' LW 0,55 x ^-0,1; ST 0,3 x ^-0,05).
''' </summary>
Public Class GewerbeSparteTests

    ''' <summary>
    ''' Runs before every test, because xUnit makes a new instance for each one. The tariff classes
    ''' and panels below are used only after this call.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    <Fact>
    Public Sub Panel_FeuerBeitragAusBetriebsartUndSumme()
        Using oPanel As New panelSparteGewerbe
            ' The panel needs a business type, the Sparte switched on, fire checked and a sum
            ' before Calc_FE has anything to price.
            oPanel.BANR = "10710"
            oPanel.SparteAusgewaehlt = True
            oPanel.chkCalc_F.Checked = True
            oPanel.curCalc_GG_VSU1.DecimalValue = 100000
            oPanel.Calc_FE()
            ' 1,9 x 0,1^-0,12 = 2,50469 per mille of 100.000
            Assert.Equal(2.50469D, oPanel.TarifierungFE.BS)
            ' The net premium is per mille of the sum: 100.000 × 2,50469 / 1.000 = 250,469. This
            ' is rounded to 250,47.
            Assert.Equal(250.47D, oPanel.TarifierungFE.NettoPraemie)
        End Using
    End Sub

    <Fact>
    Public Sub Feuer_StichtagsversicherungZaehltVorraeteZurHaelfte()
        ' With Stichtagsversicherung the stock counts half: 600.000 + 800.000 / 2 = 1.000.000. At
        ' 1 Mio the factor (1)^-0,12 is 1. That leaves 1,9 per mille, or 1.900.
        Dim oFE As New clsGewerbeFE With {.ProduktAktiv = True, .BANR = "10710", .VSU_Betriebseinrichtung = 600000, .VSU_Vorraete = 800000, .Stichtagsversicherung = True}
        Assert.Equal(1000000D, oFE.VSU)
        Assert.Equal(1900D, oFE.NettoPraemie)
    End Sub

    <Fact>
    Public Sub Einbruch_BeitragssatzNachZoneDesRisikoorts()
        Dim oED As New clsGewerbeED With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000}
        ' Zone 2 is expected to cost 1,5 times zone 1. Zone 1 at 1 Mio is 1,1 per mille = 1.100,
        ' so zone 2 is 1.650.
        oED.Risikozone = "2"
        Assert.Equal(1650D, oED.NettoPraemie)
        oED.Risikozone = "1"
        Assert.Equal(1100D, oED.NettoPraemie)
    End Sub

    <Fact>
    Public Sub Leitungswasser_SpartenmindestbeitragBeiKleinerSumme()
        Dim oLW As New clsGewerbeLW With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000}
        ' At 1 Mio the curve factor is 1, so the rate is 0,55 per mille of 1.000.000 = 550.
        Assert.Equal(550D, oLW.NettoPraemie)
        oLW.VSU_InEinerPosition = 10000
        ' Unter der Untergrenze gilt der Satz der Untergrenze; der Beitrag fällt auf den Spartenmindestbeitrag.
        Assert.True(oLW.NettoPraemie >= oLW.Spartenmindestbeitrag)
    End Sub

    <Fact>
    Public Sub Sturm_BeitragAusTarifwerk()
        Dim oST As New clsGewerbeST With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000}
        ' 0,3 per mille of 1.000.000 with curve factor 1 gives 300.
        Assert.Equal(300D, oST.NettoPraemie)
    End Sub

    <Fact>
    Public Sub BU_HaftzeitnachlassUndStaffelmindestbeitrag()
        Dim oBU As New clsGewerbeBU With {.ProduktAktiv = True, .BUNachlassHaftzeit = 0.1D, .BUZuschlagsatz = 10, .StaffelMindestBeitragTarif = 100}
        ' Base rate 2 less the 10 % Haftzeit discount gives 2 × 0,9 = 1,8. The premium is 10.000 ×
        ' 1,8 / 1.000 = 18.
        oBU.SetBSTarif(2)
        oBU.VSU = 10000
        Assert.Equal(1.8D, oBU.BSTarif)
        Assert.Equal(18D, oBU.NettoPraemie)
        ' 5.000 x 1,8 = 9 liegt unter 10 % des Staffelmindestbeitrags.
        oBU.VSU = 5000
        Assert.Equal(10D, oBU.NettoPraemie)
    End Sub

    <Fact>
    Public Sub Glas_NutzflaecheNachStaffelDerBetriebsart()
        ' For "Bäckerei" the glass rate depends on the area band. 100 m² falls at 1,5, so Beitrag2
        ' = 100 × 1,5 = 150. The smaller area of 50 m² falls in a band with the higher rate 1,8.
        Dim oGL As New clsGewerbeGL With {.ProduktAktiv = True, .Betriebsart = "Bäckerei", .Glas2 = True, .VSU2 = 100}
        Assert.Equal(1.5D, oGL.BS2Tarif)
        Assert.Equal(150D, oGL.Beitrag2)
        oGL.VSU2 = 50
        Assert.Equal(1.8D, oGL.BS2Tarif)
    End Sub

    <Fact>
    Public Sub FragebogenElementar_FolgefragenUndSpeichernLaden()
        Using oFB As New panelFragebogenElem
            ' Answer index 1 locks the follow-up text field and index 0 unlocks it. While the
            ' unlocked follow-up is empty, the questionnaire does not count as filled in.
            oFB.optFB_FrageC1.SelectedIndex = 1
            Assert.False(oFB.txtFB_FrageC1_1.Enabled)
            oFB.optFB_FrageC1.SelectedIndex = 0
            Assert.True(oFB.txtFB_FrageC1_1.Enabled)
            Assert.False(oFB.Ausgefuellt)
            oFB.txtFB_FrageC1_1.EditValue = "Fluss"
            Dim oDoc As New XmlDocument
            ' GetSaveXML returns only a fragment, so the test wraps it in the element path the
            ' loader expects. The "Elementar/" prefix passed to LoadFromXML must match that
            ' wrapper element.
            oDoc.LoadXml("<RENTADOR><Antrag><Elementar>" & oFB.GetSaveXML() & "</Elementar></Antrag></RENTADOR>")
            Using oNeu As New panelFragebogenElem
                oNeu.LoadFromXML(oDoc, "Elementar/")
                Assert.Equal(0, oNeu.optFB_FrageC1.SelectedIndex)
                Assert.Equal("Fluss", oNeu.txtFB_FrageC1_1.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub FragebogenFeuer_WelcheLoeschanlagenNurBeiMehrere()
        Using oFB As New panelFragebogenFE
            oFB.optFB_Frage8.SelectedIndex = 3   ' "mehrere"
            Assert.True(oFB.txtFB_Frage8_1.Enabled)
            oFB.optFB_Frage8.SelectedIndex = 0   ' "keine"
            Assert.False(oFB.txtFB_Frage8_1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FragebogenGaststaetten_SpeichernLadenNachGruppen()
        Using oFB As New panelFragebogenGaststaetten
            oFB.txtFB_NameKonzession.EditValue = "Zum Anker"
            ' Answer index 1 locks the field for the number of events.
            oFB.optFB_Veranstaltungen.SelectedIndex = 1
            Assert.False(oFB.txtFB_VeranstaltungenAnzahl.Enabled)
            Dim oDoc As New XmlDocument
            ' The saved groups sit directly under Antrag, e.g. Konzession/NameErlaubnis.
            ' LoadFromXML is therefore called without a prefix.
            oDoc.LoadXml("<RENTADOR><Antrag>" & oFB.GetSaveXML() & "</Antrag></RENTADOR>")
            Assert.Equal("Zum Anker", oDoc.SelectSingleNode("/RENTADOR/Antrag/Konzession/NameErlaubnis").InnerText)
            Using oNeu As New panelFragebogenGaststaetten
                oNeu.LoadFromXML(oDoc)
                Assert.Equal("Zum Anker", oNeu.txtFB_NameKonzession.Text)
                Assert.Equal(1, oNeu.optFB_Veranstaltungen.SelectedIndex)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Sparten_ErhoehungOhnePauschaldeklarationNichtImTarifbeitrag()
        ' Every Sparte gets a tariff increase of 100. The expected totals equal the plain base
        ' premiums from the tests above: 1.900, 1.100, 550 and 300. BU gives 10.000 × 2 per mille
        ' = 20, because it has no Haftzeit discount here.
        Dim oFE As New clsGewerbeFE With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000, .ErhoehungEntschaedigungsgrenzenTarif = 100}
        Dim oED As New clsGewerbeED With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000, .ErhoehungEntschaedigungsgrenzenTarif = 100}
        oED.Risikozone = "1"
        Dim oLW As New clsGewerbeLW With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000, .ErhoehungEntschaedigungsgrenzenTarif = 100}
        Dim oST As New clsGewerbeST With {.ProduktAktiv = True, .BANR = "10710", .VSU_InEinerPosition = 1000000, .ErhoehungEntschaedigungsgrenzenTarif = 100}
        Dim oBU As New clsGewerbeBU With {.ProduktAktiv = True, .BUZuschlagsatz = 10, .ErhoehungEntschaedigungsgrenzenTarif = 100}
        oBU.SetBSTarif(2)
        oBU.VSU = 10000
        ' Ohne Pauschaldeklaration zählt die Erhöhung weder im Beitrag noch im Tarifbeitrag.
        Assert.Equal(1900D, oFE.GesamtbeitragTarif)
        Assert.Equal(1100D, oED.GesamtbeitragTarif)
        Assert.Equal(550D, oLW.GesamtbeitragTarif)
        Assert.Equal(300D, oST.GesamtbeitragTarif)
        Assert.Equal(20D, oBU.GesamtbeitragTarif)
        ' Without a discount, the actual and tariff totals must match for each Sparte, and the
        ' discount amount stays 0.
        For Each oSparte As clsVersicherung In {oFE, oED, oLW, oST, oBU}
            Assert.Equal(oSparte.Gesamtbeitrag, oSparte.GesamtbeitragTarif)
            Assert.Equal(0D, oSparte.TarifnachlassBetrag)
        Next
        ' Once the Pauschaldeklaration counts, the fire tariff total rises by exactly the 100:
        ' 1.900 + 100 = 2.000.
        oFE.PauschaldeklarationBeruecksichtigen = True
        Assert.Equal(2000D, oFE.GesamtbeitragTarif)
    End Sub

    <Fact>
    Public Sub Einbruch_TarifbeitragEinzelpositionenOhneTariffaktor()
        ' 100.000 Betriebseinrichtung zu 18 Promille, 10 % Sondernachlass
        Dim oED As New clsGewerbeED With {.ProduktAktiv = True, .BANR = "10710", .VSU_Betriebseinrichtung = 100000, .Tarifnachlass = 0.1D}
        oED.Risikozone = "1"
        ' The tariff base is 100.000 × 18 per mille = 1.800. The 10 % discount takes off 180,
        ' leaving 1.620. The tariff-factor-free base and the discount amount are reported
        ' separately.
        Assert.Equal(1800D, oED.GrundbeitragTarif)
        Assert.Equal(1620D, oED.Grundbeitrag)
        Assert.Equal(180D, oED.TarifnachlassBetrag)
        ' Der Satz einer Position im Dokument trägt den Tariffaktor.
        Assert.Equal(16.2D, oED.GetBS(18, False))
    End Sub

    <Fact>
    Public Sub Dauernachlass_OhneBeitragKeinNegativerJahresbeitrag()
        ' A zero sum with a minimum premium of 100 and Dauernachlass switched on is expected to
        ' give a discount of 0 and an annual premium of 0, never a negative amount.
        Dim oTR As New clsGewerbeTR With {.ProduktAktiv = True, .VSU = 0, .Spartenmindestbeitrag = 100, .Dauernachlass = True}
        Assert.Equal(0D, oTR.DauernachlassBetrag)
        Assert.Equal(0D, oTR.NettojahresBeitrag)
    End Sub

    <Fact>
    Public Sub FragebogenED_AnzahlGesamtJeGruppeSpeichernLaden()
        Using oFB As New panelFragebogenED
            ' Each of the seven groups gets a different count. A group saved or loaded into the
            ' wrong field would therefore fail its own assertion.
            oFB.txtED1AnzahlGesamt.EditValue = "1"
            oFB.txtED2AnzahlGesamt.EditValue = "2"
            oFB.txtED3AnzahlGesamt.EditValue = "3"
            oFB.txtED4AnzahlGesamt.EditValue = "4"
            oFB.txtED5AnzahlGesamt.EditValue = "5"
            oFB.txtED6AnzahlGesamt.EditValue = "6"
            oFB.txtED7AnzahlGesamt.EditValue = "7"
            Dim oDoc As New XmlDocument
            oDoc.LoadXml("<RENTADOR><Antrag><Einbruchdiebstahl>" & oFB.GetSaveXML() & "</Einbruchdiebstahl></Antrag></RENTADOR>")
            Using oNeu As New panelFragebogenED
                oNeu.LoadFromXML(oDoc, "Einbruchdiebstahl/")
                Assert.Equal("1", oNeu.txtED1AnzahlGesamt.Text)
                Assert.Equal("2", oNeu.txtED2AnzahlGesamt.Text)
                Assert.Equal("3", oNeu.txtED3AnzahlGesamt.Text)
                Assert.Equal("4", oNeu.txtED4AnzahlGesamt.Text)
                Assert.Equal("5", oNeu.txtED5AnzahlGesamt.Text)
                Assert.Equal("6", oNeu.txtED6AnzahlGesamt.Text)
                Assert.Equal("7", oNeu.txtED7AnzahlGesamt.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Elektronik_SummenstaffelUndHoechstsumme()
        Dim oEL As New clsGewerbeEL With {.ProduktAktiv = True, .VSU = 100000}
        ' 100.000 at 3,5 per mille is 350.
        Assert.Equal(350D, oEL.NettoPraemie)
        ' 20.000 x 4,5 = 90 liegt unter dem Spartenmindestbeitrag von 100.
        oEL.VSU = 20000
        Assert.Equal(100D, oEL.NettoPraemie)
        ' 600.000 lies above the table's highest sum, so reading BSTarif must throw. ThrowsAny
        ' accepts any exception type.
        oEL.VSU = 600000
        Assert.ThrowsAny(Of Exception)(Function() oEL.BSTarif)
    End Sub

    <Fact>
    Public Sub Transport_SatzNachDeckungsumfang()
        Dim oTR As New clsGewerbeTR With {.ProduktAktiv = True, .VSU = 200000}
        oTR.Deckungsumfang = clsGewerbeTR.DeckungsumfangTransport.KomfortdeckungDomizil
        ' The Komfortdeckung Domizil cover is expected to price 200.000 at 2 per mille = 400.
        Assert.Equal(400D, oTR.NettoPraemie)
    End Sub

    <Fact>
    Public Sub Haftpflicht_LohnsummeMitMindestbeitragDerBetriebsart()
        Dim oHP As New clsGewerbeBHV With {.ProduktAktiv = True, .Betriebsart = "Bäckerei", .Deckungssumme = 0, .RisikoGrundlage = "Lohnsumme", .WagnisNummer = "10710", .VSU1 = 100000}
        ' On a wage sum basis, 100.000 gives 240. 20.000 would give only 48 at the same rate, so
        ' the business type's minimum of 150 applies.
        Assert.Equal(240D, oHP.Beitrag1)
        oHP.VSU1 = 20000
        Assert.Equal(150D, oHP.Beitrag1)
    End Sub

    <Fact>
    Public Sub Panel_BetriebInDerUmgebungHinzufuegenSetztDenZuschlag()
        Using oPanel As New panelSparteGewerbe
            oPanel.BANR = "10710"
            oPanel.SparteAusgewaehlt = True
            oPanel.chkCalc_F.Checked = True
            oPanel.curCalc_GG_VSU1.DecimalValue = 100000
            oPanel.optBetriebUmgebung.SelectedIndex = 0
            oPanel.objListeBetriebsartUmgebung.cmbBetriebsart.Text = "Einzelhandel Bekleidung"
            oPanel.Calc_FE()
            Dim decVorher As Decimal = oPanel.TarifierungFE.NettoPraemie
            ' The test relies on AddBetriebsartNachbarschaft blocking while it shows the dialog.
            ' The WinForms timer ticks through the dialog's message loop, fills the first visible
            ' dialog and clicks OK. Stopping the timer first keeps later ticks from acting again.
            Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler oTimer.Tick, Sub()
                                        Dim dlg = System.Windows.Forms.Application.OpenForms.OfType(Of dlgFeuergefahrBetrieb)().FirstOrDefault(Function(f) f.Visible)
                                        If dlg Is Nothing Then Return
                                        oTimer.Stop()
                                        dlg.cmbBetriebsart.EditValue = "Bäckerei"   ' AF0: 90 %
                                        dlg.optTrennwand.SelectedIndex = 1
                                        dlg.cmdOK.PerformClick()
                                    End Sub
            oTimer.Start()
            oPanel.AddBetriebsartNachbarschaft()
            oTimer.Dispose()
            ' The chosen neighbouring business carries a 90 % fire surcharge. That surcharge lands
            ' in the panel's surcharge field and raises the premium computed before.
            Assert.Equal(90D, oPanel.perCalc_Zuschlag5_F.DecimalValue)
            Assert.True(oPanel.TarifierungFE.NettoPraemie > decVorher)
        End Using
    End Sub

    <Fact>
    Public Sub Panel_LadenAltesFormatRabatt4UndEinschluss344()
        Dim oDoc As New XmlDocument
        ' The XML uses the older layout of nested page and group elements, which LoadFromXML_v131
        ' reads. It mixes True and False values so that each checkbox is shown to be read from its
        ' own element.
        oDoc.LoadXml("<RENTADOR><Antrag><pgKalkulation><grpCalc_Sparten><chkCalc_GG>True</chkCalc_GG></grpCalc_Sparten><pgKalkGG>" &
                     "<grpCalcGrundbeitragssatz><chkCalc_ED>True</chkCalc_ED><chkCalc_LW>True</chkCalc_LW></grpCalcGrundbeitragssatz>" &
                     "<grpCalcRabatte_Sicherungsmassnahmen><chkCalc_Rabatt4_ED>True</chkCalc_Rabatt4_ED><chkCalc_Rabatt5_ED>False</chkCalc_Rabatt5_ED></grpCalcRabatte_Sicherungsmassnahmen>" &
                     "<grpCalcBesondereEinschlüsse><chkCalc343_LW>False</chkCalc343_LW><chkCalc344_LW>True</chkCalc344_LW></grpCalcBesondereEinschlüsse>" &
                     "</pgKalkGG></pgKalkulation></Antrag></RENTADOR>")
        Using oPanel As New panelSparteGewerbe
            oPanel.BANR = "10710"
            oPanel.LoadFromXML_v131(oDoc)
            Assert.True(oPanel.chkCalc_Rabatt4_ED.Checked)
            Assert.False(oPanel.chkCalc_Rabatt5_ED.Checked)
            Assert.False(oPanel.chkCalc343_LW.Checked)
            Assert.True(oPanel.chkCalc344_LW.Checked)
        End Using
    End Sub

    ''' <summary>A fire absolute rate, once the field is left, locks fire SN and RiZ (as burglary's does for burglary).</summary>
    <Fact>
    Public Sub Feuer_AbsoluterBeitragssatzSperrtSNUndRiZ()
        Using oPanel As New panelSparteGewerbe
            oPanel.BANR = "10710"
            oPanel.SparteAusgewaehlt = True
            oPanel.chkCalc_F.Checked = True
            Assert.True(oPanel.perCalc_SN_F.Enabled)
            ' DoValidate acts as leaving the field. The lock on SN and RiZ happens there, not when
            ' the value is set.
            oPanel.bsCalc_ABS_F.DecimalValue = 3
            oPanel.bsCalc_ABS_F.DoValidate()
            Assert.False(oPanel.perCalc_SN_F.Enabled)
            Assert.False(oPanel.perCalc_RiZ_F.Enabled)
        End Using
    End Sub

End Class
