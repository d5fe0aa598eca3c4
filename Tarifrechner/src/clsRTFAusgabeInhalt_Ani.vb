' Works out, from what was entered on an application form, which named selections of the generated
' output are removed. Each private Sub covers one area of the output: the general questionnaire,
' Selbstbehalte, Sicherungsmassnahmen, questionnaires A, B, C and Gaststätten, and the remaining
' sections and attachments. Each Sub takes the form object, reads its check boxes, option groups,
' combo boxes and computed values, and passes a fixed name to RemoveSelection for every block
' whose condition fails. The Subs keep no state of their own and only read the form. The shared
' function GetPDTexte separately turns the rows of a grid into tab-separated text lines.
Imports System.Math
Imports DevExpress.XtraGrid.Views.Grid
Imports Tarifrechner.clsToolWordOneDay
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.ComponentModel

Partial Public Class clsRTFAusgabeInhalt

#Region "Selections Eigenheim"

    ''' <summary>
    ''' Prunes the general questionnaire blocks. Some names are removed unconditionally. Others stay
    ''' only when their combo box or option group has a selection, where -1 means nothing selected.
    ''' </summary>
    Private Sub DelSelectionsFragebogen(ByRef oAntrag As frmAntragInhalt)
        ' Any runtime error jumps to ErrHandler, which shows a message box and resumes at the
        ' statement after the failing one. Because of this, one failing RemoveSelection does not
        ' stop the remaining removals.
        On Error GoTo ErrHandler

        RemoveSelection("FBA_Geschoss")
        RemoveSelection("FBA_WeitereBetriebe")

        ' VB's And evaluates both operands. The whole Fragebogen_allg block goes only when neither
        ' the building-type combo nor the location combo has a selection. Otherwise only the part
        ' for the empty combo is dropped, below.
        If oAntrag.objAllgemeineFragen.cmbGebaeudeart.SelectedIndex = -1 _
        And oAntrag.objAllgemeineFragen.cmbFB_Lage.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_allg")
        End If
        If oAntrag.objAllgemeineFragen.cmbGebaeudeart.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_allg1")
        End If
        ' allg2, allg4, allg5 and allg6 are removed whatever was entered.
        RemoveSelection("Fragebogen_allg2")
        If oAntrag.objAllgemeineFragen.cmbFB_Lage.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_allg3")
        End If
        RemoveSelection("Fragebogen_allg4")
        RemoveSelection("Fragebogen_allg5")
        RemoveSelection("Fragebogen_allg6")

        If oAntrag.objAllgemeineFragen.optBesitzBetrieb.SelectedIndex = -1 _
        And oAntrag.objAllgemeineFragen.optBesitzGebaeude.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_Besitzverhaeltnisse")
        End If
        ' Besitzverhaeltnisse2 is dropped as soon as either the business group is on index 0 or
        ' the building group is on index 1. Only one of the two has to match.
        If oAntrag.objAllgemeineFragen.optBesitzBetrieb.SelectedIndex = 0 _
        Or oAntrag.objAllgemeineFragen.optBesitzGebaeude.SelectedIndex = 1 Then
            RemoveSelection("Fragebogen_Besitzverhaeltnisse2")
        End If
        If oAntrag.objAllgemeineFragen.optBesitzBetrieb.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_BesitzverhaeltnisseBetrieb")
        End If
        If oAntrag.objAllgemeineFragen.optBesitzGebaeude.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_BesitzverhaeltnisseGebaeude")
        End If
        RemoveSelection("Fragebogen_FE")
        RemoveSelection("FragebogenA_Frage1")
        RemoveSelection("FragebogenA_Frage2")

        ' Fragebogen_ED stays only when both the GG box and the ED box are checked.
        If Not (oAntrag.chkCalc_GG.Checked _
        And oAntrag.objSparteGewerbe.chkCalc_ED.Checked) Then
            RemoveSelection("Fragebogen_ED")
        End If

        ' The Elementar blocks and Fragebogen_ST need all three boxes checked. Fragebogen_ST can
        ' also be removed again below when neither Elementar option group has a selection, so
        ' either condition alone drops it.
        If Not (oAntrag.objSparteGewerbe.chkCalc_Opt3_Elementar.Checked _
        And oAntrag.objSparteGewerbe.chkCalc_ST.Checked _
        And oAntrag.chkCalc_GG.Checked) Then
            RemoveSelection("Elementar1")
            RemoveSelection("Elementar2")
            RemoveSelection("Fragebogen_ST")
        End If

        If oAntrag.objAllgemeineFragen.optFB_Elementar1.SelectedIndex = -1 _
        And oAntrag.objAllgemeineFragen.optFB_Elementar2.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_ST")
        End If
        If oAntrag.objAllgemeineFragen.optFB_Elementar1.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_ST_1")
        End If
        If oAntrag.objAllgemeineFragen.optFB_Elementar2.SelectedIndex = -1 Then
            RemoveSelection("Fragebogen_ST_2")
        End If

        Exit Sub
