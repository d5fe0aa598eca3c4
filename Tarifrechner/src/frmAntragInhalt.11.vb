' Three handlers react to the Calculated_FE, Calculated_ED and Calculated_LW events of
' objSparteGewerbe and copy the results of two tariff objects per line into DevExpress editors on
' the form: a main tariff object and a companion BU object. Each handler sets a heading label,
' shows the combined gross annual premium, and fills "Rechenweg" editors that lay out the
' calculation step by step. Most intermediate sums are recomputed here from tariff properties
' rather than read from the tariff objects. Only the Feuer handler also fills the
' objBeitragsberechnung summary fields and then calls AktiviereKompenzBeitrag. The handlers only
' read the tariff objects and dereference both of them unchecked, so a Nothing object when an
' event fires would throw a NullReferenceException.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Methoden"

#Region "Beitragsinfo"

#Region "Feuer"

    ''' <summary>
    ''' Runs after objSparteGewerbe raises Calculated_FE. Main and BU amounts are added together for
    ''' the summary fields, while the Rechenweg editors show each object separately. The BU object
    ''' here is a clsGewerbeFEBU, whereas the Einbruch and Leitungswasser handlers use clsGewerbeBU.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_FE() Handles objSparteGewerbe.Calculated_FE
        Dim objTarifierung As clsGewerbeFE = objSparteGewerbe.TarifierungFE
        Dim objTarifierungBU As clsGewerbeFEBU = objSparteGewerbe.TarifierungFEBU

        ' The label shows only FEUER when the BU gross annual premium is exactly zero; any other
        ' value, including a negative one, appends BU directly with no separator.
        If objTarifierungBU.BruttojahresBeitrag = 0 Then
            lblJBB_F.Text = String.Format("{0}", FEUER)
        Else
            lblJBB_F.Text = String.Format("{0}{1}", FEUER, BU)
        End If

        ' The main and BU premiums are summed for display.
        curJBB_F.DecimalValue = objTarifierung.BruttojahresBeitrag + objTarifierungBU.BruttojahresBeitrag

        objBeitragsberechnung.curBB_F_NB.DecimalValue = objTarifierung.NettoPraemieTarif + objTarifierungBU.NettoPraemieTarif

        ' The sign of the combined Tarifnachlass decides which of two fields gets it and the other
        ' is set to zero. For example, main 50 and BU 0 give SN 50 and RZ 0, while main -30 and BU
        ' 10 give a sum of -20, so SN is 0 and RZ is 20. A sum of exactly zero takes the Else
        ' branch, so both fields end up 0.
        If objTarifierung.TarifnachlassBetrag + objTarifierungBU.TarifnachlassBetrag > 0 Then
            objBeitragsberechnung.curBB_F_SN.DecimalValue = objTarifierung.TarifnachlassBetrag + objTarifierungBU.TarifnachlassBetrag
            objBeitragsberechnung.curBB_F_RZ.DecimalValue = 0
        Else
            objBeitragsberechnung.curBB_F_SN.DecimalValue = 0
            objBeitragsberechnung.curBB_F_RZ.DecimalValue = -1 * (objTarifierung.TarifnachlassBetrag + objTarifierungBU.TarifnachlassBetrag)
        End If

        ' ZS3 and ZS4 are read back from editors assigned just before, so these lines must stay in
        ' this order. ZS and BN must be set before ZS3, and ZS3 and EGN before ZS4. Example: ZS
        ' 1000, BN 100 and EGN 50 give ZS3 900 and ZS4 850.
        objBeitragsberechnung.curBB_F_ZS.DecimalValue = objTarifierung.NettoPraemie + objTarifierungBU.NettoPraemie
        objBeitragsberechnung.curBB_F_BN.DecimalValue = objTarifierung.BuendelnachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        objBeitragsberechnung.curBB_F_ZS3.DecimalValue = objBeitragsberechnung.curBB_F_ZS.DecimalValue - objBeitragsberechnung.curBB_F_BN.DecimalValue
        objBeitragsberechnung.curBB_F_EGN.DecimalValue = objTarifierung.ExistenzgruendernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        objBeitragsberechnung.curBB_F_ZS4.DecimalValue = objBeitragsberechnung.curBB_F_ZS3.DecimalValue - objBeitragsberechnung.curBB_F_EGN.DecimalValue
        ' DN is only shown and is not subtracted from ZS4. ZS2 comes straight from the summed
        ' NettojahresBeitrag instead of being derived from the fields above.
        objBeitragsberechnung.curBB_F_DN.DecimalValue = objTarifierung.DauernachlassBetrag + objTarifierungBU.DauernachlassBetrag
        objBeitragsberechnung.curBB_F_ZS2.DecimalValue = objTarifierung.NettojahresBeitrag + objTarifierungBU.NettojahresBeitrag

        ' The payment-period amounts of net, insurance tax and gross are each summed from main and
        ' BU.
        objBeitragsberechnung.curBB_F_ZW.DecimalValue = objTarifierung.Nettozahlbeitrag + objTarifierungBU.Nettozahlbeitrag
        objBeitragsberechnung.curBB_F_VS.DecimalValue = objTarifierung.Versicherungssteuerzahlbeitrag + objTarifierungBU.Versicherungssteuerzahlbeitrag
        objBeitragsberechnung.curBB_F_GB.DecimalValue = objTarifierung.Bruttozahlbeitrag + objTarifierungBU.Bruttozahlbeitrag

        'Rechenweg
        bsRechenweg_22_F.DecimalValue = objTarifierung.BS
        ' ZS1 is the subtotal of BS plus the surcharge for special perils. BS_F then also adds the
        ' additional perils from the line after, so BS_F minus ZS1 equals the 35 value.
        bsRechenweg_33_F.DecimalValue = objTarifierung.BSZuschlagBesGefahren
        bsRechenweg_ZS1_F.DecimalValue = objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren
        bsRechenweg_35_F.DecimalValue = objTarifierung.BSZusaetzlicheGefahren
        bsRechenweg_BS_F.DecimalValue = objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren + objTarifierung.BSZusaetzlicheGefahren
        ' Only Einschluss 1, 2, 5 and 6 get their own editors. ZS5 uses the aggregate
        ' BeitragEinschluesse rather than summing those four editors.
        curRechenweg_B_F.DecimalValue = objTarifierung.Grundbeitrag
        curRechenweg_341_F.DecimalValue = objTarifierung.BeitragEinschluss1
        curRechenweg_342_F.DecimalValue = objTarifierung.BeitragEinschluss2
        curRechenweg_345_F.DecimalValue = objTarifierung.BeitragEinschluss5
        curRechenweg_346_F.DecimalValue = objTarifierung.BeitragEinschluss6
        curRechenweg_ZS5_F.DecimalValue = objTarifierung.Grundbeitrag + objTarifierung.BeitragEinschluesse
        curRechenweg_38_F.DecimalValue = objTarifierung.ErhoehungEntschaedigungsgrenzen
        ' ZS6, ZS7 and ZS9 add discounts back onto NettojahresBeitragVorVertragsmindestbeitrag, so
        ' reading downward removes one discount per step. Example: NB 700, DN 50, EGN 30 and BN 20
        ' give ZS6 800, ZS7 780 and ZS9 750, ending at NB 700.
        curRechenweg_ZS6_F.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag + objTarifierung.BuendelnachlassBetrag
        curRechenweg_BN_F.DecimalValue = objTarifierung.BuendelnachlassBetrag
        curRechenweg_ZS7_F.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_F.DecimalValue = objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_F.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag
        curRechenweg_DN_F.DecimalValue = objTarifierung.DauernachlassBetrag
        curRechenweg_NB_F.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_F.DecimalValue = objTarifierung.TarifnachlassBetrag
        ' The rate is multiplied by 100 so that a fraction such as 0.15 appears as 15.
        curRechenweg_ZS8_F.DecimalValue = objTarifierung.TarifnachlassSatz * 100
        ' This repeats the NB value from the first section as the starting point of the third
        ' section.
        curRechenweg3_NB_F.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag

        ' The BU chain mirrors the main add-back steps without the sum-insured surcharges and
        ' Einschluss items. ZS7a here plays the role that ZS6 plays for the main object.
        bsRechenweg_BS_F_BU.DecimalValue = objTarifierungBU.BS
        curRechenweg_B_F_BU.DecimalValue = objTarifierungBU.Grundbeitrag
        curRechenweg_38_F_BU.DecimalValue = objTarifierungBU.ErhoehungEntschaedigungsgrenzen
        curRechenweg_ZS7a_F_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_BN_F_BU.DecimalValue = objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_ZS7_F_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_F_BU.DecimalValue = objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_F_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag
        curRechenweg_DN_F_BU.DecimalValue = objTarifierungBU.DauernachlassBetrag
        curRechenweg_NB_F_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_F_BU.DecimalValue = objTarifierungBU.TarifnachlassBetrag
        curRechenweg_ZS8_F_BU.DecimalValue = objTarifierungBU.TarifnachlassSatz * 100
        curRechenweg3_NB_F_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag

        ' The third section combines main and BU: _Min shows NettojahresBeitrag, set apart from
        ' the NB value before the contract minimum shown above. The terror premium of each object
        ' is shown separately rather than summed.
        With objSparteGewerbe
            curRechenweg3_NB_F_Min.DecimalValue = .TarifierungFE.NettojahresBeitrag + .TarifierungFEBU.NettojahresBeitrag
            curRechenweg3_NB_FE_WeTerror.DecimalValue = .TarifierungFE.BeitragTerror
            curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = .TarifierungFEBU.BeitragTerror
            curRechenweg3_VS_F.DecimalValue = .TarifierungFE.VersicherungssteuerBetrag + .TarifierungFEBU.VersicherungssteuerBetrag
            curRechenweg3_BB_F.DecimalValue = .TarifierungFE.BruttojahresBeitrag + .TarifierungFEBU.BruttojahresBeitrag
        End With

        ' This is called only after all Feuer values, including the objBeitragsberechnung fields,
        ' have been written. It is called only from this handler and not from the Einbruch or
        ' Leitungswasser handlers.
        AktiviereKompenzBeitrag()

    End Sub

