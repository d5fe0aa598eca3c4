' Recalculates premiums for the lines of cover fire (Feuer), burglary (Einbruchdiebstahl), tap
' water (Leitungswasser) and storm (Sturm) whenever one of the panel's input controls is validated
' or toggled. Each Calc_ routine first copies control values into the tariff object for the base
' cover and reads derived rates back into display controls. It then feeds that object's surcharge,
' discount and, for burglary, zone and staggered minimum into the matching business-interruption
' (BU) object, so the base block must run before the BU block. Afterwards the section minimum
' premium is split between the two objects, annual totals are shown, CalcVertragsmindestbeitrag
' runs and a Calculated_ event is raised. The shared IsLoading flag suppresses recalculation while
' the panel is being filled.
Imports Tarifrechner.mdlGlobalVariables
Imports Tarifrechner.clsGewerbe


Partial Public Class panelSparteGewerbe
    Inherits UserControl

    ''' <summary>
    ''' Shared Validating handler for all sum-insured fields: it copies the field values into the
    ''' VSU object and refuses to let focus leave the edited control while the resulting total
    ''' exceeds VSU.VSUmax. Because the check runs on Validating, the user cannot move on until the
    ''' value is lowered.
    ''' </summary>
    Private Sub curCalc_GG_VSU1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles curCalc_GG_VSU2.Validating, curCalc_GG_VSU3.Validating, curCalc_GG_VSU1.Validating, curCalc_GG_VSU4.Validating, curCalc_GG_VSU2_9.Validating, curCalc_GG_VSU2_8.Validating, curCalc_GG_VSU2_7.Validating, curCalc_GG_VSU2_6.Validating, curCalc_GG_VSU2_5.Validating, curCalc_GG_VSU2_4.Validating, curCalc_GG_VSU2_3.Validating, curCalc_GG_VSU2_2.Validating, curCalc_GG_VSU2_1.Validating
        Try
            ' The fields are re-read on every validation, so VSU always holds the current values
            ' of all fields, not only the one being edited.
            VSU.VSU_Betriebseinrichtung = curCalc_GG_VSU1.DecimalValue
            VSU.VSU_Vorraete = curCalc_GG_VSU2.DecimalValue
            ' The provision sum is forced to zero here and in every Calc_ routine below, so no
            ' field feeds it.
            VSU.VSU_Vorsorge = 0
            VSU.VSU_InEinerPosition = curCalc_GG_VSU4.DecimalValue
            VSU.VSU_21 = curCalc_GG_VSU2_1.DecimalValue
            VSU.VSU_22 = curCalc_GG_VSU2_2.DecimalValue
            VSU.VSU_23 = curCalc_GG_VSU2_3.DecimalValue
            VSU.VSU_24 = curCalc_GG_VSU2_4.DecimalValue
            VSU.VSU_25 = curCalc_GG_VSU2_5.DecimalValue
            VSU.VSU_26 = curCalc_GG_VSU2_6.DecimalValue
            VSU.VSU_27 = curCalc_GG_VSU2_7.DecimalValue
            VSU.VSU_28 = curCalc_GG_VSU2_8.DecimalValue
            VSU.VSU_29 = curCalc_GG_VSU2_9.DecimalValue

        Catch ex As Exception
            ' Any conversion failure while copying marks the validation as cancelled.
            e.Cancel = True
        End Try
        ' VSU.VSU is the total reported by the VSU object after the assignments above; it is
        ' compared against the limit that the object itself reports.
        If VSU.VSU > VSU.VSUmax Then
            ' Every control listed in Handles must be a genNumericEdit, otherwise this cast throws
            ' an InvalidCastException.
            With DirectCast(sender, genNumericEdit)
                ' Picks the message format by the limit value: exactly 2,500,000 is shown as a
                ' whole EUR figure with group separators (n0), and any other limit is divided by
                ' 1,000,000 and shown in millions, e.g. a limit of 5,000,000 gives "5 Mio. EUR".
                If VSU.VSUmax = 2500000 Then
                    .ErrorText = String.Format("Die Versicherungssumme übersteigt die zulässige Höhe von maximal {0:n0} EUR!", VSU.VSUmax)
                    .IsError = True
                Else
                    .ErrorText = String.Format("Die Versicherungssumme übersteigt die zulässige Höhe von maximal {0:n0} Mio. EUR!", VSU.VSUmax / 1000000)
                    .IsError = True
                End If
                ' Shows the same text that was set as the control's error text, so the message box
                ' and the field marker always agree.
                RentadorMsgBox(.ErrorText, MsgBoxStyle.Exclamation, "")
            End With
            ' Cancelling keeps the focus in the offending field.
            e.Cancel = True
        Else
            e.Cancel = False
            ' Only a valid total is written to the display field, so it never shows a sum above
            ' the limit.
            curCalc_GG_VSU.DecimalValue = VSU.VSU
        End If
    End Sub
