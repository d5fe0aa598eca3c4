' Checks the insurance-scope inputs of the commercial panel and clears the warning colours once
' the user corrects a flagged input. ValidateVersicherungsumfang goes through the sum insured, the
' perils, business interruption, surcharges, inclusions and business types in turn. It hands
' offending controls to ValidateText, ValidateCheckbox or SetValidationError and folds every
' result into one Boolean. The event handlers below work from the other side: they only ever reset
' a BackColor to White or Transparent, each when its own condition shows the input is now filled.
' The only state they share with the validator is the controls' background colour.
#Region "Imports"

Imports DevExpress.XtraEditors
#End Region

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

#Region "member"


    ''' <summary>
    ''' Sub-controls for the business types inside the premises; validation reads indexes 0 to
    ''' AnzBetriebsartenInnerhalb - 1, so the array must hold at least that many entries whenever
    ''' fire is checked and option 0 is selected.
    ''' </summary>
    Private marrBetriebsartenInnerhalb() As ucBetriebsart
    ''' <summary>
    ''' Counterpart for the neighbouring business types, read in the same way up to
    ''' AnzBetriebsartenNachbarschaft - 1.
    ''' </summary>
    Private marrBetriebsartenNachbarschaft() As ucBetriebsart
#End Region

#Region "Validierung"
    ''' <summary>
    ''' Returns True only if no check below fails. Most failing groups set isValid to False
    ''' directly, while others combine it with a callee's result. VB's And evaluates both operands,
    ''' so later checks and callees still run after an earlier failure, and every offending control
    ''' is passed on in one pass.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(Optional ByVal bShowMessage As Boolean = True) As Boolean
        Dim isValid As Boolean = True
        Dim errMsg As String = ""

        'versicherungsumfang
        If curCalc_GG_VSU.DecimalValue = Nothing Then
            ' The combined sum insured is tested, but all four part fields go to ValidateText.
            ' Comparing with Nothing in VB compares with the type's default value, so a numeric
            ' value of zero counts as empty here and throughout. ValidateText's return value is
            ' ignored; the explicit False below decides validity.
            ValidateText(curCalc_GG_VSU1)
            ValidateText(curCalc_GG_VSU2)
            ValidateText(curCalc_GG_VSU3)
            ValidateText(curCalc_GG_VSU4)
            isValid = False
        End If

        'gefahren
        If Not chkCalc_F.Checked And Not chkCalc_ED.Checked And Not chkCalc_LW.Checked And Not chkCalc_ST.Checked Then
            ValidateCheckbox(chkCalc_F, False)
            ValidateCheckbox(chkCalc_ED, False)
            ValidateCheckbox(chkCalc_LW, False)
            ValidateCheckbox(chkCalc_ST, False)
            isValid = False
        End If

        ' The business-interruption sum and its perils are required only when KleinBU or
        ' MittlereBU is set. Otherwise this whole group is skipped.
        If KleinBU Or MittlereBU Then
            ' Here ValidateText's own return value decides validity, unlike the calls above.
            isValid = isValid And ValidateText(curBU_VSU)

            If Not chkGG_BU_F.Checked And Not chkGG_BU_ED.Checked And Not chkGG_BU_LW.Checked And Not chkGG_BU_ST.Checked Then
                ValidateCheckbox(chkGG_BU_F, False)
                ValidateCheckbox(chkGG_BU_ED, False)
                ValidateCheckbox(chkGG_BU_LW, False)
                ValidateCheckbox(chkGG_BU_ST, False)
                isValid = False
            End If
        End If

        'übrige gefahren
        If TarifierungFE.KalkulationUngueltigBesondereGefahren Or _
        TarifierungED.KalkulationUngueltigBesondereGefahren Or _
        TarifierungLW.KalkulationUngueltigBesondereGefahren Or _
        TarifierungST.KalkulationUngueltigBesondereGefahren Then
            ' Runs only if any of the four tariff objects reports invalid special perils. A
            ' surcharge field is required only when its peril and the matching surcharge checkbox
            ' are both checked. Surcharge 5 exists for fire only.
            If chkCalc_F.Checked And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_F.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag2_F)
            If chkCalc_ED.Checked And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_ED.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag2_ED)
            If chkCalc_LW.Checked And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_LW.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag2_LW)
            If chkCalc_ST.Checked And chkCalcGefahren_Zuschlag2.Checked And perCalc_Zuschlag2_ST.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag2_ST)
            If chkCalc_F.Checked And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_F.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag3_F)
            If chkCalc_ED.Checked And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_ED.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag3_ED)
            If chkCalc_LW.Checked And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_LW.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag3_LW)
            If chkCalc_ST.Checked And chkCalcGefahren_Zuschlag3.Checked And perCalc_Zuschlag3_ST.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag3_ST)
            If chkCalc_F.Checked And chkCalcGefahren_Zuschlag5.Checked And perCalc_Zuschlag5_F.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag5_F)
            If chkCalc_F.Checked And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_F.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag6_F)
            If chkCalc_ED.Checked And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_ED.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag6_ED)
            If chkCalc_LW.Checked And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_LW.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag6_LW)
            If chkCalc_ST.Checked And chkCalcGefahren_Zuschlag6.Checked And perCalc_Zuschlag6_ST.DecimalValue = Nothing Then ValidateText(perCalc_Zuschlag6_ST)

            ' Validity fails whenever the block is entered, even if none of the lines above passed
            ' a control on.
            isValid = False
        End If

        'übrige einschlüsse
        If TarifierungFE.KalkulationUngueltigBesondereEinschl Or _
        TarifierungED.KalkulationUngueltigBesondereEinschl Or _
        TarifierungLW.KalkulationUngueltigBesondereEinschl Or _
        TarifierungST.KalkulationUngueltigBesondereEinschl Then

            ' Reverse of the pairing checked further down. Here an inclusion with at least one
            ' peril ticked needs a non-zero sum. Inclusion 342 has no ED peril, and 343 and 344
            ' have only LW.
            If (chkCalc341_F.Checked Or chkCalc341_ED.Checked Or chkCalc341_LW.Checked Or chkCalc341_ST.Checked) And
                curCalc341_VSU.DecimalValue = Nothing Then ValidateText(curCalc341_VSU)

            If (chkCalc342_F.Checked Or chkCalc342_LW.Checked Or chkCalc342_ST.Checked) And
                curCalc342_VSU.DecimalValue = Nothing Then ValidateText(curCalc342_VSU)

            If chkCalc343_LW.Checked And curCalc343_VSU.DecimalValue = Nothing Then ValidateText(curCalc343_VSU)
            If chkCalc344_LW.Checked And curCalc344_VSU.DecimalValue = Nothing Then ValidateText(curCalc344_VSU)

            If (chkCalc345_F.Checked Or chkCalc345_ED.Checked Or chkCalc345_LW.Checked Or chkCalc345_ST.Checked) And
                curCalc345_VSU.DecimalValue = Nothing Then ValidateText(curCalc345_VSU)

            If (chkCalc346_F.Checked Or chkCalc346_ED.Checked Or chkCalc346_LW.Checked Or chkCalc346_ST.Checked) And
                curCalc346_VSU.DecimalValue = Nothing Then ValidateText(curCalc346_VSU)

            ' Each ticked peril of inclusions 345 and 346 also needs its own value in the matching
            ' bs field.
            If chkCalc345_F.Checked And bsCalc345_F.DecimalValue = Nothing Then ValidateText(bsCalc345_F)
            If chkCalc345_ED.Checked And bsCalc345_ED.DecimalValue = Nothing Then ValidateText(bsCalc345_ED)
            If chkCalc345_LW.Checked And bsCalc345_LW.DecimalValue = Nothing Then ValidateText(bsCalc345_LW)
            If chkCalc345_ST.Checked And bsCalc345_ST.DecimalValue = Nothing Then ValidateText(bsCalc345_ST)

            If chkCalc346_F.Checked And bsCalc346_F.DecimalValue = Nothing Then ValidateText(bsCalc346_F)
            If chkCalc346_ED.Checked And bsCalc346_ED.DecimalValue = Nothing Then ValidateText(bsCalc346_ED)
            If chkCalc346_LW.Checked And bsCalc346_LW.DecimalValue = Nothing Then ValidateText(bsCalc346_LW)
            If chkCalc346_ST.Checked And bsCalc346_ST.DecimalValue = Nothing Then ValidateText(bsCalc346_ST)

            ' As with the special perils, entering this block alone makes the result invalid.
            isValid = False
        End If

        'eingeschlossene betriebsarten
        If curCalc341_VSU.DecimalValue <> Nothing And Not chkCalc341_F.Checked And Not chkCalc341_ED.Checked And Not chkCalc341_LW.Checked And Not chkCalc341_ST.Checked Then
            ValidateCheckbox(chkCalc341_F, False)
            ValidateCheckbox(chkCalc341_ED, False)
            ValidateCheckbox(chkCalc341_LW, False)
            ValidateCheckbox(chkCalc341_ST, False)
            isValid = False
        End If

        If curCalc342_VSU.DecimalValue <> Nothing And Not chkCalc342_F.Checked And Not chkCalc342_LW.Checked And Not chkCalc342_ST.Checked Then
            ValidateCheckbox(chkCalc342_F, False)
            ValidateCheckbox(chkCalc342_LW, False)
            ValidateCheckbox(chkCalc342_ST, False)
            isValid = False
        End If

        If curCalc343_VSU.DecimalValue <> Nothing And Not chkCalc343_LW.Checked Then
            ValidateCheckbox(chkCalc343_LW, False)
            isValid = False
        End If

        If curCalc344_VSU.DecimalValue <> Nothing And Not chkCalc344_LW.Checked Then
            ValidateCheckbox(chkCalc344_LW, False)
            isValid = False
        End If

        If curCalc345_VSU.DecimalValue <> Nothing And Not chkCalc345_F.Checked And Not chkCalc345_ED.Checked And Not chkCalc345_LW.Checked And Not chkCalc345_ST.Checked Then
            ValidateCheckbox(chkCalc345_F, False)
            ValidateCheckbox(chkCalc345_ED, False)
            ValidateCheckbox(chkCalc345_LW, False)
            ValidateCheckbox(chkCalc345_ST, False)
            isValid = False
        End If

        If curCalc346_VSU.DecimalValue <> Nothing And Not chkCalc346_F.Checked And Not chkCalc346_ED.Checked And Not chkCalc346_LW.Checked And Not chkCalc346_ST.Checked Then
            ValidateCheckbox(chkCalc346_F, False)
            ValidateCheckbox(chkCalc346_ED, False)
            ValidateCheckbox(chkCalc346_LW, False)
            ValidateCheckbox(chkCalc346_ST, False)
            isValid = False
        End If


        'betriebsart
        If chkCalc_F.Checked Then

            ' SelectedIndex -1 means no option is chosen. The first argument is the failure
            ' condition, and the returned Boolean is combined into isValid.
            isValid = isValid And SetValidationError(optBetriebInnerhalb.SelectedIndex = -1, optBetriebInnerhalb)

            ' Only option 0 requires the individual business-type controls. Each one is validated,
            ' and a single failure makes the total False.
            If optBetriebInnerhalb.SelectedIndex = 0 Then
                For iAuswahlInnerhalb As Int16 = 0 To AnzBetriebsartenInnerhalb - 1
                    isValid = isValid And marrBetriebsartenInnerhalb(iAuswahlInnerhalb).ValidateBetriebsart()
                Next
            End If

            ' Same rule for the neighbourhood option group and its sub-controls.
            isValid = isValid And SetValidationError(optBetriebUmgebung.SelectedIndex = -1, optBetriebUmgebung)

            If optBetriebUmgebung.SelectedIndex = 0 Then
                For iAuswahlNachbarschaft As Int16 = 0 To AnzBetriebsartenNachbarschaft - 1
                    isValid = isValid And marrBetriebsartenNachbarschaft(iAuswahlNachbarschaft).ValidateBetriebsart()
                Next
            End If

        End If


        ' bShowMessage and errMsg take no part in the result.
        Return isValid

    End Function