#End Region

#Region "Einbruch"

    ''' <summary>
    ''' This follows the Feuer pattern for Einbruch but has two differences. It writes no
    ''' objBeitragsberechnung fields and does not call AktiviereKompenzBeitrag.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_ED() Handles objSparteGewerbe.Calculated_ED
        Dim objTarifierung As clsGewerbeED = objSparteGewerbe.TarifierungED
        Dim objTarifierungBU As clsGewerbeBU = objSparteGewerbe.TarifierungEDBU

        ' The label logic is the same as for Feuer: the BU suffix appears unless the BU gross
        ' annual premium is exactly zero.
        If objTarifierungBU.BruttojahresBeitrag = 0 Then
            lblJBB_ED.Text = String.Format("{0}", EINBRUCH)
        Else
            lblJBB_ED.Text = String.Format("{0}{1}", EINBRUCH, BU)
        End If

        curJBB_ED.DecimalValue = objTarifierung.BruttojahresBeitrag + objTarifierungBU.BruttojahresBeitrag

        'Rechenweg
        bsRechenweg_22_ED.DecimalValue = objTarifierung.BS
        ' Rebates are shown negated so that the column reads as signed additions. Example: BS
        ' 100000, Sicherungsrabatt 10000, surcharge 5000 and Selbstbehalt rebate 2000 show 314 as
        ' -10000, ZS0 as 90000, ZS1 as 95000, 323 as -2000 and ZS2 as 93000. BS_ED repeats the ZS2
        ' formula, so both show 93000.
        bsRechenweg_314_ED.DecimalValue = -objTarifierung.BSSicherungsrabatt
        bsRechenweg_ZS0_ED.DecimalValue = objTarifierung.BS - objTarifierung.BSSicherungsrabatt
        bsRechenweg_33_ED.DecimalValue = objTarifierung.BSZuschlagBesGefahren
        bsRechenweg_ZS1_ED.DecimalValue = objTarifierung.BS - objTarifierung.BSSicherungsrabatt + objTarifierung.BSZuschlagBesGefahren
        bsRechenweg_323_ED.DecimalValue = -objTarifierung.BSSelbstbehaltRabatt
        bsRechenweg_ZS2_ED.DecimalValue = objTarifierung.BS - objTarifierung.BSSicherungsrabatt + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt
        bsRechenweg_BS_ED.DecimalValue = objTarifierung.BS - objTarifierung.BSSicherungsrabatt + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt

        ' Two values are shown before the rebate step: the base premium before the graduated
        ' minimum, and the graduated minimum itself. ZS4 is computed from Grundbeitrag, not from
        ' GrundbeitragVorStaffelmindestbeitrag. Example: Grundbeitrag 100 and
        ' BruchteilRabattBetrag 25 give 324 as -25 and ZS4 as 75.
        curRechenweg_B_ED.DecimalValue = objTarifierung.GrundbeitragVorStaffelmindestbeitrag
        curRechenweg_B_ED_StaffelMB.DecimalValue = objTarifierung.Staffelmindestbeitrag
        curRechenweg_324_ED.DecimalValue = -objTarifierung.BruchteilRabattBetrag
        curRechenweg_ZS4_ED.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag
        ' Only Einschluss 1, 5 and 6 are listed here. ZS5 again adds the aggregate
        ' BeitragEinschluesse to the ZS4 value.
        curRechenweg_341_ED.DecimalValue = objTarifierung.BeitragEinschluss1
        curRechenweg_345_ED.DecimalValue = objTarifierung.BeitragEinschluss5
        curRechenweg_346_ED.DecimalValue = objTarifierung.BeitragEinschluss6
        curRechenweg_ZS5_ED.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag + objTarifierung.BeitragEinschluesse
        curRechenweg_38_ED.DecimalValue = objTarifierung.ErhoehungEntschaedigungsgrenzen
        ' This is the same add-back chain as for Feuer: each row down removes one more discount,
        ' ending at NettojahresBeitragVorVertragsmindestbeitrag.
        curRechenweg_ZS6_ED.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag + objTarifierung.BuendelnachlassBetrag
        curRechenweg_BN_ED.DecimalValue = objTarifierung.BuendelnachlassBetrag
        curRechenweg_ZS7_ED.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_ED.DecimalValue = objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_ED.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag
        curRechenweg_DN_ED.DecimalValue = objTarifierung.DauernachlassBetrag
        curRechenweg_NB_ED.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_ED.DecimalValue = objTarifierung.TarifnachlassBetrag
        ' The rate is scaled to a percentage for display.
        curRechenweg_ZS8_ED.DecimalValue = objTarifierung.TarifnachlassSatz * 100
        curRechenweg3_NB_ED.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag

        ' The BU values for Einbruch follow the same layout as the Feuer BU block.
        bsRechenweg_BS_ED_BU.DecimalValue = objTarifierungBU.BS
        curRechenweg_B_ED_BU.DecimalValue = objTarifierungBU.Grundbeitrag
        curRechenweg_38_ED_BU.DecimalValue = objTarifierungBU.ErhoehungEntschaedigungsgrenzen
        curRechenweg_ZS7a_ED_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_BN_ED_BU.DecimalValue = objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_ZS7_ED_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_ED_BU.DecimalValue = objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_ED_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag
        curRechenweg_DN_ED_BU.DecimalValue = objTarifierungBU.DauernachlassBetrag
        curRechenweg_NB_ED_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_ED_BU.DecimalValue = objTarifierungBU.TarifnachlassBetrag
        curRechenweg_ZS8_ED_BU.DecimalValue = objTarifierungBU.TarifnachlassSatz * 100
        curRechenweg3_NB_ED_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag

        ' These are the combined minimum-adjusted net, insurance tax and gross figures. Unlike
        ' Feuer, no terror premium is shown for this line.
        With objSparteGewerbe
            curRechenweg3_NB_ED_Min.DecimalValue = .TarifierungED.NettojahresBeitrag + .TarifierungEDBU.NettojahresBeitrag
            curRechenweg3_VS_ED.DecimalValue = .TarifierungED.VersicherungssteuerBetrag + .TarifierungEDBU.VersicherungssteuerBetrag
            curRechenweg3_BB_ED.DecimalValue = .TarifierungED.BruttojahresBeitrag + .TarifierungEDBU.BruttojahresBeitrag
        End With
    End Sub

#End Region

#Region "Leitungswasser"

    ''' <summary>
    ''' This follows the Einbruch pattern for Leitungswasser, but there is no Sicherungsrabatt step
    ''' and all six Einschluss items are shown. There are no objBeitragsberechnung fields and no
    ''' AktiviereKompenzBeitrag call.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_LW() Handles objSparteGewerbe.Calculated_LW
        Dim objTarifierung As clsGewerbeLW = objSparteGewerbe.TarifierungLW
        Dim objTarifierungBU As clsGewerbeBU = objSparteGewerbe.TarifierungLWBU

        ' The BU suffix is added unless the BU gross annual premium is exactly zero.
        If objTarifierungBU.BruttojahresBeitrag = 0 Then
            lblJBB_LW.Text = String.Format("{0}", LEITUNGSWASSER)
        Else
            lblJBB_LW.Text = String.Format("{0}{1}", LEITUNGSWASSER, BU)
        End If

        curJBB_LW.DecimalValue = objTarifierung.BruttojahresBeitrag + objTarifierungBU.BruttojahresBeitrag

        'Rechenweg
        bsRechenweg_22_LW.DecimalValue = objTarifierung.BS
        bsRechenweg_33_LW.DecimalValue = objTarifierung.BSZuschlagBesGefahren
        bsRechenweg_ZS1_LW.DecimalValue = objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren
        ' Without a Sicherungsrabatt, the chain is BS plus surcharge minus the Selbstbehalt
        ' rebate. Example: BS 50000, surcharge 2000 and rebate 1000 give ZS1 52000 and ZS2 52000 -
        ' 1000 = 51000. BS_LW repeats the ZS2 value.
        bsRechenweg_323_LW.DecimalValue = -objTarifierung.BSSelbstbehaltRabatt
        bsRechenweg_ZS2_LW.DecimalValue = objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt
        bsRechenweg_BS_LW.DecimalValue = objTarifierung.BS + objTarifierung.BSZuschlagBesGefahren - objTarifierung.BSSelbstbehaltRabatt

        ' As for Einbruch, the base premium before the graduated minimum is shown, but ZS4 starts
        ' from Grundbeitrag minus BruchteilRabattBetrag.
        curRechenweg_B_LW.DecimalValue = objTarifierung.GrundbeitragVorStaffelmindestbeitrag
        curRechenweg_B_LW_StaffelMB.DecimalValue = objTarifierung.Staffelmindestbeitrag
        curRechenweg_324_LW.DecimalValue = -objTarifierung.BruchteilRabattBetrag
        curRechenweg_ZS4_LW.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag
        ' Einschluss 1 to 6 each get an editor here. ZS5 still uses the aggregate
        ' BeitragEinschluesse.
        curRechenweg_341_LW.DecimalValue = objTarifierung.BeitragEinschluss1
        curRechenweg_342_LW.DecimalValue = objTarifierung.BeitragEinschluss2
        curRechenweg_343_LW.DecimalValue = objTarifierung.BeitragEinschluss3
        curRechenweg_344_LW.DecimalValue = objTarifierung.BeitragEinschluss4
        curRechenweg_345_LW.DecimalValue = objTarifierung.BeitragEinschluss5
        curRechenweg_346_LW.DecimalValue = objTarifierung.BeitragEinschluss6
        curRechenweg_ZS5_LW.DecimalValue = objTarifierung.Grundbeitrag - objTarifierung.BruchteilRabattBetrag + objTarifierung.BeitragEinschluesse
        curRechenweg_38_LW.DecimalValue = objTarifierung.ErhoehungEntschaedigungsgrenzen
        ' The discounts are added back in the same order as for the other lines: BN, then EGN,
        ' then DN.
        curRechenweg_ZS6_LW.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag + objTarifierung.BuendelnachlassBetrag
        curRechenweg_BN_LW.DecimalValue = objTarifierung.BuendelnachlassBetrag
        curRechenweg_ZS7_LW.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag + objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_LW.DecimalValue = objTarifierung.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_LW.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierung.DauernachlassBetrag
        curRechenweg_DN_LW.DecimalValue = objTarifierung.DauernachlassBetrag
        curRechenweg_NB_LW.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_LW.DecimalValue = objTarifierung.TarifnachlassBetrag
        curRechenweg_ZS8_LW.DecimalValue = objTarifierung.TarifnachlassSatz * 100
        curRechenweg3_NB_LW.DecimalValue = objTarifierung.NettojahresBeitragVorVertragsmindestbeitrag

        ' These are the BU values for Leitungswasser, with ZS7a as the subtotal before the bundle
        ' discount.
        bsRechenweg_BS_LW_BU.DecimalValue = objTarifierungBU.BS
        curRechenweg_B_LW_BU.DecimalValue = objTarifierungBU.Grundbeitrag
        curRechenweg_38_LW_BU.DecimalValue = objTarifierungBU.ErhoehungEntschaedigungsgrenzen
        curRechenweg_ZS7a_LW_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag + objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_BN_LW_BU.DecimalValue = objTarifierungBU.BuendelnachlassBetrag
        curRechenweg_ZS7_LW_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag + objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_EGN_LW_BU.DecimalValue = objTarifierungBU.ExistenzgruendernachlassBetrag
        curRechenweg_ZS9_LW_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag + objTarifierungBU.DauernachlassBetrag
        curRechenweg_DN_LW_BU.DecimalValue = objTarifierungBU.DauernachlassBetrag
        curRechenweg_NB_LW_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag
        curRechenweg_SN_LW_BU.DecimalValue = objTarifierungBU.TarifnachlassBetrag
        curRechenweg_ZS8_LW_BU.DecimalValue = objTarifierungBU.TarifnachlassSatz * 100
        curRechenweg3_NB_LW_BU.DecimalValue = objTarifierungBU.NettojahresBeitragVorVertragsmindestbeitrag

        ' These are the combined third-section figures for Leitungswasser, again without a terror
        ' premium row.
        With objSparteGewerbe
            curRechenweg3_NB_LW_Min.DecimalValue = .TarifierungLW.NettojahresBeitrag + .TarifierungLWBU.NettojahresBeitrag
            curRechenweg3_VS_LW.DecimalValue = .TarifierungLW.VersicherungssteuerBetrag + .TarifierungLWBU.VersicherungssteuerBetrag
            curRechenweg3_BB_LW.DecimalValue = .TarifierungLW.BruttojahresBeitrag + .TarifierungLWBU.BruttojahresBeitrag
        End With
    End Sub

#End Region

#End Region

#End Region

End Class