ErrHandler:
        ' The message shows the error number and description on a new line after a fixed label, so
        ' the user sees which part failed and why.
        MsgBox(String.Format("DelSelectionsHaft: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        ' Resume Next continues after the statement that raised the error, so processing of later
        ' sections goes on after the message box.
        Resume Next

    End Sub

    Private Sub DelSelectionsLageplanVorversicherung(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler


        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsHaft: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Chooses which Selbstbehalte variant survives from the text in oAntrag.SB, and removes the
    ''' whole section when nothing at all was chosen.
    ''' </summary>
    Private Sub DelSelectionsSelbstbehalte(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler


        ' The whole section goes only when SB is empty and all three deductible combos (ED, LW,
        ' ST) sit on index 0.
        If oAntrag.SB = "" And _
        oAntrag.objSparteGewerbe.cmbCalcSB_ED.SelectedIndex = 0 And _
        oAntrag.objSparteGewerbe.cmbCalcSB_LW.SelectedIndex = 0 And _
        oAntrag.objSparteGewerbe.cmbCalcSB_ST.SelectedIndex = 0 Then
            RemoveSelection("Selbstbehalte")
        End If
        ' Exactly one of the three variants survives. An empty SB keeps SelbstbehalteIndividuell.
        ' "25%" or "0,25" keeps Selbstbehalte25. "25%min250" keeps Selbstbehalte25min250. Any
        ' other text also keeps SelbstbehalteIndividuell. For example, SB = "0,25" removes
        ' Individuell and 25min250.
        If oAntrag.SB = "" Then
            RemoveSelection("Selbstbehalte25")
            RemoveSelection("Selbstbehalte25min250")
        ElseIf oAntrag.SB = "25%" Or oAntrag.SB = "0,25" Then
            RemoveSelection("SelbstbehalteIndividuell")
            RemoveSelection("Selbstbehalte25min250")
        ElseIf oAntrag.SB = "25%min250" Then
            RemoveSelection("SelbstbehalteIndividuell")
            RemoveSelection("Selbstbehalte25")
        Else
            RemoveSelection("Selbstbehalte25")
            RemoveSelection("Selbstbehalte25min250")
        End If
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsSelbstbehalte: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Handles the six ED discount check boxes. When none is checked the whole Sicherungsmassnahmen
    ''' block goes. Otherwise each unchecked box removes only its own numbered subsection.
    ''' </summary>
    Private Sub DelSelectionsSicherungsmassnahmen(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler

        With oAntrag.objSparteGewerbe
            ' And evaluates every operand here, so all six boxes are read whatever their values.
            If Not .chkCalc_Rabatt1_ED.Checked _
            And Not .chkCalc_Rabatt2_ED.Checked _
            And Not .chkCalc_Rabatt3_ED.Checked _
            And Not .chkCalc_Rabatt4_ED.Checked _
            And Not .chkCalc_Rabatt5_ED.Checked _
            And Not .chkCalc_Rabatt6_ED.Checked Then
                RemoveSelection("Sicherungsmassnahmen")
            Else
                If Not .chkCalc_Rabatt1_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen1")
                End If
                If Not .chkCalc_Rabatt2_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen2")
                End If
                If Not .chkCalc_Rabatt3_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen3")
                End If
                If Not .chkCalc_Rabatt4_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen4")
                End If
                If Not .chkCalc_Rabatt5_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen5")
                End If
                If Not .chkCalc_Rabatt6_ED.Checked Then
                    RemoveSelection("Sicherungsmassnahmen6")
                End If
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsSicherungsmassnahmen: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Keeps questionnaire A only when the F and GG boxes are checked, the FE questionnaire is
    ''' required, and it has been filled in. It then drops the detail paragraphs of questions
    ''' answered with the matching option.
    ''' </summary>
    Private Sub DelSelectionsFragebogenA(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler

        With oAntrag
            ' The detail blocks for questions 1 and 2 are always removed, before any other check.
            RemoveSelection("FragebogenA_Frage1_Detail")
            RemoveSelection("FragebogenA_Frage2_Detail")
            If Not (.objSparteGewerbe.chkCalc_F.Checked _
            And .chkCalc_GG.Checked _
            And .FragebogenErforderlich_FE _
            And .objGewerbeFragebogenFE.Ausgefuellt) Then
                RemoveSelection("FragebogenA")
                RemoveSelection("Titel_FragebogenA")
            Else
                If .objGewerbeFragebogenFE.Ausgefuellt Then
                    With .objGewerbeFragebogenFE
                        ' The option numbering is one ahead of the block numbering: optFB_Frage5
                        ' controls FragebogenA_Frage4_Detail, Frage6 controls Frage5, and so on.
                        ' Index 1 removes the detail block, except for Frage8, where index 0 does.
                        If .optFB_Frage5.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage4_Detail")
                        End If
                        ' If Frage6 is on index 1, the whole Frage5 detail goes and the alarm
                        ' sub-question is not looked at. Otherwise, index 1 on Frage6_5 removes
                        ' only the AlarmAn part.
                        If .optFB_Frage6.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage5_Detail")
                        ElseIf .optFB_Frage6_5.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage5_AlarmAn")
                        End If
                        If .optFB_Frage8.SelectedIndex = 0 Then
                            RemoveSelection("FragebogenA_Frage7_Detail")
                        End If
                        If .optFB_Frage11.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage9_Detail")
                        End If
                        If .optFB_Frage12.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage10_Detail")
                        End If
                        If .optFB_Frage16.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage13_Detail")
                        End If
                        If .optFB_Frage17.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenA_Frage14_Detail")
                        End If
                    End With
                Else
                    RemoveSelection("FragebogenA")
                End If
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsFragebogenA: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Keeps questionnaire B only when ED and GG are checked and the ED questionnaire is both
    ''' required and filled in. It then picks the security-class blocks and the JA/NEIN answer
    ''' variants.
    ''' </summary>
    Private Sub DelSelectionsFragebogenB(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler
        With oAntrag
            If Not (.objSparteGewerbe.chkCalc_ED.Checked _
            And .chkCalc_GG.Checked _
            And .FragebogenErforderlich_ED _
            And .objGewerbeFragebogenED.Ausgefuellt) Then
                RemoveSelection("FragebogenB")
                RemoveSelection("Titel_FragebogenB")
            Else
                ' SK1 stays only for class 1 with VSU below 1,000,000.
                If Not (.objGewerbeFragebogenED.Sicherungsklasse = 1 And .objGewerbeFragebogenED.VSU < 1000000) Then
                    RemoveSelection("FragebogenB_SK1")
                End If
                ' And binds tighter than Or. SK2 therefore stays for class 2 with VSU below
                ' 250,000, or for class 1 with VSU of 1,000,000 or more. For example, class 1 with
                ' VSU 1,200,000 drops SK1 and keeps SK2.
                If Not (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU < 250000 _
                    Or (.objGewerbeFragebogenED.Sicherungsklasse = 1 And .objGewerbeFragebogenED.VSU >= 1000000)) Then
                    RemoveSelection("FragebogenB_SK2")
                End If
                ' SK3 stays for class 3 at any VSU, and for class 2 once VSU reaches 250,000.
                If Not (.objGewerbeFragebogenED.Sicherungsklasse = 3 _
                    Or (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU >= 250000)) Then
                    RemoveSelection("FragebogenB_SK3")
                End If
                ' The combined SK23 block is removed only when neither the SK2 condition nor the
                ' SK3 condition holds. It is kept whenever one of them does, which rules out class
                ' 1 below 1,000,000.
                If Not (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU < 250000 _
                    Or (.objGewerbeFragebogenED.Sicherungsklasse = 1 And .objGewerbeFragebogenED.VSU >= 1000000)) _
                And Not (.objGewerbeFragebogenED.Sicherungsklasse = 3 _
                    Or (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU >= 250000)) Then
                    RemoveSelection("FragebogenB_SK23")
                End If


                ' The EMA part of SK1 follows whether the pgFragenB page is enabled on the form,
                ' not the security class.
                If Not .pgFragenB.PageEnabled Then
                    RemoveSelection("FragebogenB_SK1_EMA")
                End If


                ' Index 1 on B1 removes EMAJa and skips the sub-questions. Otherwise each
                ' sub-question keeps one variant of its pair: index 1 removes the JA block, so the
                ' NEIN block stays, and any other index removes the NEIN block.
                If .objGewerbeFragebogenED.optFB_FrageB1.SelectedIndex = 1 Then
                    RemoveSelection("EMAJa")
                Else
                    If .objGewerbeFragebogenED.optFB_FrageB1_2.SelectedIndex = 1 Then
                        RemoveSelection("EMAAttestJA_1")
                    Else
                        RemoveSelection("EMAAttestNEIN_1")
                    End If
                    If .objGewerbeFragebogenED.optFB_FrageB1_3.SelectedIndex = 1 Then
                        RemoveSelection("InterventionsAttestJA_1")
                    Else
                        RemoveSelection("InterventionsAttestNEIN_1")
                    End If
                    If .objGewerbeFragebogenED.optFB_FrageB1_4.SelectedIndex = 1 Then
                        RemoveSelection("BeschreibungJA_1")
                    Else
                        RemoveSelection("BeschreibungNEIN_1")
                    End If
                End If

                ' Here index 1 on B2 removes BewachungJA_1. Any other answer removes
                ' BewachungNEIN_1, and each sub-question then keeps one of its JA/NEIN pair.
                If .objGewerbeFragebogenED.optFB_FrageB2.SelectedIndex = 1 Then
                    RemoveSelection("BewachungJA_1")
                Else
                    RemoveSelection("BewachungNEIN_1")
                    If .objGewerbeFragebogenED.optFB_FrageB2_2.SelectedIndex = 1 Then
                        RemoveSelection("BewachungsvertragJA_1")
                    Else
                        RemoveSelection("BewachungsvertragNEIN_1")
                    End If
                    If .objGewerbeFragebogenED.optFB_FrageB2_3.SelectedIndex = 1 Then
                        RemoveSelection("BewachungsbeschreibungJA_1")
                    Else
                        RemoveSelection("BewachungsbeschreibungNEIN_1")
                    End If
                End If

                ' Same pattern for the Wertbehaeltnis question: index 1 removes the JA block.
                ' Otherwise the NEIN block goes and each sub-question keeps one variant of its
                ' pair.
                If .objGewerbeFragebogenED.optFB_FrageB3.SelectedIndex = 1 Then
                    RemoveSelection("WertbehaeltnisJA_1")
                Else
                    RemoveSelection("WertbehaeltnisNEIN_1")
                    If .objGewerbeFragebogenED.optFB_FrageB3_1.SelectedIndex = 1 Then
                        RemoveSelection("SicherheitsgradJA_1")
                    Else
                        RemoveSelection("SicherheitsgradNEIN_1")
                    End If
                    If .objGewerbeFragebogenED.optFB_FrageB3_2.SelectedIndex = 1 Then
                        RemoveSelection("WertbehaeltnisBeschreibungJA_1")
                    Else
                        RemoveSelection("WertbehaeltnisBeschreibungNEIN_1")
                    End If
                End If

                ' Index 1 on B11 and on B13 removes the optional agreement text and the
                ' outside-stairs text respectively.
                If .objGewerbeFragebogenED.optFB_FrageB11.SelectedIndex = 1 Then 'Vereinbarung
                    RemoveSelection("FragebogenB_Vereinbarung")
                End If
                If .objGewerbeFragebogenED.optFB_FrageB13.SelectedIndex = 1 Then 'Fenster der Aussentreppe
                    RemoveSelection("FragebogenB_Aussentreppe")
                End If
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsFragebogenB: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Keeps questionnaire C only when the Elementar questionnaire is required and filled in, the
    ''' Opt3_Elementar, ST and GG boxes are checked, and at least one of the two general Elementar
    ''' questions is on index 0.
    ''' </summary>
    Private Sub DelSelectionsFragebogenC(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler
        With oAntrag
            ' The parenthesised Or makes a single index 0 answer to either Elementar question
            ' enough. The other five conditions must all hold.
            If Not (.FragebogenErforderlich_Elementar _
            And .objGewerbeFragebogenElem.Ausgefuellt _
            And .objSparteGewerbe.chkCalc_Opt3_Elementar.Checked _
            And .objSparteGewerbe.chkCalc_ST.Checked _
            And .chkCalc_GG.Checked _
            And (.objAllgemeineFragen.optFB_Elementar1.SelectedIndex = 0 _
            Or .objAllgemeineFragen.optFB_Elementar2.SelectedIndex = 0)) Then
                RemoveSelection("FragebogenC")
                RemoveSelection("Titel_FragebogenC")
            Else
                If .objGewerbeFragebogenElem.Ausgefuellt Then
                    With .objGewerbeFragebogenElem
                        ' For each of the six listed C questions, index 1 removes that question's
                        ' detail block. Questions not listed here keep their blocks.
                        If .optFB_FrageC1.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage1_Detail")
                        End If
                        If .optFB_FrageC4.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage4_Detail")
                        End If
                        If .optFB_FrageC6.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage6_Detail")
                        End If
                        If .optFB_FrageC8.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage8_Detail")
                        End If
                        If .optFB_FrageC9.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage9_Detail")
                        End If
                        If .optFB_FrageC10.SelectedIndex = 1 Then
                            RemoveSelection("FragebogenC_Frage10_Detail")
                        End If
                    End With
                Else
                    RemoveSelection("FragebogenC")
                    RemoveSelection("Titel_FragebogenC")
                End If
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsFragebogenC: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Acts only on the four Gaststätten option groups. Index 1 on an option group removes its GS_
    ''' block. Whether this questionnaire is required is not checked here.
    ''' </summary>
    Private Sub DelSelectionsFragebogenGaststätten(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler

        With oAntrag.objGewerbeFragebogenGaststaetten
            If .optFB_Saisonbetrieb.SelectedIndex = 1 Then
                Call RemoveSelection("GS_Saisonbetrieb")
            End If
            If .optFB_Veranstaltungen.SelectedIndex = 1 Then
                Call RemoveSelection("GS_Veranstaltungen")
            End If
            If .optFB_Unterverpachtet.SelectedIndex = 1 Then
                Call RemoveSelection("GS_Pacht")
            End If
            If .optFB_Vorbetriebe.SelectedIndex = 1 Then
                Call RemoveSelection("GS_Vorbetrieb")
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsFragebogenGaststätten: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Handles the remaining optional sections: the other-VSU texts, the BesEinschluesse lines per
    ''' line of business, the premium calculation blocks, the Terror texts, the ED requirement texts
    ''' and the attachment list.
    ''' </summary>
    Private Sub DelSelectionsFragebogenSonstige(ByRef oAntrag As frmAntragInhalt)
        On Error GoTo ErrHandler

        ' AnpassungGrundbeitragssätze survives only when the application runs at level
        ' Skizzenpapier.
        If Not (ApplicationLevel = eApplicationLevel.Skizzenpapier) Then
            Call RemoveSelection("AnpassungGrundbeitragssätze")
        End If
        With oAntrag
            ' AbweichendeBetriebsart is removed on every call.
            Call RemoveSelection("AbweichendeBetriebsart")
            ' When both other-VSU text boxes are empty the whole SonstigeVSU block goes. Otherwise
            ' only the part whose text box is empty is removed.
            If .objAllgemeineFragen.txtSonstVSU1.Text = "" And .objAllgemeineFragen.txtSonstVSU2.Text = "" Then
                Call RemoveSelection("SonstigeVSU")
            Else
                If .objAllgemeineFragen.txtSonstVSU1.Text = "" Then
                    Call RemoveSelection("SonstigeVSU1")
                End If
                If .objAllgemeineFragen.txtSonstVSU2.Text = "" Then
                    Call RemoveSelection("SonstigeVSU2")
                End If

                ' The BesEinschluesse checks sit inside the Else. When both other-VSU texts are
                ' empty, none of those eight names is removed here. Otherwise each unchecked
                ' 345/346 box removes its own line for F, ED, LW or ST.
                With .objSparteGewerbe
                    If Not .chkCalc345_F.Checked Then
                        Call RemoveSelection("BesEinschluesse_5_FE")
                    End If
                    If Not .chkCalc345_ED.Checked Then
                        Call RemoveSelection("BesEinschluesse_5_ED")
                    End If
                    If Not .chkCalc345_LW.Checked Then
                        Call RemoveSelection("BesEinschluesse_5_LW")
                    End If
                    If Not .chkCalc345_ST.Checked Then
                        Call RemoveSelection("BesEinschluesse_5_ST")
                    End If
                    If Not .chkCalc346_F.Checked Then
                        Call RemoveSelection("BesEinschluesse_6_FE")
                    End If
                    If Not .chkCalc346_ED.Checked Then
                        Call RemoveSelection("BesEinschluesse_6_ED")
                    End If
                    If Not .chkCalc346_LW.Checked Then
                        Call RemoveSelection("BesEinschluesse_6_LW")
                    End If
                    If Not .chkCalc346_ST.Checked Then
                        Call RemoveSelection("BesEinschluesse_6_ST")
                    End If
                End With
            End If

        End With
        With oAntrag.objSparteGewerbe
            ' A calculation block stays when at least one of its four line-of-business boxes is
            ' checked.
            If Not (.chkCalc_F.Checked Or .chkCalc_ED.Checked Or .chkCalc_LW.Checked Or .chkCalc_ST.Checked) Then
                Call RemoveSelection("BeitragsberechnungInhalt")
            End If
            If Not (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                Call RemoveSelection("BeitragsberechnungBU")
            End If
        End With

        With oAntrag
            ' The Terror text is removed when the clause box is checked, and kept when it is not.
            If .objSparteGewerbe.chkVSeKlauselTerror.Checked Then
                Call RemoveSelection("Terror")
            End If
            ' Each Terror calculation line disappears when its computed amount is exactly zero.
            If .curRechenweg3_NB_FE_WeTerror.DecimalValue = 0 Then
                Call RemoveSelection("Terror_Beitragsberechnung")
            End If

            If .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = 0 Then
                Call RemoveSelection("TerrorBU_Beitragsberechnung")
            End If
            ' Exactly one of the two ED requirement texts survives. The Mindest text stays for
            ' class 1 below 1,000,000, or class 2 up to and including 250,000, and only when
            ' Bauweise is not on index 1. In every other case the Alternativ text stays. For
            ' example, class 2, Bauweise index 0, VSU 250,000 removes EDAlternativanforderung.
            If (oAntrag.SK = 1 And ((Not oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1) And oAntrag.VSU < 1000000)) _
            Or (oAntrag.SK = 2 And ((Not oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1) And oAntrag.VSU <= 250000)) Then
                Call RemoveSelection("EDAlternativanforderung")
            Else
                Call RemoveSelection("EDMindestanforderung")
            End If

            ' Because And binds tighter than Or, this reads as follows. EDEMA is removed if the ED
            ' questionnaire is not required. It is also removed if B1_1 is not on index 3 and none
            ' of the three class cases holds. The class cases are: class 3, with Bauweise index 1
            ' or VSU over 100,000, and B1_1 not on 2; class 2, with Bauweise index 1 or VSU over
            ' 250,000, and B1_1 on neither 1 nor 2; and class 1 under the same test with VSU of
            ' 1,000,000 or more. For example, with the questionnaire required, class 2, VSU
            ' 300,000 and B1_1 on 0, the block is kept.
            If Not .FragebogenErforderlich_ED Or Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 3) _
            And Not (.SK = 3 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .VSU > 100000) And Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2)) _
            And Not (.SK = 2 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .VSU > 250000) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2) And Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1))) _
            And Not (.SK = 1 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .VSU >= 1000000) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2) And Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1))) Then
                Call RemoveSelection("EDEMA")
            End If

            ' The attachment heading goes only when neither FragebogenNotwendig nor the
            ' Gaststätten flag is set.
            If Not .FragebogenNotwendig And Not .FragebogenErforderlich_Gaststaetten Then
                Call RemoveSelection("Anlagen")
            End If
            If Not .FragebogenErforderlich_FE Then
                Call RemoveSelection("AnlageFB_A")
            End If
            ' The ED flag controls two attachments here, AnlageFB_B and, further down,
            ' AnlageFB_Lageplan.
            If Not .FragebogenErforderlich_ED Then
                Call RemoveSelection("AnlageFB_B")

            End If
            If Not .FragebogenErforderlich_Elementar Then
                Call RemoveSelection("AnlageFB_C")
            End If
            If Not .FragebogenErforderlich_Gaststaetten Then
                Call RemoveSelection("AnlageFB_Gaststaetten")
            End If
            If Not .FragebogenErforderlich_ED Then
                Call RemoveSelection("AnlageFB_Lageplan")
            End If
            ' AnlageSK2 stays only for class 2, or class 1 with VSU of 1,000,000 or more, and only
            ' when the GG and ED boxes are both checked. Any one failing condition removes it.
            If Not (.SK = 2 Or (.SK = 1 And .VSU >= 1000000)) _
                Or Not .chkCalc_GG.Checked _
                Or Not .objSparteGewerbe.chkCalc_ED.Checked Then
                Call RemoveSelection("AnlageSK2")
            End If
            ' AnlageSK3 stays only for class 3 with the GG and ED boxes both checked.
            If Not (.SK = 3) _
                Or Not .chkCalc_GG.Checked _
                Or Not .objSparteGewerbe.chkCalc_ED.Checked Then
                Call RemoveSelection("AnlageSK3")
            End If

        End With
        Exit Sub