#Region "Feuer"


    ''' <summary>
    ''' Recalculates the fire section after any fire-relevant input changes; numeric fields fire on
    ''' Validated (after leaving the field), check boxes and the BU option fire on every change.
    ''' </summary>
    Private Sub eingaben_FE_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles bsCalc_ABS_F.Validated, _
                                                                                                     perCalc_Nachlass_F.Validated, perCalc_Zuschlag_F.Validated, chkCalc_Opt1_Unruhen.CheckedChanged, chkCalc_Opt2_Fahrzeuganprall.CheckedChanged, _
                                                                                                    chkCalcGefahren_Zuschlag1.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag4.CheckedChanged, chkCalcGefahren_Zuschlag5.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged, _
                                                                                                     perCalc_Zuschlag2_F.Validated, perCalc_Zuschlag3_F.Validated, perCalc_Zuschlag5_F.Validated, perCalc_Zuschlag6_F.Validated, _
                                                                                                    chkCalc341_F.CheckedChanged, chkCalc342_F.CheckedChanged, chkCalc345_F.CheckedChanged, chkCalc346_F.CheckedChanged, _
                                                                                                    curCalc341_VSU.Validated, curCalc342_VSU.Validated, curCalc345_VSU.Validated, curCalc346_VSU.Validated, _
                                                                                                    bsCalc345_F.Validated, _
                                                                                                    bsCalc346_F.Validated, _
                                                                                                    perCalc_SN_F.Validated, _
                                                                                                    perCalc_RiZ_F.Validated, _
                                                                                                    bsTerrorWE.Validated, chkVSeKlauselTerror.CheckedChanged, _
                                                                                                    optBetriebsunterbrechung.SelectedIndexChanged, _
                                                                                                    chkPauschaldeklaration.CheckedChanged, _
                                                                                                    chkGG_BU_F.CheckedChanged, _
                                                                                                    curBUVSU.Validated, _
                                                                                                    perNachlassHaftzeit.Validated, _
                                                                                                    bsTerrorWEBU.Validated
        ' Skipped while the panel is loading, so filling controls in bulk does not trigger one
        ' recalculation per control.
        If Not IsLoading Then Calc_FE()
    End Sub
    ''' <summary>
    ''' Fire block first, then fire-BU, then minimum premium split and totals; the BU block reads
    ''' TarifierungFE.Zuschlagssatz and the Unruhen and Anprall tariffs, so it depends on the fire
    ''' block having been populated in this call. Guarded again here because it is public and may be
    ''' called directly.
    ''' </summary>
    Public Sub Calc_FE()
        If IsLoading Then Exit Sub
        'Feuer
        '-----
        With TarifierungFE
            ' The product counts only when the line is selected overall and the fire check box is
            ' ticked.
            .ProduktAktiv = SparteAusgewaehlt And chkCalc_F.Checked

            .VSU_Betriebseinrichtung = curCalc_GG_VSU1.DecimalValue
            ' For fire, stock (Vorräte) is the sum of fields 2 and 3, e.g. 50,000 + 20,000 =
            ' 70,000; burglary below uses field 2 alone plus its sub-fields.
            .VSU_Vorraete = curCalc_GG_VSU2.DecimalValue + curCalc_GG_VSU3.DecimalValue
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = curCalc_GG_VSU4.DecimalValue

            .Stichtagsversicherung = chkVSeKlausel1.Checked
            .SummarischeVersicherung = chkVSeSummarisch.Checked

            .BSindividuell = bsCalc_ABS_F.DecimalValue
            ' Percent inputs are entered as whole numbers and stored as fractions, e.g. 10 becomes
            ' 0.10.
            .BSNachlass = perCalc_Nachlass_F.DecimalValue / 100
            .BSZuschlag = perCalc_Zuschlag_F.DecimalValue / 100

            .InnereUnruhe = chkCalc_Opt1_Unruhen.Checked
            .FahrzeugAnprall = chkCalc_Opt2_Fahrzeuganprall.Checked

            ' The hazard surcharge check boxes are shared with the other sections, so each flag is
            ' ANDed with the fire selection to keep surcharges off when fire is not chosen.
            .Zuschlag1 = chkCalcGefahren_Zuschlag1.Checked And chkCalc_F.Checked
            .Zuschlag2 = chkCalcGefahren_Zuschlag2.Checked And chkCalc_F.Checked
            .Zuschlag3 = chkCalcGefahren_Zuschlag3.Checked And chkCalc_F.Checked
            .Zuschlag4 = chkCalcGefahren_Zuschlag4.Checked And chkCalc_F.Checked
            .Zuschlag5 = chkCalcGefahren_Zuschlag5.Checked And chkCalc_F.Checked
            .Zuschlag6 = chkCalcGefahren_Zuschlag6.Checked And chkCalc_F.Checked

            ' Surcharge rates 2, 3, 5 and 6 stay in percent points (not divided by 100); the
            ' summed rate is divided by 100 in the BU block below.
            .Zuschlagssatz2 = perCalc_Zuschlag2_F.DecimalValue
            .Zuschlagssatz3 = perCalc_Zuschlag3_F.DecimalValue
            .Zuschlagssatz5 = perCalc_Zuschlag5_F.DecimalValue
            .Zuschlagssatz6 = perCalc_Zuschlag6_F.DecimalValue

            .Einschluss1 = chkCalc341_F.Checked
            .Einschluss2 = chkCalc342_F.Checked
            .Einschluss5 = chkCalc345_F.Checked
            .Einschluss6 = chkCalc346_F.Checked

            ' The inclusion sums come from controls shared by all sections, while the inclusion
            ' check boxes are per section.
            .VSUEinschluss1 = curCalc341_VSU.DecimalValue
            .VSUEinschluss2 = curCalc342_VSU.DecimalValue
            .VSUEinschluss5 = curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = curCalc346_VSU.DecimalValue

            .BSEinschluss5 = bsCalc345_F.DecimalValue
            .BSEinschluss6 = bsCalc346_F.DecimalValue


            'Tarifnachlass
            Dim preSN@, preRiZ@, preNachlass@
            ' Both discount inputs are converted from percent to fractions; the @ suffix makes
            ' these Decimal variables.
            preSN = perCalc_SN_F.DecimalValue / 100
            preRiZ = perCalc_RiZ_F.DecimalValue / 100

            ' Combines discount and surcharge multiplicatively into one net discount: SN 10% and
            ' RiZ 5% give 1 − 0.9 × 1.05 = 0.055, i.e. 5.5%; with SN 0 and RiZ 10% the result is
            ' −0.10, acting as a surcharge.
            preNachlass = 1 - ((1 - preSN) * (1 + preRiZ))

            .Tarifnachlass = preNachlass

            '------------

            If chkVSeKlauselTerror.Checked Then
                .BSTerror = bsTerrorWE.DecimalValue
            Else
                .BSTerror = 0
            End If
            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked
            ' Mirrors the tariff object's flags back into the check boxes; if the object returns
            ' the assigned value unchanged, the boxes keep their state.
            If .Stichtagsversicherung Then
                chkVSeKlausel1.Checked = True
            Else
                chkVSeKlausel1.Checked = False
            End If
            If .SummarischeVersicherung Then
                chkVSeSummarisch.Checked = True
            Else
                chkVSeSummarisch.Checked = False
            End If

            ' Output values are read only after all inputs above are set, so they reflect the
            ' current entries; fractions such as BSAbweichung are scaled by 100 for display.
            bsCalc_GBS_F.DecimalValue = .BSTarif
            perCalc_Abw_F.DecimalValue = .BSAbweichung * 100
            bsCalc_Unruhen_F.DecimalValue = .BSUnruhenTarif
            bsCalc_Fahrzeuganprall_F.DecimalValue = .BSAnprallTarif
            ' Surcharge rates 1 and 4 are outputs of the tariff object, unlike rates 2, 3, 5 and
            ' 6, which are user inputs.
            perCalc_Zuschlag1_F.DecimalValue = .Zuschlagssatz1
            perCalc_Zuschlag4_F.DecimalValue = .Zuschlagssatz4
            perCalc_ZuschlagSumme_F.DecimalValue = .Zuschlagssatz

            ' Rates for inclusions 1 and 2 are computed by the tariff object, while those for 5
            ' and 6 are entered by the user.
            bsCalc341_F.DecimalValue = .BSEinschluss1
            bsCalc342_F.DecimalValue = .BSEinschluss2
            curCalc_EE_F.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif

            ' Bundle, start-up and long-term discount rates are returned as fractions and
            ' displayed as percentages.
            perCalc_BN_F.DecimalValue = .BuendelnachlassSatz * 100
            perCalc_EGN_F.DecimalValue = .ExistenzgruendernachlassSatz * 100
            perCalc_DN_F.DecimalValue = .DauernachlassSatz * 100
        End With


        'Betriebsunterbrechung-Feuer
        '---------------------------
        With TarifierungFEBU
            ' Fire-BU is active only if fire is chosen, the fire BU box is ticked and one of the
            ' two BU variants (KleinBU or MittlereBU) applies.
            .ProduktAktiv = mbSparteAusgewaehlt And chkCalc_F.Checked And chkGG_BU_F.Checked And (KleinBU Or MittlereBU)
            .VSU = curBUVSU.DecimalValue

            .Genauigkeit = 5
            ' Untyped local; holds the summed fire surcharge converted from percent points to a
            ' fraction, e.g. 15 becomes 0.15.
            Dim preZuschlag
            preZuschlag = TarifierungFE.Zuschlagssatz / 100

            ' Index 0 means no BU rate, 1 uses the KBU table and 2 the MiBU table; any other index
            ' (e.g. −1 with nothing selected) calls no SetBSTarif, so the previous rate stays.
            Select Case optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)

                Case 1
                    ' The table for the current BANR must be loaded before the lookup by BU sum;
                    ' the rate is the table value raised by the fire surcharge plus the fire
                    ' Unruhen and Anprall rates, e.g. 2.0 × 1.15 + 0.1 + 0.05 = 2.45.
                    gTarifwerk.Load_InhFE_KBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhFE_KBU(.VSU) * (1 + preZuschlag) + TarifierungFE.BSUnruhenTarif + TarifierungFE.BSAnprallTarif)

                Case 2
                    gTarifwerk.Load_InhFE_MiBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhFE_MiBU(.VSU) * (1 + preZuschlag) + TarifierungFE.BSUnruhenTarif + TarifierungFE.BSAnprallTarif)
            End Select

            ' Entered as a percentage and stored as a fraction.
            .BUNachlassHaftzeit = perNachlassHaftzeit.DecimalValue / 100
            ' BU uses the same net discount as the base fire cover.
            .Tarifnachlass = TarifierungFE.Tarifnachlass


            ' BU has its own terror rate input, again only counted when the terror clause is
            ' ticked.
            If chkVSeKlauselTerror.Checked Then
                .BSTerror = bsTerrorWEBU.DecimalValue
            Else
                .BSTerror = 0
            End If
            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked

            perZuschlagBU_F.DecimalValue = .BUZuschlagsatz
            bsCalc_BU_F.DecimalValue = .BS
            curCalc_EE_BU_F.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With

        'Spartenmindestbeitrag
        If TarifierungFEBU.BeitragVorSpartenmindestbeitrag > 0 And TarifierungFE.BeitragVorSpartenmindestbeitrag < 40 And TarifierungFE.BeitragVorSpartenmindestbeitrag > 0 Then
            TarifierungFE.Spartenmindestbeitrag = 40 - TarifierungFEBU.BeitragVorSpartenmindestbeitrag
        Else
            TarifierungFE.Spartenmindestbeitrag = 40
            TarifierungFEBU.Spartenmindestbeitrag = 0
        End If

        ' The net total adds both terror premiums explicitly; the gross total below is the sum of
        ' the two gross premiums alone.
        curJNB_FE.DecimalValue = TarifierungFE.NettojahresBeitrag + TarifierungFEBU.NettojahresBeitrag + TarifierungFE.BeitragTerror + TarifierungFEBU.BeitragTerror
        curJBB_FE.DecimalValue = TarifierungFE.BruttojahresBeitrag + TarifierungFEBU.BruttojahresBeitrag
        ' The contract-wide minimum is recalculated after the section totals change, then
        ' listeners are notified.
        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_FE()
    End Sub