#End Region

#Region "Versicheruntsumfang"
    ''' <summary>
    ''' Shared by every surcharge, bs and inclusion-sum field. A field turns white again as soon as
    ''' it has any text, and clearing a field leaves its colour unchanged.
    ''' </summary>
    Private Sub Eingabe_EditValueChanged(sender As Object, e As EventArgs) _
                                                 Handles perCalc_Zuschlag2_F.EditValueChanged, _
                                                    perCalc_Zuschlag3_F.EditValueChanged, _
                                                    perCalc_Zuschlag5_F.EditValueChanged, _
                                                    perCalc_Zuschlag6_F.EditValueChanged, _
                                                    perCalc_Zuschlag2_ED.EditValueChanged, _
                                                    perCalc_Zuschlag3_ED.EditValueChanged, _
                                                    perCalc_Zuschlag6_ED.EditValueChanged, _
                                                    perCalc_Zuschlag2_LW.EditValueChanged, _
                                                    perCalc_Zuschlag3_LW.EditValueChanged, _
                                                    perCalc_Zuschlag6_LW.EditValueChanged, _
                                                    perCalc_Zuschlag2_ST.EditValueChanged, _
                                                    perCalc_Zuschlag3_ST.EditValueChanged, _
                                                    perCalc_Zuschlag6_ST.EditValueChanged, _
                                                    bsCalc345_F.EditValueChanged, _
                                                    bsCalc345_ED.EditValueChanged, _
                                                    bsCalc346_ED.EditValueChanged, _
                                                    bsCalc346_F.EditValueChanged, _
                                                    bsCalc345_LW.EditValueChanged, _
                                                    bsCalc345_ST.EditValueChanged, _
                                                    bsCalc346_LW.EditValueChanged, _
                                                    bsCalc346_ST.EditValueChanged, _
                                                    curCalc341_VSU.EditValueChanged, _
                                                    curCalc342_VSU.EditValueChanged, _
                                                    curCalc343_VSU.EditValueChanged, _
                                                    curCalc344_VSU.EditValueChanged, _
                                                    curCalc345_VSU.EditValueChanged, _
                                                    curCalc346_VSU.EditValueChanged

        ' sender is late-bound as Object. The empty Catch makes the handler quietly do nothing for
        ' a sender whose Text or BackColor member fails.
        Try
            If sender.text <> "" Then
                sender.backcolor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fires when any of the four part fields loses focus after validating. It re-tests the
    ''' combined total and clears all four together, mirroring the validator, which flags all four
    ''' together.
    ''' </summary>
    Private Sub VSU_Validated(sender As Object, e As EventArgs) Handles _
        curCalc_GG_VSU1.Validated, _
        curCalc_GG_VSU2.Validated, _
        curCalc_GG_VSU3.Validated, _
        curCalc_GG_VSU4.Validated

        ' A total of zero leaves all four fields as they are, even if one part was just filled.
        If curCalc_GG_VSU.DecimalValue <> Nothing Then
            curCalc_GG_VSU1.BackColor = Color.White
            curCalc_GG_VSU2.BackColor = Color.White
            curCalc_GG_VSU3.BackColor = Color.White
            curCalc_GG_VSU4.BackColor = Color.White
        End If

    End Sub

#End Region

#Region "Signalfarben"
    ''' <summary>
    ''' Choosing any entry in either business-type option group removes its colour. The validator
    ''' only flags these groups when nothing is selected.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(sender As Object, e As System.EventArgs) Handles optBetriebInnerhalb.SelectedIndexChanged,
                                                                                          optBetriebUmgebung.SelectedIndexChanged

        Try
            ' Transparent, not White, so the group shows its parent's background again.
            sender.BackColor = Color.Transparent
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' One handler re-checks every checkbox group after any tick, any inclusion sum being
    ''' validated, or a change of the business-interruption option. It only removes colour and never
    ''' adds it, so a group stays flagged until its condition below holds.
    ''' </summary>
    Private Sub Risiko_Validated(sender As Object, e As System.EventArgs) Handles _
        chkCalc_ED.CheckedChanged, chkCalc_F.CheckedChanged, chkCalc_LW.CheckedChanged, chkCalc_ST.CheckedChanged, _
        chkGG_BU_ED.CheckedChanged, chkGG_BU_F.CheckedChanged, chkGG_BU_LW.CheckedChanged, chkGG_BU_ST.CheckedChanged, _
        chkCalc341_ED.CheckedChanged, chkCalc341_F.CheckedChanged, chkCalc341_LW.CheckedChanged, chkCalc341_ST.CheckedChanged, _
        chkCalc342_F.CheckedChanged, chkCalc342_LW.CheckedChanged, chkCalc342_ST.CheckedChanged, _
        chkCalc343_LW.CheckedChanged, _
        chkCalc344_LW.CheckedChanged, _
        chkCalc345_ED.CheckedChanged, chkCalc345_F.CheckedChanged, chkCalc345_LW.CheckedChanged, chkCalc345_ST.CheckedChanged, _
        chkCalc346_ED.CheckedChanged, chkCalc346_F.CheckedChanged, chkCalc346_LW.CheckedChanged, chkCalc346_ST.CheckedChanged, _
        curCalc341_VSU.Validated, curCalc342_VSU.Validated, curCalc343_VSU.Validated, curCalc344_VSU.Validated, _
        curCalc345_VSU.Validated, curCalc346_VSU.Validated, _
        optBetriebsunterbrechung.SelectedIndexChanged

        ' Any one of the main perils clears the flag on all four.
        If chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked Or chkCalc_ST.Checked Then
            chkCalc_F.BackColor = Color.Transparent
            chkCalc_ED.BackColor = Color.Transparent
            chkCalc_LW.BackColor = Color.Transparent
            chkCalc_ST.BackColor = Color.Transparent
        End If

        ' Clears the business-interruption perils when one is ticked or when neither KleinBU nor
        ' MittlereBU is set. In the latter case the validator does not require them, so a flag
        ' left from an earlier state is removed.
        If chkGG_BU_F.Checked Or chkGG_BU_ED.Checked Or _
                        chkGG_BU_LW.Checked Or chkGG_BU_ST.Checked Or _
                        Not KleinBU And Not MittlereBU Then
            chkGG_BU_F.BackColor = Color.Transparent
            chkGG_BU_ED.BackColor = Color.Transparent
            chkGG_BU_LW.BackColor = Color.Transparent
            chkGG_BU_ST.BackColor = Color.Transparent
        End If

        ' This is the inverse of the validator's sum-without-peril test. The flag disappears once
        ' either a peril is ticked or the sum is back to zero. Example: sum 10000 with nothing
        ' ticked gets flagged; ticking ED or clearing the sum removes it.
        If chkCalc341_F.Checked Or chkCalc341_ED.Checked Or chkCalc341_LW.Checked Or chkCalc341_ST.Checked Or curCalc341_VSU.DecimalValue = Nothing Then
            chkCalc341_F.BackColor = Color.Transparent
            chkCalc341_ED.BackColor = Color.Transparent
            chkCalc341_LW.BackColor = Color.Transparent
            chkCalc341_ST.BackColor = Color.Transparent
        End If
        ' Same rule for inclusion 342, whose perils are F, LW and ST only.
        If chkCalc342_F.Checked Or chkCalc342_LW.Checked Or chkCalc342_ST.Checked Or curCalc342_VSU.DecimalValue = Nothing Then
            chkCalc342_F.BackColor = Color.Transparent
            chkCalc342_LW.BackColor = Color.Transparent
            chkCalc342_ST.BackColor = Color.Transparent
        End If

        ' Inclusions 343 and 344 each have only the LW checkbox to clear.
        If chkCalc343_LW.Checked Or curCalc343_VSU.DecimalValue = Nothing Then
            chkCalc343_LW.BackColor = Color.Transparent
        End If
        If chkCalc344_LW.Checked Or curCalc344_VSU.DecimalValue = Nothing Then
            chkCalc344_LW.BackColor = Color.Transparent
        End If

        ' Same rule for inclusion 345 across all four perils. The bs fields are reset separately,
        ' by Eingabe_EditValueChanged.
        If chkCalc345_F.Checked Or chkCalc345_ED.Checked Or chkCalc345_LW.Checked Or chkCalc345_ST.Checked Or curCalc345_VSU.DecimalValue = Nothing Then
            chkCalc345_F.BackColor = Color.Transparent
            chkCalc345_ED.BackColor = Color.Transparent
            chkCalc345_LW.BackColor = Color.Transparent
            chkCalc345_ST.BackColor = Color.Transparent
        End If
        ' Same rule for inclusion 346, the last group this handler resets.
        If chkCalc346_F.Checked Or chkCalc346_ED.Checked Or chkCalc346_LW.Checked Or chkCalc346_ST.Checked Or curCalc346_VSU.DecimalValue = Nothing Then
            chkCalc346_F.BackColor = Color.Transparent
            chkCalc346_ED.BackColor = Color.Transparent
            chkCalc346_LW.BackColor = Color.Transparent
            chkCalc346_ST.BackColor = Color.Transparent
        End If


    End Sub

#End Region


End Class