ErrHandler:
        MsgBox(String.Format("DelSelectionsSelbstbehalte: {0}({1}) {2}", vbNewLine, _
                            Err.Number, Err.Description), vbCritical, _
                            "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Builds one text line per grid row with a non-empty cErhoehung value, in the form tab,
    ''' cZiffer, tab, cKlartext, tab, amount, CRLF. Rows numbered "6.1" and "6.2" are skipped. It is
    ''' Shared and reads only the passed GridView.
    ''' </summary>
    Private Shared Function GetPDTexte(ByRef oGrid As GridView) As String
        Dim i As Short
        Dim strZiffer As String
        Dim strKlartext As String
        Dim strBetrag As String
        ' Starts from an empty string. With no rows, or no row that qualifies, the result stays
        ' empty.
        GetPDTexte = ""
        Try
            For i = 0 To oGrid.RowCount - 1
                strZiffer = oGrid.GetRowCellValue(i, "cZiffer")
                strKlartext = oGrid.GetRowCellValue(i, "cKlartext")
                strBetrag = ""
                Debug.Print(strZiffer)
                ' DBNull rows are left out before the conversion to String. And still evaluates
                ' both sides, so the cell is read here even when it is null.
                If Not IsDBNull(oGrid.GetRowCellValue(i, "cErhoehung")) _
                And Not strZiffer = "6.1" And Not strZiffer = "6.2" Then
                    strBetrag = oGrid.GetRowCellValue(i, "cErhoehung")
                    ' The euro sign becomes "EUR" before trimming. For example, " 150 € " becomes
                    ' " 150 EUR " and then "150 EUR", giving vbTab & "2.3" & vbTab & text & vbTab
                    ' & "150 EUR" & vbCrLf for Ziffer "2.3".
                    strBetrag = Replace(strBetrag, "€", "EUR")
                    strBetrag = Trim(strBetrag)
                    ' A cell holding only blanks trims to "" and adds no line.
                    If Not strBetrag = "" Then
                        GetPDTexte = GetPDTexte & vbTab & strZiffer & vbTab & strKlartext & vbTab & strBetrag & vbCrLf
                    End If
                End If
            Next i
        Catch ex As Exception
            ' On any exception the message goes only to the debug output. The lines built before
            ' the failing row are still returned.
            Debug.Print(ex.Message)

        End Try
    End Function
#End Region

End Class