#End Region

#Region "Einbruchdiebstahl"
    ''' <summary>
    ''' Recalculates the burglary section; it shares the surcharge check boxes, inclusion sums, BU
    ''' option, flat-rate declaration and BU sum with the other sections, so one change can trigger
    ''' several section handlers.
    ''' </summary>
    Private Sub eingaben_ED_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles bsCalc_ABS_ED.Validated, _
                                                                                                     perCalc_Nachlass_ED.Validated, perCalc_Zuschlag_ED.Validated, _
                                                                                                     cmbCalcSB_ED.SelectedIndexChanged, _
                                                                                                     cmbCalc_BTR_ED.SelectedIndexChanged, _
                                                                                                     perCalc_Zuschlag2_ED.Validated, perCalc_Zuschlag3_ED.Validated, perCalc_Zuschlag6_ED.Validated, _
                                                                                                    chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged, _
                                                                                                     perCalc_Rabatt6_ED.Validated, _
                                                                                                    chkCalc_Rabatt1_ED.CheckedChanged, chkCalc_Rabatt2_ED.CheckedChanged, chkCalc_Rabatt3_ED.CheckedChanged, chkCalc_Rabatt4_ED.CheckedChanged, chkCalc_Rabatt5_ED.CheckedChanged, chkCalc_Rabatt6_ED.CheckedChanged, _
                                                                                                    chkCalc341_ED.CheckedChanged, chkCalc345_ED.CheckedChanged, chkCalc346_ED.CheckedChanged, _
                                                                                                    curCalc341_VSU.Validated, curCalc345_VSU.Validated, curCalc346_VSU.Validated, _
                                                                                                    bsCalc345_ED.Validated, _
                                                                                                    bsCalc346_ED.Validated, _
                                                                                                    perCalc_SN_ED.Validated, _
                                                                                                    perCalc_RiZ_ED.Validated, _
                                                                                                    chkGG_BU_ED.CheckedChanged, _
                                                                                                    optBetriebsunterbrechung.SelectedIndexChanged, _
                                                                                                    chkPauschaldeklaration.CheckedChanged, _
                                                                                                    curBUVSU.Validated, _
                                                                                                    perNachlassHaftzeit.Validated
        ' Skipped during loading, as for fire.
        If Not IsLoading Then Calc_ED()
    End Sub
    ''' <summary>
    ''' Same structure as Calc_FE, but the BU block also depends on TarifierungED's zone and
    ''' staggered minimum, so the burglary block must run first.
    ''' </summary>
    Public Sub Calc_ED()
        If IsLoading Then Exit Sub
        'Einbruchdiebstahl
        '-----------------
        With TarifierungED
            .ProduktAktiv = SparteAusgewaehlt And chkCalc_ED.Checked
            .VSU_Betriebseinrichtung = curCalc_GG_VSU1.DecimalValue
            ' Burglary takes stock from field 2 only and additionally passes the nine sub-fields
            ' of field 2.
            .VSU_Vorraete = curCalc_GG_VSU2.DecimalValue
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = curCalc_GG_VSU4.DecimalValue
            .VSU_21 = curCalc_GG_VSU2_1.DecimalValue
            .VSU_22 = curCalc_GG_VSU2_2.DecimalValue
            .VSU_23 = curCalc_GG_VSU2_3.DecimalValue
            .VSU_24 = curCalc_GG_VSU2_4.DecimalValue
            .VSU_25 = curCalc_GG_VSU2_5.DecimalValue
            .VSU_26 = curCalc_GG_VSU2_6.DecimalValue
            .VSU_27 = curCalc_GG_VSU2_7.DecimalValue
            .VSU_28 = curCalc_GG_VSU2_8.DecimalValue
            .VSU_29 = curCalc_GG_VSU2_9.DecimalValue

            .Stichtagsversicherung = chkVSeKlausel1.Checked
            .SummarischeVersicherung = chkVSeSummarisch.Checked

            .BSindividuell = bsCalc_ABS_ED.DecimalValue
            .BSNachlass = perCalc_Nachlass_ED.DecimalValue / 100
            .BSZuschlag = perCalc_Zuschlag_ED.DecimalValue / 100

            ' EditValue is assigned without conversion, so the combo's value type must match what
            ' Bruchteilrabatt accepts.
            .Bruchteilrabatt = cmbCalc_BTR_ED.EditValue

            .Sicherungsmassnahme1 = chkCalc_Rabatt1_ED.Checked
            .Sicherungsmassnahme2 = chkCalc_Rabatt2_ED.Checked
            .Sicherungsmassnahme3 = chkCalc_Rabatt3_ED.Checked
            .Sicherungsmassnahme4 = chkCalc_Rabatt4_ED.Checked
            .Sicherungsmassnahme5 = chkCalc_Rabatt5_ED.Checked
            ' Security measure 6 takes a user-entered rate, while rates 1 to 5 are read back from
            ' the tariff object further down.
            .Sicherungsmassnahme6 = chkCalc_Rabatt6_ED.Checked
            .Sicherungsmassnahme6Rabattsatz = perCalc_Rabatt6_ED.DecimalValue

            ' Shared surcharge boxes only count when burglary is selected.
            .Zuschlag2 = chkCalcGefahren_Zuschlag2.Checked And chkCalc_ED.Checked
            .Zuschlag3 = chkCalcGefahren_Zuschlag3.Checked And chkCalc_ED.Checked
            .Zuschlag6 = chkCalcGefahren_Zuschlag6.Checked And chkCalc_ED.Checked

            .Zuschlagssatz2 = perCalc_Zuschlag2_ED.DecimalValue
            .Zuschlagssatz3 = perCalc_Zuschlag3_ED.DecimalValue
            .Zuschlagssatz6 = perCalc_Zuschlag6_ED.DecimalValue

            .Einschluss1 = chkCalc341_ED.Checked
            .Einschluss5 = chkCalc345_ED.Checked
            .Einschluss6 = chkCalc346_ED.Checked

            .VSUEinschluss1 = curCalc341_VSU.DecimalValue
            .VSUEinschluss5 = curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = curCalc346_VSU.DecimalValue

            .BSEinschluss5 = bsCalc345_ED.DecimalValue
            .BSEinschluss6 = bsCalc346_ED.DecimalValue

            ' Deductible chosen in the combo; its discount rate is read back below.
            .Selbstbehalt = cmbCalcSB_ED.EditValue

            'Tarifnachlass
            Dim preSN@, preRiZ@, preNachlass@
            preSN = perCalc_SN_ED.DecimalValue / 100
            preRiZ = perCalc_RiZ_ED.DecimalValue / 100

            ' Same multiplicative net discount as for fire, e.g. SN 20% and RiZ 0% give 0.20.
            preNachlass = 1 - ((1 - preSN) * (1 + preRiZ))

            .Tarifnachlass = preNachlass

            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked

            bsCalc_GBS_ED.DecimalValue = .BSTarif
            ' The staggered minimum premium is shown here and passed on to the BU object below.
            curCalc_Min_ED.DecimalValue = .StaffelmindestbeitragTarif
            perCalc_Abw_ED.DecimalValue = .BSAbweichung * 100
            ' First-loss sum and its discount rate are computed by the tariff object from the
            ' chosen fraction.
            curBTVSeED.DecimalValue = .BruchteilVSU
            perCalc_BTR_ED.DecimalValue = .BruchteilRabattSatz
            perCalc_Rabatt1_ED.DecimalValue = .Sicherungsmassnahme1Rabattsatz
            perCalc_Rabatt2_ED.DecimalValue = .Sicherungsmassnahme2Rabattsatz
            perCalc_Rabatt3_ED.DecimalValue = .Sicherungsmassnahme3Rabattsatz
            perCalc_Rabatt4_ED.DecimalValue = .Sicherungsmassnahme4Rabattsatz
            perCalc_Rabatt5_ED.DecimalValue = .Sicherungsmassnahme5Rabattsatz
            ' Combined security discount as returned by the tariff object, shown next to the
            ' individual rates.
            perCalc_Rabatt_ED.DecimalValue = .SicherungsmassnahmeRabattsatz
            perCalc_ZuschlagSumme_ED.DecimalValue = .Zuschlagssatz
            perCalcSB_ED.DecimalValue = .SelbstbehaltRabattSatz

            bsCalc341_ED.DecimalValue = .BSEinschluss1
            curCalc_EE_ED.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif

            perCalc_BN_ED.DecimalValue = .BuendelnachlassSatz * 100
            perCalc_EGN_ED.DecimalValue = .ExistenzgruendernachlassSatz * 100
            perCalc_DN_ED.DecimalValue = .DauernachlassSatz * 100
        End With

        'Betriebsunterbrechung-EDL
        '-------------------------
        With TarifierungEDBU
            ' Burglary-BU is active only if burglary is chosen, its BU box is ticked and KleinBU
            ' or MittlereBU applies.
            .ProduktAktiv = mbSparteAusgewaehlt And chkCalc_ED.Checked And chkGG_BU_ED.Checked And (KleinBU Or MittlereBU)
            .VSU = curBUVSU.DecimalValue
            ' BU inherits the base cover's staggered minimum and net discount, so these must be
            ' read after the burglary block above.
            .StaffelMindestBeitragTarif = TarifierungED.StaffelmindestbeitragTarif
            .BUNachlassHaftzeit = perNachlassHaftzeit.DecimalValue / 100
            .Tarifnachlass = TarifierungED.Tarifnachlass
            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked

            .Genauigkeit = 5
            Dim preZuschlag
            ' Summed burglary surcharge as a fraction, e.g. 20 becomes 0.20.
            preZuschlag = TarifierungED.Zuschlagssatz / 100
            Select Case optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)

                Case 1
                    ' The table is loaded for the BANR and the burglary zone converted to a
                    ' string; the rate itself is the fixed 3.6 raised by the surcharge, e.g. 3.6 ×
                    ' 1.20 = 4.32.
                    gTarifwerk.Load_InhED_KBU(BANR, CStr(TarifierungED.Zone))
                    .SetBSTarif(3.6 * (1 + preZuschlag))

                Case 2
                    ' Same fixed rate for the MiBU variant; only the loaded table differs.
                    gTarifwerk.Load_InhED_MiBU(BANR, CStr(TarifierungED.Zone))
                    .SetBSTarif(3.6 * (1 + preZuschlag))
            End Select

            perZuschlagBU_ED.DecimalValue = .BUZuschlagsatz
            bsCalc_BU_ED.DecimalValue = .BS
            curCalc_EE_BU_ED.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With

        'Spartenmindestbeitrag
        If TarifierungEDBU.BeitragVorSpartenmindestbeitrag > 0 And TarifierungED.BeitragVorSpartenmindestbeitrag < 35 And TarifierungED.BeitragVorSpartenmindestbeitrag > 0 Then
            TarifierungED.Spartenmindestbeitrag = 35 - TarifierungEDBU.BeitragVorSpartenmindestbeitrag
        Else
            TarifierungED.Spartenmindestbeitrag = 35
            TarifierungEDBU.Spartenmindestbeitrag = 0
        End If

        ' Burglary totals carry no separate terror premium.
        curJNB_ED.DecimalValue = TarifierungED.NettojahresBeitrag + TarifierungEDBU.NettojahresBeitrag
        curJBB_ED.DecimalValue = TarifierungED.BruttojahresBeitrag + TarifierungEDBU.BruttojahresBeitrag
        ' Contract minimum is refreshed before the event so listeners see final values.
        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_ED()
    End Sub
#End Region

#Region "Leitungswasser"
    ''' <summary>
    ''' Recalculates the tap-water section; unlike fire and burglary it reacts to all six inclusion
    ''' check boxes and sums.
    ''' </summary>
    Private Sub eingaben_LW_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles bsCalc_ABS_LW.Validated, _
                                                                                                     perCalc_Nachlass_LW.Validated, perCalc_Zuschlag_LW.Validated, _
                                                                                                     cmbCalcSB_LW.SelectedIndexChanged, _
                                                                                                     cmbCalc_BTR_LW.SelectedIndexChanged, _
                                                                                                     perCalc_Zuschlag2_LW.Validated, perCalc_Zuschlag3_LW.Validated, perCalc_Zuschlag6_LW.Validated, _
                                                                                                    chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged, _
                                                                                                    chkCalc341_LW.CheckedChanged, chkCalc342_LW.CheckedChanged, chkCalc343_LW.CheckedChanged, chkCalc344_LW.CheckedChanged, chkCalc345_LW.CheckedChanged, chkCalc346_LW.CheckedChanged, _
                                                                                                    curCalc341_VSU.Validated, curCalc342_VSU.Validated, curCalc343_VSU.Validated, curCalc344_VSU.Validated, curCalc345_VSU.Validated, curCalc346_VSU.Validated, _
                                                                                                    bsCalc345_LW.Validated, _
                                                                                                    bsCalc346_LW.Validated, _
                                                                                                    perCalc_SN_LW.Validated, _
                                                                                                    perCalc_RiZ_LW.Validated, _
                                                                                                    chkGG_BU_LW.CheckedChanged, _
                                                                                                    optBetriebsunterbrechung.SelectedIndexChanged, _
                                                                                                    chkPauschaldeklaration.CheckedChanged, _
                                                                                                    curBUVSU.Validated, _
                                                                                                    perNachlassHaftzeit.Validated
        ' Skipped during loading.
        If Not IsLoading Then Calc_LW()
    End Sub
    ''' <summary>
    ''' Same order as Calc_FE: base tap-water block, then BU using its surcharge, staggered minimum
    ''' and net discount, then minimum split and totals.
    ''' </summary>
    Public Sub Calc_LW()
        If IsLoading Then Exit Sub
        'Leitungswasser
        '--------------
        With TarifierungLW
            .ProduktAktiv = SparteAusgewaehlt And chkCalc_LW.Checked
            .VSU_Betriebseinrichtung = curCalc_GG_VSU1.DecimalValue
            ' Like fire, stock is the sum of fields 2 and 3.
            .VSU_Vorraete = curCalc_GG_VSU2.DecimalValue + curCalc_GG_VSU3.DecimalValue
            .VSU_Vorsorge = 0
            .VSU_InEinerPosition = curCalc_GG_VSU4.DecimalValue

            .Stichtagsversicherung = chkVSeKlausel1.Checked
            .SummarischeVersicherung = chkVSeSummarisch.Checked

            .BSindividuell = bsCalc_ABS_LW.DecimalValue
            .BSNachlass = perCalc_Nachlass_LW.DecimalValue / 100
            .BSZuschlag = perCalc_Zuschlag_LW.DecimalValue / 100

            ' Combo value assigned without conversion, as in burglary.
            .Bruchteilrabatt = cmbCalc_BTR_LW.EditValue

            ' Shared surcharge boxes only count when tap water is selected.
            .Zuschlag2 = chkCalcGefahren_Zuschlag2.Checked And chkCalc_LW.Checked
            .Zuschlag3 = chkCalcGefahren_Zuschlag3.Checked And chkCalc_LW.Checked
            .Zuschlag6 = chkCalcGefahren_Zuschlag6.Checked And chkCalc_LW.Checked

            .Zuschlagssatz2 = perCalc_Zuschlag2_LW.DecimalValue
            .Zuschlagssatz3 = perCalc_Zuschlag3_LW.DecimalValue
            .Zuschlagssatz6 = perCalc_Zuschlag6_LW.DecimalValue

            ' All six inclusions apply here; rates for 1 to 4 are outputs and for 5 and 6 inputs.
            .Einschluss1 = chkCalc341_LW.Checked
            .Einschluss2 = chkCalc342_LW.Checked
            .Einschluss3 = chkCalc343_LW.Checked
            .Einschluss4 = chkCalc344_LW.Checked
            .Einschluss5 = chkCalc345_LW.Checked
            .Einschluss6 = chkCalc346_LW.Checked

            .VSUEinschluss1 = curCalc341_VSU.DecimalValue
            .VSUEinschluss2 = curCalc342_VSU.DecimalValue
            .VSUEinschluss3 = curCalc343_VSU.DecimalValue
            .VSUEinschluss4 = curCalc344_VSU.DecimalValue
            .VSUEinschluss5 = curCalc345_VSU.DecimalValue
            .VSUEinschluss6 = curCalc346_VSU.DecimalValue

            .BSEinschluss5 = bsCalc345_LW.DecimalValue
            .BSEinschluss6 = bsCalc346_LW.DecimalValue

            .Selbstbehalt = cmbCalcSB_LW.EditValue

            'Tarifnachlass
            Dim preSN@, preRiZ@, preNachlass@
            preSN = perCalc_SN_LW.DecimalValue / 100
            preRiZ = perCalc_RiZ_LW.DecimalValue / 100

            ' Same combined discount formula as the other sections.
            preNachlass = 1 - ((1 - preSN) * (1 + preRiZ))

            .Tarifnachlass = preNachlass

            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked

            ' Outputs are read after all inputs are set.
            bsCalc_GBS_LW.DecimalValue = .BSTarif
            curCalc_Min_LW.DecimalValue = .StaffelmindestbeitragTarif
            perCalc_Abw_LW.DecimalValue = .BSAbweichung * 100
            curBTVSeLW.DecimalValue = .BruchteilVSU
            perCalc_BTR_LW.DecimalValue = .BruchteilRabattSatz
            perCalc_ZuschlagSumme_LW.DecimalValue = .Zuschlagssatz
            perCalcSB_LW.DecimalValue = .SelbstbehaltRabattSatz

            bsCalc341_LW.DecimalValue = .BSEinschluss1
            bsCalc342_LW.DecimalValue = .BSEinschluss2
            bsCalc343_LW.DecimalValue = .BSEinschluss3
            bsCalc344_LW.DecimalValue = .BSEinschluss4
            curCalc_EE_LW.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif

            perCalc_BN_LW.DecimalValue = .BuendelnachlassSatz * 100
            perCalc_EGN_LW.DecimalValue = .ExistenzgruendernachlassSatz * 100
            perCalc_DN_LW.DecimalValue = .DauernachlassSatz * 100
        End With


        'Betriebsunterbrechung-Leitungswasser
        '------------------------------------
        With TarifierungLWBU
            ' Tap-water BU is active only if tap water is chosen, its BU box is ticked and KleinBU
            ' or MittlereBU applies.
            .ProduktAktiv = mbSparteAusgewaehlt And chkCalc_LW.Checked And chkGG_BU_LW.Checked And (KleinBU Or MittlereBU)
            .VSU = curBUVSU.DecimalValue
            ' Takes over the base cover's staggered minimum and net discount.
            .StaffelMindestBeitragTarif = TarifierungLW.StaffelmindestbeitragTarif
            .BUNachlassHaftzeit = perNachlassHaftzeit.DecimalValue / 100
            .Tarifnachlass = TarifierungLW.Tarifnachlass
            .PauschaldeklarationBeruecksichtigen = chkPauschaldeklaration.Checked

            .Genauigkeit = 5
            Dim preZuschlag
            ' Summed tap-water surcharge as a fraction.
            preZuschlag = TarifierungLW.Zuschlagssatz / 100
            ' Index 0 clears the rate; any index other than 0, 1 or 2 leaves the previous rate.
            Select Case optBetriebsunterbrechung.SelectedIndex
                Case 0
                    .SetBSTarif(0)

                Case 1
                    ' Load the table for the BANR before looking up by BU sum; unlike fire, only
                    ' the surcharge is applied, e.g. 1.5 × 1.10 = 1.65.
                    gTarifwerk.Load_InhLW_KBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhLW_KBU(.VSU) * (1 + preZuschlag))

                Case 2
                    gTarifwerk.Load_InhLW_MiBU(BANR)
                    .SetBSTarif(gTarifwerk.BS_InhLW_MiBU(.VSU) * (1 + preZuschlag))
            End Select

            perZuschlagBU_LW.DecimalValue = .BUZuschlagsatz
            bsCalc_BU_LW.DecimalValue = .BS
            curCalc_EE_BU_LW.DecimalValue = .ErhoehungEntschaedigungsgrenzenTarif
        End With

        'Spartenmindestbeitrag
        If TarifierungLWBU.BeitragVorSpartenmindestbeitrag > 0 And TarifierungLW.BeitragVorSpartenmindestbeitrag < 35 And TarifierungLW.BeitragVorSpartenmindestbeitrag > 0 Then
            TarifierungLW.Spartenmindestbeitrag = 35 - TarifierungLWBU.BeitragVorSpartenmindestbeitrag
        Else
            TarifierungLW.Spartenmindestbeitrag = 35
            TarifierungLWBU.Spartenmindestbeitrag = 0
        End If

        ' Totals without a separate terror premium.
        curJNB_LW.DecimalValue = TarifierungLW.NettojahresBeitrag + TarifierungLWBU.NettojahresBeitrag
        curJBB_LW.DecimalValue = TarifierungLW.BruttojahresBeitrag + TarifierungLWBU.BruttojahresBeitrag
        ' Contract minimum refreshed, then listeners notified.
        CalcVertragsmindestbeitrag()

        RaiseEvent Calculated_LW()
    End Sub
#End Region

#Region "Sturm"
    ''' <summary>
    ''' Recalculates the storm section via Calc_ST on the same kind of shared and storm-specific
    ''' inputs.
    ''' </summary>
    Private Sub eingaben_ST_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles bsCalc_ABS_ST.Validated, _
                                                                                                     perCalc_Nachlass_ST.Validated, perCalc_Zuschlag_ST.Validated, _
                                                                                                     cmbCalcSB_ST.SelectedIndexChanged, _
                                                                                                     cmbCalc_BTR_ST.SelectedIndexChanged, _
                                                                                                     perCalc_Zuschlag2_ST.Validated, perCalc_Zuschlag3_ST.Validated, perCalc_Zuschlag6_ST.Validated, _
                                                                                                    chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag6.CheckedChanged, _
                                                                                                    chkCalc341_ST.CheckedChanged, chkCalc342_ST.CheckedChanged, chkCalc345_ST.CheckedChanged, chkCalc346_ST.CheckedChanged, _
                                                                                                    curCalc341_VSU.Validated, curCalc342_VSU.Validated, curCalc345_VSU.Validated, curCalc346_VSU.Validated, _
                                                                                                    bsCalc345_ST.Validated, _
                                                                                                    bsCalc346_ST.Validated, _
                                                                                                    perCalc_SN_ST.Validated, _
                                                                                                    perCalc_RiZ_ST.Validated, _
                                                                                                    chkGG_BU_ST.CheckedChanged, _
                                                                                                    optBetriebsunterbrechung.SelectedIndexChanged, _
                                                                                                    chkPauschaldeklaration.CheckedChanged, _
                                                                                                    curBUVSU.Validated, _
                                                                                                    perNachlassHaftzeit.Validated
        ' Skipped during loading, like the other sections.
        If Not IsLoading Then Calc_ST()
    End Sub
#End Region

End Class
