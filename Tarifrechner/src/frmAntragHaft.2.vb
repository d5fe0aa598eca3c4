' Reacts to a change of the main risk in the liability application form and recomputes its
' premiums. A new selection goes through cmbHauptwagnis_EditValueChanged. On a first selection, or
' on a change the user confirms, it resets the cover concept, runs InitWagnis to set up the panels
' from oHaft's risk data, and then runs CalcHaft. CalcHaft reads the panel inputs into oHaft and
' passes rates and discounts to the cover-concept panel. It then collects the add-on premiums,
' applies a combined minimum of 40 across oHaft, oUHV and oPHV, and writes the three gross
' premiums. CalcHaftSum adds those three up. The flags bWagnisChanging and m_bIsCalicing block
' re-entry while code is setting controls.
Imports Tarifrechner.mdlRentadorFunction
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.XtraRichEdit.Commands
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports RentadorTarifrechnerData.DataModelTarifrechner
Imports System.Math


Partial Public Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Events"

    ''' <summary>
    ''' Entry point for a main-risk change, whether typed, picked, set by cmdSearch_Click or
    ''' restored by hndlWagnisChanged.
    ''' </summary>
    Private Sub cmbHauptwagnis_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged
        Dim bInit As Boolean
        ' Blocks recursion: hndlWagnisChanged can set cmbHauptwagnis.Text back to the old risk,
        ' which raises this event again while the flag is still set.
        If bWagnisChanging Then Exit Sub

        Debug.Print(CStr(cmbHauptwagnis.OldEditValue))
        ' No previous value means this is the first selection after start or a full reset, so no
        ' confirmation or input reset is needed.
        bInit = IsNothing(cmbHauptwagnis.OldEditValue)

        bWagnisChanging = True

        ' Tested against NullText as well, because the editor can show its placeholder text when
        ' nothing is chosen.
        objHaftVersicherungsumfang.Enabled = cmbHauptwagnis.Text <> "" And cmbHauptwagnis.Text <> cmbHauptwagnis.Properties.NullText
        cmdShowProduktbeschreibung.Enabled = cmbHauptwagnis.EditValue IsNot Nothing

        ' The first selection skips hndlWagnisChanged, so it never prompts and never calls
        ' ResetEingaben.
        If bInit Then
            objHaftDeckungskonzept.ResetDeckungskonzept()

            tabControlHaft.SelectedTabPageIndex = 0
            objTabKalkulation.SelectedTabPageIndex = 0
            InitWagnis()
            CalcHaft()

            ' The hint about further boat classes appears only for tariff I-7 with Ziffer 10 or
            ' 10.1 to 10.4, and never while a saved case is loading.
            If Not IsLoading And oHaft.Tarif = "I-7" And (oHaft.Ziffer = "10" Or oHaft.Ziffer = "10.1" Or oHaft.Ziffer = "10.2" Or oHaft.Ziffer = "10.3" Or oHaft.Ziffer = "10.4") Then
                RentadorMsgBox("Erfassen Sie Boote weiterer Leistungsklassen auf der Registerkarte 'Produkterweiterungen'.", MsgBoxStyle.Information, "Bootsverleih")
            End If
        Else
            ' A False result means the user declined; the old risk text has already been restored,
            ' and nothing is reset or recomputed.
            If hndlWagnisChanged() Then
                objHaftDeckungskonzept.ResetDeckungskonzept()
                InitWagnis()
                CalcHaft()
                If Not IsLoading And oHaft.Tarif = "I-7" And (oHaft.Ziffer = "10" Or oHaft.Ziffer = "10.1" Or oHaft.Ziffer = "10.2" Or oHaft.Ziffer = "10.3" Or oHaft.Ziffer = "10.4") Then
                    RentadorMsgBox("Erfassen Sie Boote weiterer Leistungsklassen auf der Registerkarte 'Produkterweiterungen'.", MsgBoxStyle.Information, "Bootsverleih")
                End If
            End If
        End If

        bWagnisChanging = False

    End Sub

    Private Sub objHaftVersicherungsumfang_NachlassChanged() Handles objHaftVersicherungsumfang.NachlassChanged

    End Sub

    ''' <summary>
    ''' Sets up every panel for the risk now in cmbHauptwagnis; it must run before CalcHaft, which
    ''' relies on the visibility and options set here.
    ''' </summary>
    Private Sub InitWagnis()
        With oHaft
            ' Assigned first, so every later read of oHaft in this block follows the switch to the
            ' new risk.
            .Betriebsart = cmbHauptwagnis.Text

            InitToolTipTextWagnis(.WagnisInfo)

            cmdShowProduktbeschreibung.Visible = (.Tarif <> "XIII")
            objAllgemeineFragen.SetDefault()
            objPanelProdukthaftpflicht.SetDefault()
            objUHVUSVVersicherungsumfang.SetDefault()
            objInteressent.SetDefaultValues()

            objPanelDeckungserweiterungen.SetDefault()
            ' The same payment-bonus flag goes to all three contracts, so their gross premiums use
            ' the same rule.
            .Zahlungsbonus = .HatZahlungsbonus
            oUHV.Zahlungsbonus = .HatZahlungsbonus
            oPHV.Zahlungsbonus = .HatZahlungsbonus
            objHaftVersicherungsumfang.DarfFilalien = .DarfFilialen
            objHaftVersicherungsumfang.InitDropDownVSU(IsGID, .Tarif)

            objHaftVersicherungsumfang.cmdUmrechnungsfaktor.Visible = .GDVUmrechnungMoeglich
            ' An empty unit falls back to the generic label "Wagnismenge"; the second quantity
            ' below uses the same rule.
            If (.Mengeneinheit = "") Then
                objHaftVersicherungsumfang.lblRisikosumme1.Text = "Wagnismenge"
            Else
                objHaftVersicherungsumfang.lblRisikosumme1.Text = .Mengeneinheit
            End If

            If (.Mengeneinheit2 = "") Then
                objHaftVersicherungsumfang.lblRisikosumme2.Text = "Wagnismenge"
            Else
                objHaftVersicherungsumfang.lblRisikosumme2.Text = .Mengeneinheit2
            End If

            ' Boat risks use only one quantity, so the second rate and premium fields are hidden.
            If .IstMotorbootVerleih Or .IstSegelbootVerleih Or .IstMotorbootPrivat Or .IstSegelbootPrivat Then
                objHaftVersicherungsumfang.bsRisiko2.Visible = False
                objHaftVersicherungsumfang.sufRisiko2.Visible = False
                objHaftVersicherungsumfang.curBeitrag2.Visible = False
                objHaftVersicherungsumfang.sufBeitrag2.Visible = False
            End If

            ' Receives the discount and surcharge rates oHaft holds at this point; CalcHaft later
            ' passes the values read from the panels through SetBeitragsabsenkung.
            objHaftDeckungskonzept.InitRisiken(oHaft, .SondernachlassSatz, .SelbstbehaltNachlassSatz, .RisikozuschlagSatz)
            page02Produkterw.PageVisible = objHaftDeckungskonzept.ZusatzrisikenVorhanden
            ' Cover extensions show only in GID mode and never for risk number 465801;
            ' environmental cover likewise needs GID mode and DarfUSV.
            page03Deckungserw.PageVisible = .WNR <> "465801" And IsGID
            page04Umwelt.PageVisible = .DarfUSV And IsGID
            objUHVUSVVersicherungsumfang.Init873200()
            objUHVUSVVersicherungsumfang.objRisiko873100.Init873100()


            objAllgemeineFragen.HatProdukthaft = oHaft.Tarif = "I-3"
            objAllgemeineFragen.HatSubunternehmer = .DarfSubunternehmer
            objAllgemeineFragen.HatJagd = .IstJagd
            objAllgemeineFragen.HatAllgemeineAngaben = .HatAllgemeineAngaben
            objAllgemeineFragen.HatVereinbarungen = Not IsGID
            objAllgemeineFragen.HatRisikoanschrift = .HatRisikoanschrift
            objAllgemeineFragen.HatBoote = .IstMotorbootVerleih Or .IstSegelbootVerleih Or .IstMotorbootPrivat Or .IstSegelbootPrivat
            objAllgemeineFragen.HatUmweltrisiken = .HatUmweltfragen
            ' Radio items 0, 1 and 2 are the one-year, three-year and individual terms;
            ' CalcLaufzeitende below receives the same index.
            objAllgemeineFragen.optVertragsdauer.Properties.Items(0).Enabled = .DarfLaufzeit1Jahr
            objAllgemeineFragen.optVertragsdauer.Properties.Items(1).Enabled = .DarfLaufzeit3Jahre
            objAllgemeineFragen.optVertragsdauer.Properties.Items(2).Enabled = .DarfLaufzeitIndividuell
            objPanelDeckungserweiterungen.HatAusschlandsschäden = .HatAusschlandsschäden
            ' An individual term forces item 2 before the end date is computed, so the calculation
            ' uses that choice.
            If oHaft.IstLaufzeitIndividuell Then objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2

            If oHaft.AutomatischeLaufzeitberechnung Then
                objAllgemeineFragen.dtmVertragsende.EditValue = oHaft.CalcLaufzeitende(CDate(objAllgemeineFragen.dtmVertragsbeginn.EditValue), objAllgemeineFragen.optVertragsdauer.SelectedIndex)
            End If
            ' A one-off premium takes precedence over annual-only; both hide the payment options
            ' and force index 0.
            If .Einmalbeitrag Then
                objAllgemeineFragen.lblEinmalig.Visible = True
                objAllgemeineFragen.lblJährlich.Visible = False
                objAllgemeineFragen.optZahlweise.Visible = False
                objAllgemeineFragen.optZahlweise.SelectedIndex = 0
            ElseIf .ZahlweiseNurJährlich Then
                objAllgemeineFragen.lblEinmalig.Visible = False
                objAllgemeineFragen.lblJährlich.Visible = True
                objAllgemeineFragen.optZahlweise.Visible = False
                objAllgemeineFragen.optZahlweise.SelectedIndex = 0
            Else
                objAllgemeineFragen.lblJährlich.Visible = False
                objAllgemeineFragen.lblEinmalig.Visible = False
                objAllgemeineFragen.optZahlweise.Visible = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Copies the form inputs into oHaft, updates the dependent panels, and spreads the net premium
    ''' over oHaft, oUHV and oPHV, with a combined minimum of 40.
    ''' </summary>
    Private Sub CalcHaft()
        Dim dFaktor As Decimal
        Dim curProdukterweiterungen As Decimal
        Dim curDeckungserweiterungen As Decimal
        Dim curPHV As Decimal
        Dim curPrivRisiken As Decimal
        Dim curUSHUSV As Decimal
        ' Setting control values below can raise events that call CalcHaft again, such as
        ' UHVUSVCalculated; this flag makes those nested calls return at once.
        If m_bIsCalicing Then Exit Sub
        m_bIsCalicing = True

        dFaktor = 1


        With oHaft
            .Grundversicherungssumme = CType(objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex, clsHaft.VERSICHERSUMFANG)
            .Risikosumme1 = objHaftVersicherungsumfang.curRisikosumme1.DecimalValue
            .Risikosumme2 = objHaftVersicherungsumfang.curRisikosumme2.DecimalValue
            .ManuelleBeitragssätze = objHaftVersicherungsumfang.ManuelleBeitragssätze Or IsGID
            ' A read-only field means no manual rate is allowed, so 0 is passed instead of
            ' whatever value is shown; the minimum premiums below follow the same rule.
            If Not objHaftVersicherungsumfang.bsRisiko1.IsReadOnly Then
                .ManuellerBeitragssatzRisiko1 = objHaftVersicherungsumfang.bsRisiko1.DecimalValue
            Else
                .ManuellerBeitragssatzRisiko1 = 0
            End If

            If Not objHaftVersicherungsumfang.bsRisiko2.IsReadOnly Then
                .ManuellerBeitragssatzRisiko2 = objHaftVersicherungsumfang.bsRisiko2.DecimalValue
            Else
                .ManuellerBeitragssatzRisiko2 = 0
            End If
            If Not objHaftVersicherungsumfang.curMinBeitrag1.IsReadOnly Then
                .ManuellerMindestbeitragRisiko1 = objHaftVersicherungsumfang.curMinBeitrag1.DecimalValue
            Else
                .ManuellerMindestbeitragRisiko1 = 0
            End If
            If Not objHaftVersicherungsumfang.curMinBeitrag2.IsReadOnly Then
                .ManuellerMindestbeitragRisiko2 = objHaftVersicherungsumfang.curMinBeitrag2.DecimalValue
            Else
                .ManuellerMindestbeitragRisiko2 = 0
            End If
            objHaftDeckungskonzept.AbweichendeArtBeitragsberechnung = objHaftVersicherungsumfang.AbweichendeArtBeitragsberechnung
            .BeitragAlternativberechnung = objHaftVersicherungsumfang.curBeitragAlternativ.DecimalValue
            ' Branches count only when the box is ticked and the number is above zero;
            ' AnzahlFilialen takes the number even when unticked.
            .HatFilialen = objHaftVersicherungsumfang.chkMitversicherungFilialen.Checked And objHaftVersicherungsumfang.intAnzFilialen.DecimalValue > 0
            .AnzahlFilialen = CInt(objHaftVersicherungsumfang.intAnzFilialen.DecimalValue)

            ' Per-mille rates round to 3 decimals, per-cent rates to 2.
            If .DimensionIsPromille Then
                .Rundung = 3
            Else
                .Rundung = 2
            End If
            ' Inputs are per cent; for example, 10 becomes 0.10.
            .SondernachlassSatz = objHaftVersicherungsumfang.perSondernachlass.DecimalValue / 100
            .RisikozuschlagSatz = objHaftVersicherungsumfang.perRisikozuschlag.DecimalValue / 100

            .SelbstbehaltNachlassSatz = objHaftVersicherungsumfang.perSachschadenRabattsatz.DecimalValue / 100
            ' The agreement text opens only when the special discount exceeds 25 %; 30 entered
            ' gives 0.30 and enables it, while exactly 25 gives 0.25 and does not.
            objAllgemeineFragen.txtVereinbarung1.Enabled = .SondernachlassSatz > 0.25
            .AusschlussFlurschaeden = objHaftDeckungskonzept.chkLWAusschlussFlurschaeden.Checked
            .AusschlussGewahrsamsschaeden = objHaftDeckungskonzept.chkLWAusschlussGewahrsamsschaeden.Checked
            .EinschlussGewahrsamsschaeden = objHaftDeckungskonzept.chkLWEinschluss.Checked
            ' The three exclusion and inclusion amounts are computed by oHaft from the flags just
            ' set, then shown in the cover-concept panel.
            objHaftDeckungskonzept.curLWAusschlussFlurschaeden.DecimalValue = .CalcAusschlussFlurschaedenLW
            objHaftDeckungskonzept.curLWAusschlussGewahrsamsschaeden.DecimalValue = .CalcAusschlussGewahrsamsschaedenLW
            objHaftDeckungskonzept.curLWEinschluss.DecimalValue = .CalcEinschlussLW


            .ErweiterteProdukthaftpflicht = objHaftDeckungskonzept.chkErweiterteProdukthaftpflicht.Checked
            ' Extended product liability allows at most two years, so a longer term is cut back to
            ' one year from the start date.
            If .ErweiterteProdukthaftpflicht Then
                If objAllgemeineFragen.LaufzeitUeber2Jahre Then
                    objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0
                    objAllgemeineFragen.dtmVertragsende.EditValue = CDate(objAllgemeineFragen.dtmVertragsbeginn.EditValue).AddYears(1)
                End If
            End If

            ' The three-year option stays available only if the risk allows it and no two-year
            ' limit applies.
            objAllgemeineFragen.optVertragsdauer.Properties.Items(1).Enabled = Not .Laufzeitbegrenzung2Jahre And .DarfLaufzeit3Jahre

            ' Adds the two add-on rates as fractions; for example, 1.5 and 0.5 give 0.015 + 0.005
            ' = 0.02.
            .ZuschlagssatzSelbstausführung = objHaftDeckungskonzept.risiko466700.curBeitragssatz.DecimalValue / 100 + objHaftDeckungskonzept.risiko801001.curBeitragssatz.DecimalValue / 100

            ' The product-liability page needs GID mode, either the extended option or
            ' MitProdHaft, and any risk number other than 104600.
            page05ProdHaft.PageVisible = (objHaftDeckungskonzept.chkErweiterteProdukthaftpflicht.Checked Or .MitProdHaft) And IsGID And .WNR <> "104600"

            ' Counts as a seasonal business only if it is ticked and the season is longer than six
            ' months.
            .IstSaisonbetrieb = objHaftVersicherungsumfang.chkSaisonbetrieb.Checked And objHaftVersicherungsumfang.SaisonUeberSechsMonate()
            txtWagnisnummer.Text = .WNR
            txtTarifabschnitt.Text = .Tarif
            txtTarifbezeichnung.Text = .Tarifbezeichnung


            objHaftVersicherungsumfang.grp04Saison.Visible = .SaisonbetriebMoeglich
            objHaftVersicherungsumfang.grp04Selbstbehalte.Visible = (.SelbstbehaltMoeglich And IsGID)
            ' Any deductible other than the first entry locks the deductibles in the
            ' cover-extension panel.
            objPanelDeckungserweiterungen.SelbstbehalteGesperrt = (objHaftVersicherungsumfang.cmbSachschadenSB.SelectedIndex > 0)

            objHaftVersicherungsumfang.sufRisikosumme1.Text = .DimensionRisiko
            objHaftVersicherungsumfang.sufRisiko1.Text = .DimensionBS
            objHaftVersicherungsumfang.sufRisikosumme2.Text = .DimensionRisiko2
            objHaftVersicherungsumfang.sufRisiko2.Text = .DimensionBS2
            ' Risk 170900 has a single premium line with a mixed rate, so the second premium
            ' fields are hidden.
            If .WNR = "170900" Then
                With objHaftVersicherungsumfang
                    .curBeitrag2.Visible = False
                    .sufBeitrag2.Visible = False

                    .BeitragssatzMischkalkulation = oHaft.BeitragssatzMischkalkWNR170900
                End With
            End If

            objHaftDeckungskonzept.SetTarif(CType(objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex, clsRisiko.TarifEnum))
            objHaftDeckungskonzept.SetBeitragsabsenkung(.SondernachlassSatz, .SelbstbehaltNachlassSatz, .SaisonnachlassSatz, .RisikozuschlagSatz)
            objHaftDeckungskonzept.SetSaisonbetrieb(.IstSaisonbetrieb)
            objHaftDeckungskonzept.SetManuelleBeitragssätze(.ManuelleBeitragssätze)

            ' The cover-concept risk 002400 is sized on the sum of both risk quantities.
            objHaftDeckungskonzept.risiko002400.SetMenge(.Risikosumme1 + .Risikosumme2)
            objUHVUSVVersicherungsumfang.Tarif = CType(objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex, clsRisiko.TarifEnum)
            objUHVUSVVersicherungsumfang.SonderNachlassSatz = .SondernachlassSatz
            objUHVUSVVersicherungsumfang.RisikoZuschlagSatz = .RisikozuschlagSatz

            ' Maps the chosen sum text to the product-liability base sum. "Abweichende
            ' Versicherungssummen" takes the property-damage or personal-injury amount, depending
            ' on the lump-sum choice. Any text not listed leaves the previous base sum unchanged.
            Select Case objHaftVersicherungsumfang.cmbVersicherungssumme.Text
                Case "2.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden", "5.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden"
                    objPanelProdukthaftpflicht.Grundversicherungssumme = 1000000
                Case "2.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                    objPanelProdukthaftpflicht.Grundversicherungssumme = 2000000
                Case "5.000.000 € für Personen-, 3.000.000 € pauschal für Sach- und Vermögensschäden", "3.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                    objPanelProdukthaftpflicht.Grundversicherungssumme = 3000000
                Case "5.000.000 € für Personen-, 5.000.000 € pauschal für Sach- und Vermögensschäden", "5.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                    objPanelProdukthaftpflicht.Grundversicherungssumme = 5000000
                Case "Abweichende Versicherungssummen"
                    Select Case objHaftVersicherungsumfang.cmbPauschal.Text
                        Case "keine", "SV"
                            objPanelProdukthaftpflicht.Grundversicherungssumme = objHaftVersicherungsumfang.curVSUSachschäden.DecimalValue
                        Case "PS", "PSV"
                            objPanelProdukthaftpflicht.Grundversicherungssumme = objHaftVersicherungsumfang.curVSUPersonenschäden.DecimalValue
                    End Select
            End Select

            ' The five locals start at 0, and every total below uses the values they hold after
            ' this call.
            objHaftDeckungskonzept.Zusatzbeitrag(curProdukterweiterungen, curDeckungserweiterungen, curPHV, curPrivRisiken, curUSHUSV)

            .BeitragDeckungserweiterungen = curDeckungserweiterungen + objPanelDeckungserweiterungen.BeitragDeckungserweiterungen
            .BeitragProdukterweiterungen = curProdukterweiterungen
            .BeitragProdukthaftpflicht = curPHV
            ' Private-risk and USHUSV amounts are not charged on oHaft; curPrivRisiken goes to
            ' oUHV and curUSHUSV to oPHV further down.
            .BeitragUSHUSV = 0
            .BeitragPrivateRisiken = 0

            ' Three decimals only when there is a premium reduction and the rate is per mille;
            ' otherwise two.
            If .HatBeitragsabsenkung And .DimensionIsPromille Then
                objHaftVersicherungsumfang.bsRisiko1.NumericFormat = "n3"
                objHaftVersicherungsumfang.bsRisiko1.Precision = 3
                objHaftVersicherungsumfang.bsRisiko2.NumericFormat = "n3"
                objHaftVersicherungsumfang.bsRisiko2.Precision = 3
            Else
                objHaftVersicherungsumfang.bsRisiko1.NumericFormat = "n2"
                objHaftVersicherungsumfang.bsRisiko1.Precision = 2
                objHaftVersicherungsumfang.bsRisiko2.NumericFormat = "n2"
                objHaftVersicherungsumfang.bsRisiko2.Precision = 2
            End If
            objHaftVersicherungsumfang.bsRisiko1.DecimalValue = .BeitragssatzRisiko1
            objHaftVersicherungsumfang.curMinBeitrag1.DecimalValue = .MindestbeitragRisiko1
            objHaftVersicherungsumfang.curBeitrag1.DecimalValue = .BeitragRisiko1
            ' The second quantity can be edited only for office-staff rating and only without a
            ' different way of computing the premium.
            objHaftVersicherungsumfang.curRisikosumme2.Enabled = .TarifierungBüropersonal And Not objHaftVersicherungsumfang.AbweichendeArtBeitragsberechnung

            If .TarifierungBüropersonal Then
                objHaftVersicherungsumfang.bsRisiko2.DecimalValue = .BeitragssatzRisiko2
                objHaftVersicherungsumfang.curBeitrag2.DecimalValue = .BeitragRisiko2
            Else
                objHaftVersicherungsumfang.bsRisiko2.DecimalValue = 0
                objHaftVersicherungsumfang.curBeitrag2.DecimalValue = 0
            End If
            dFaktor = 1
            .SetNettoPramie(0)
            ' Contract minimum across all three contracts: a combined total below 40 is scaled up
            ' to 40, and zero stays exempt. For example, oHaft 20, private risks 5, UHVUSV 5 and
            ' USHUSV 0 make 30. The factor 40/30 gives oHaft 26.67 and oUHV 13.33, which is 40.00
            ' in total.
            If .NettoPraemie + curPrivRisiken + objUHVUSVVersicherungsumfang.UHVUSVBeitrag + curUSHUSV < 40 And .NettoPraemie + curPrivRisiken + objUHVUSVVersicherungsumfang.UHVUSVBeitrag + curUSHUSV <> 0 Then
                dFaktor = 40 / (.NettoPraemie + curPrivRisiken + objUHVUSVVersicherungsumfang.UHVUSVBeitrag + curUSHUSV)
                .SetNettoPramie(Round(.NettoPraemie * dFaktor, 2))
                .VertragsmindestbeitragAngewendet = True
            Else
                .VertragsmindestbeitragAngewendet = False
            End If
            ' The gross instalment is multiplied by the payment interval count taken from
            ' ZahlweiseIntervall.
            curBruttoBeitragBHV.DecimalValue = .Bruttozahlbeitrag * CInt(.ZahlweiseIntervall)

        End With

        With oUHV
            ' Uses the same factor as oHaft, so the minimum is spread over the contracts in
            ' proportion to their amounts.
            .SetNettoPramie(Round((curPrivRisiken + objUHVUSVVersicherungsumfang.UHVUSVBeitrag) * dFaktor, 2))
            curBruttoBeitragUHV.DecimalValue = .Bruttozahlbeitrag * CInt(.ZahlweiseIntervall)
        End With

        With oPHV
            .SetNettoPramie(Round(curUSHUSV * dFaktor, 2))
            ' And binds tighter than Or, so attachment approval is cleared only when the
            ' private-risk premium changes between zero and non-zero, not when it merely changes
            ' amount.
            If curBruttoBeitragPrivateRisiken.DecimalValue = 0 And .Bruttozahlbeitrag <> 0 Or curBruttoBeitragPrivateRisiken.DecimalValue <> 0 And .Bruttozahlbeitrag = 0 Then
                AnlagenOK = False
            End If

            curBruttoBeitragPrivateRisiken.DecimalValue = .Bruttozahlbeitrag * CInt(.ZahlweiseIntervall)
        End With


        ' Cleared only after all three contracts are written; nested calls made before this point
        ' did nothing.
        m_bIsCalicing = False


    End Sub


    ''' <summary>
    ''' A recalculation in the UHV/USV panel changes UHVUSVBeitrag, which feeds the minimum test in
    ''' CalcHaft.
    ''' </summary>
    Private Sub objUHVUSVVersicherungsumfang_UHVUSVCalculated() Handles objUHVUSVVersicherungsumfang.UHVUSVCalculated
        CalcHaft()
    End Sub


    ''' <summary>
    ''' Runs whenever any of the three gross fields changes, so the total always matches what
    ''' CalcHaft last wrote.
    ''' </summary>
    Private Sub CalcHaftSum(ByVal sender As Object, ByVal e As System.EventArgs) Handles curBruttoBeitragBHV.EditValueChanged, curBruttoBeitragPrivateRisiken.EditValueChanged, curBruttoBeitragUHV.EditValueChanged
        curBruttoBeitragGesamt.DecimalValue = curBruttoBeitragBHV.DecimalValue + curBruttoBeitragUHV.DecimalValue + curBruttoBeitragPrivateRisiken.DecimalValue
    End Sub

    ''' <summary>
    ''' Double-clicking the info control switches the Innendienst mode of the cover-scope panel.
    ''' </summary>
    Private Sub infoHauptwagnis_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infoHauptwagnis.DoubleClick
        objHaftVersicherungsumfang.Innendienst = Not objHaftVersicherungsumfang.Innendienst
    End Sub
#End Region

#Region "private methods"


    ''' <summary>
    ''' Decides whether a risk change may go ahead. It asks only when a premium exists, a risk is
    ''' selected and the tariff section differs. A change within the same section keeps all inputs
    ''' and returns True.
    ''' </summary>
    Private Function hndlWagnisChanged() As Boolean
        Dim row As DataRowView

        If curBruttoBeitragGesamt.DecimalValue <> 0 And cmbHauptwagnis.EditValue IsNot Nothing Then
            row = CType(cmbHauptwagnis.GetSelectedDataRow(), DataRowView)
            ' "Abschnitt" in the selected data row holds the tariff section of the new risk,
            ' compared with the tariff still held by oHaft.
            If oHaft.Tarif <> row("Abschnitt") Then

                If RentadorMsgBox("Sie haben das Hauptwagnis und damit Tarifabschnitt oder Tarif gewechselt. Alle bisherigen Eingaben gehen verloren." & vbNewLine & vbNewLine _
                        & "Möchten Sie den Vorgang fortsetzen?", MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then

                    ' Puts back the previous risk text; bWagnisChanging is still set, so the event
                    ' raised here returns at once.
                    cmbHauptwagnis.Text = oHaft.Betriebsart
                    Return False
                End If
                ' Passes False so the combobox keeps the newly chosen risk while everything else
                ' is cleared.
                ResetEingaben(False)
            End If
        End If


        tabControlHaft.SelectedTabPageIndex = 0
        objTabKalkulation.SelectedTabPageIndex = 0
        Return True

    End Function


    ''' <summary>
    ''' Clears all panels and, unless a file is being loaded, the file information. AnlagenOK is
    ''' cleared because any earlier attachment state no longer matches.
    ''' </summary>
    Private Sub ResetEingaben(Optional ByVal bResetWagnis As Boolean = True)

        ' Runs first, so the panel resets below work on a case that has already been reset.
        ResetVorgang()


        oHaft.Betriebsart = cmbHauptwagnis.Text
        txtTarifabschnitt.EditValue = Nothing
        txtTarifbezeichnung.EditValue = Nothing
        txtWagnisnummer.EditValue = Nothing

        objInteressent.ResetValues()
        objHaftVersicherungsumfang.ResetValues()
        objHaftDeckungskonzept.ResetDeckungskonzept()
        objHaftDeckungskonzept.ResetValues()
        objPanelDeckungserweiterungen.ResetValues()
        objPanelProdukthaftpflicht.ResetValues()
        objUHVUSVVersicherungsumfang.ResetValues()
        objAllgemeineFragen.ResetValues()
        objVorversicherungenVorschaeden.ResetValues()
        page05ProdHaft.PageVisible = False
        objAllgemeineFragen.grp00aJagdhaftpflicht.Visible = False
        objAllgemeineFragen.grp01AllgemeineFragen.Visible = True

        ' Callers that keep the new risk, such as hndlWagnisChanged, pass False; clearing
        ' EditValue here would raise the change event again.
        If bResetWagnis Then
            cmbHauptwagnis.BackColor = Color.White
            cmbHauptwagnis.EditValue = Nothing
        End If


        ' While loading, the number and file of the loaded case are kept, as in ResetVorgang.
        If Not IsLoading Then
            FileName = ""
            Vorgang = ""
        End If

        SetTitle()

        tabControlHaft.SelectedTabPageIndex = 0
        objTabKalkulation.SelectedTabPageIndex = 0

        AnlagenOK = False

    End Sub

#End Region

    Private Sub objHaftDeckungskonzept_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objHaftDeckungskonzept.VisibleChanged
    End Sub

    ''' <summary>
    ''' Opens the risk search; the chosen value is assigned to cmbHauptwagnis, which starts the
    ''' normal change handling, while Cancel only clears the search filter.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim dlg As New dlgSearchWagnis
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmbHauptwagnis.EditValue = dlg.BetriebsartAuswahl()
        Else
            gHaftBetriebsarten.ResetFilter()
        End If
    End Sub

End Class
