' Drives the option controls of this commercial tariff panel. It fills the SB, BU Haftzeit and
' Bruchteilrabatt combo boxes with fixed lists, and reacts to edits by enabling, disabling,
' checking or resetting dependent controls and rerunning the Calc_* premium calculations. Most
' handlers return early while IsLoading is set, so loading a record does not recalculate or show
' messages; enableFields and the EnabledChanged handlers have no such guard. Disabling a control
' often clears its value, which raises further change events, so one edit can pass through several
' handlers here. Entry positions in the combos matter, because calcBUVSU and enableFields read
' SelectedIndex rather than the text.
Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Index 0 of every list is the "none" or shortest choice, and each combo starts there;
    ''' calcBUVSU and enableFields rely on this order. Setting SelectedIndex can raise
    ''' SelectedIndexChanged, so the handlers below may already run during this setup.
    ''' </summary>
    Private Sub InitCombos()

        With Me.cmbCalcSB_ED.Properties
            .Items.Add("kein SB")
            .Items.Add("500 €")
            .Items.Add("1.000 €")
            .Items.Add("2.500 €")
        End With
        Me.cmbCalcSB_ED.SelectedIndex = 0

        With Me.cmbCalcSB_LW.Properties
            .Items.Add("kein SB")
            .Items.Add("500 €")
            .Items.Add("1.000 €")
            .Items.Add("2.500 €")
        End With
        Me.cmbCalcSB_LW.SelectedIndex = 0

        With Me.cmbCalcSB_ST.Properties
            .Items.Add("kein SB")
            .Items.Add("500 €")
            .Items.Add("1.000 €")
            .Items.Add("2.500 €")
        End With
        Me.cmbCalcSB_ST.SelectedIndex = 0

        ' optBetriebsunterbrechung.SelectedIndexChanged is handled by both calcBUVSU and
        ' enableFields, so this assignment can trigger them as well.
        Me.optBetriebsunterbrechung.SelectedIndex = 0

        ' calcBUVSU maps these positions to its discount and multiplier: index 1 to 18 months
        ' through index 4 to 36 months, and index 0 gets neither.
        With Me.cmbBUHaftzeit.Properties.Items
            .Add("12 Monate")
            .Add("18 Monate")
            .Add("24 Monate")
            .Add("30 Monate")
            .Add("36 Monate")
        End With
        Me.cmbBUHaftzeit.SelectedIndex = 0

        ' The same seven entries, in the same order, go into all three Bruchteilrabatt combos.
        ' enableFields resets each combo to index 0 ("kein") whenever its line or Klausel 3 is no
        ' longer active.
        With Me.cmbCalc_BTR_ED.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_ED.SelectedIndex = 0

        With cmbCalc_BTR_LW.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_LW.SelectedIndex = 0

        With cmbCalc_BTR_ST.Properties.Items
            .Add("kein")
            .Add("25%")
            .Add("20%")
            .Add("15%")
            .Add("10%")
            .Add(" 5%")
            .Add(" 2%")
        End With
        Me.cmbCalc_BTR_ST.SelectedIndex = 0

    End Sub

#Region "Stichtagsversicherung"
    ''' <summary>
    ''' Checking or unchecking the summary option only recalculates Calc_FE; unlike Klausel 1 it
    ''' raises no event to the outside.
    ''' </summary>
    Private Sub optVSeSummarisch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVSeSummarisch.CheckedChanged

        If IsLoading Then Exit Sub

        ' Berechnen
        Calc_FE()

    End Sub


    ''' <summary>
    ''' chkVSeKlausel1.CheckedChanged is also handled by enable_optVSeKlausel3, so checking Klausel
    ''' 1 disables Klausel 3 as well.
    ''' </summary>
    Private Sub optVSeKlausel1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVSeKlausel1.CheckedChanged

        If IsLoading Then Exit Sub

        ' Berechnen
        Calc_FE()

        ' Event auslösen
        RaiseEvent StichtagsversicherungChanged(sender, e)


    End Sub

    ''' <summary>
    ''' Runs on Validated, not on every keystroke. A non-zero VSU4 with Klausel 1 checked disables
    ''' the summary option; without Klausel 1, any VSU4 value checks the summary option. Example:
    ''' VSU4 = 10000 with Klausel 1 unchecked checks chkVSeSummarisch, whose CheckedChanged handler
    ''' then reruns Calc_FE.
    ''' </summary>
    Private Sub curCalc_GG_VSU4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU4.Validated

        If IsLoading Then Exit Sub

        If curCalc_GG_VSU4.DecimalValue <> 0 Then
            If chkVSeKlausel1.Checked = True Then
                chkVSeSummarisch.Enabled = False
            Else
                chkVSeSummarisch.Checked = True
            End If
        Else
            If chkVSeKlausel1.Checked = False Then
                chkVSeSummarisch.Checked = True
            End If
        End If

    End Sub

    Private Sub optVSeKlausel_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVSeKlausel1.EnabledChanged, chkVSeKlausel2.EnabledChanged, chkVSeKlausel3.EnabledChanged
        ' Shared by all three clause checkboxes. Unchecking on disable raises CheckedChanged, so
        ' the handlers of that clause run again; for Klausel 1 that includes Calc_FE and
        ' StichtagsversicherungChanged. There is no IsLoading check here.
        Dim chk As DevExpress.XtraEditors.CheckEdit = CType(sender, DevExpress.XtraEditors.CheckEdit)
        ' Die Optionbuttons auf False setzen, wenn sie deaktiviert werden
        If Not chk.Enabled Then chk.Checked = False
    End Sub

    ''' <summary>
    ''' Reevaluated when Klausel 3 changes or when VSU2 or VSU3 is validated.
    ''' </summary>
    Private Sub enable_optVSeKlausel1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVSeKlausel3.CheckedChanged, curCalc_GG_VSU3.Validated, curCalc_GG_VSU2.Validated
        enable_optVSeKlausel1()
    End Sub
    ''' <summary>
    ''' Enabled only if a Sparte is selected, Klausel 3 is unchecked, VSU2 is at least 500000, and
    ''' Betriebsart is neither "Lagerhaus" nor "Spedition". Example: VSU2 = 600000 with Klausel 3
    ''' off enables it; VSU2 = 400000 disables it, and optVSeKlausel_EnabledChanged then unchecks
    ''' it. Together with enable_optVSeKlausel3, this keeps Klausel 1 and Klausel 3 from both
    ''' staying checked.
    ''' </summary>
    Private Sub enable_optVSeKlausel1()
        If IsLoading Then Exit Sub

        ' nicht Lagerhaus oder Spedition
        ' nicht wenn Klausel 3
        chkVSeKlausel1.Enabled = SparteAusgewaehlt _
            And Not chkVSeKlausel3.Checked _
            And (curCalc_GG_VSU2.DecimalValue <> 0 Or curCalc_GG_VSU3.DecimalValue <> 0) _
            And curCalc_GG_VSU2.DecimalValue >= 500000 _
            And Not (Me.Betriebsart = "Lagerhaus" Or Me.Betriebsart = "Spedition")
    End Sub

    Private Sub enable_optVSeKlausel2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU1.Validated
        enable_optVSeKlausel2()
    End Sub
    ''' <summary>
    ''' Klausel 2 is available as soon as VSU1 is non-zero.
    ''' </summary>
    Private Sub enable_optVSeKlausel2()
        If IsLoading Then Exit Sub

        ' nur wenn es DV gibt
        chkVSeKlausel2.Enabled = SparteAusgewaehlt And curCalc_GG_VSU1.DecimalValue <> 0
    End Sub

    Private Sub enable_optVSeKlausel3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU1.Validated, curCalc_GG_VSU2.Validated, curCalc_GG_VSU4.Validated, chkVSeKlausel1.CheckedChanged
        enable_optVSeKlausel3()
    End Sub
    ''' <summary>
    ''' The threshold applies either to the sum of VSU1 and VSU2 or to VSU4 alone. Example: VSU1 =
    ''' 300000 and VSU2 = 250000 give 550000, which enables Klausel 3 even when VSU4 is 0. Checking
    ''' Klausel 1 always disables it.
    ''' </summary>
    Private Sub enable_optVSeKlausel3()
        If IsLoading Then Exit Sub

        ' nicht wenn ECK (voll)
        chkVSeKlausel3.Enabled = SparteAusgewaehlt _
            And Not chkVSeKlausel1.Checked _
            And ((curCalc_GG_VSU1.DecimalValue + curCalc_GG_VSU2.DecimalValue >= 500000) _
            Or (curCalc_GG_VSU4.DecimalValue >= 500000))

    End Sub


    Private Sub enable_optVSeSummarisch(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU4.Validated
        enable_optVSeSummarisch()
    End Sub
    ''' <summary>
    ''' The summary option can only be chosen while VSU4 is zero; curCalc_GG_VSU4_EditValueChanged
    ''' handles the same Validated event and sets its checked state.
    ''' </summary>
    Private Sub enable_optVSeSummarisch()
        If IsLoading Then Exit Sub

        chkVSeSummarisch.Enabled = SparteAusgewaehlt And curCalc_GG_VSU4.DecimalValue = 0

    End Sub


    ''' <summary>
    ''' Also runs when Klausel 3 is toggled, so the hint appears when the clause is checked without
    ''' any Bruchteil chosen.
    ''' </summary>
    Private Sub plausiBruchteilrabatt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCalc_BTR_ED.SelectedIndexChanged, cmbCalc_BTR_LW.SelectedIndexChanged, cmbCalc_BTR_ST.SelectedIndexChanged, chkVSeKlausel3.CheckedChanged
        If IsLoading Then Exit Sub

        ' Only index -1 (nothing selected) in all three combos triggers the hint; index 0 "kein"
        ' counts as a selection and shows nothing.
        If (chkVSeKlausel3.Checked = True And (cmbCalc_BTR_ED.SelectedIndex = -1 And cmbCalc_BTR_LW.SelectedIndex = -1 And cmbCalc_BTR_ST.SelectedIndex = -1)) Then
            RentadorMsgBox("Sie möchten Bruchteilversicherung vereinbaren. Bitte wählen Sie im Paneel 'Bruchteilrabatt' den Bruchteil des Vollwertes aus!", MsgBoxStyle.Information, "Bruchteilversicherung")
        End If
    End Sub
#End Region

#Region "BU-Optionen"

    ''' <summary>
    ''' Resets to 12 Monate when the combo is disabled; the index change then runs calcBUVSU, which
    ''' clears the Haftzeit discount.
    ''' </summary>
    Private Sub cmbBUHaftzeit_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBUHaftzeit.EnabledChanged

        If cmbBUHaftzeit.Enabled = False Then cmbBUHaftzeit.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The discount is set before the IsLoading check, so perNachlassHaftzeit matches the loaded
    ''' Haftzeit even while loading. Index 0 and -1 give no discount.
    ''' </summary>
    Private Sub calcBUVSU(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBUHaftzeit.SelectedIndexChanged, curBU_VSU.Validated, optBetriebsunterbrechung.SelectedIndexChanged

        Select Case cmbBUHaftzeit.SelectedIndex
            Case 1
                perNachlassHaftzeit.DecimalValue = m_perBUNachlass18
            Case 2
                perNachlassHaftzeit.DecimalValue = m_perBUNachlass24
            Case 3
                perNachlassHaftzeit.DecimalValue = m_perBUNachlass30
            Case 4
                perNachlassHaftzeit.DecimalValue = m_perBUNachlass36
            Case Else
                perNachlassHaftzeit.DecimalValue = 0
        End Select

        ' Everything below changes derived values and triggers recalculation, so it is skipped
        ' while a record is loading.
        If IsLoading Then Exit Sub

        ' BU Versicherungssumme bei Haftzeit neu berechnen
        Select Case cmbBUHaftzeit.SelectedIndex
            ' The entered BU sum is scaled by the Haftzeit. Example: curBU_VSU = 100000 at 30
            ' Monate (index 3) gives curBUVSU = 300000; 18 or 24 months double it, and 12 months
            ' or no selection keep it.
            Case 0
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
            Case 1, 2
                curBUVSU.DecimalValue = 2 * curBU_VSU.DecimalValue
            Case 3, 4
                curBUVSU.DecimalValue = 3 * curBU_VSU.DecimalValue
            Case Else
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
        End Select

        ' Event auslösen
        RaiseEvent BUVSUChanged()

        ' Berechnen
        Calc_FE()
        ' Every line is recalculated, not just FE, because the BU sum feeds all four.
        Calc_ED()
        Calc_LW()
        Calc_ST()

    End Sub
#End Region

#Region "enable Fields (Enabled)"
    ' Einbruchmeldeanlage
    Private Sub enableEMA(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU.EditValueChanged, chkCalc_ED.CheckedChanged
        enableEMA()
    End Sub
    ''' <summary>
    ''' An EMA is required for ED when a Sparte is selected and the GG sum exceeds the limit for its
    ''' SK: above 250000 for SK 2, above 100000 for SK 3, at least 1000000 for SK 1. EMA or
    ''' Leichtbauweise also require it. The same limits, negated, decide in enableFields whether
    ''' Rabatt 3 and 4 are allowed.
    ''' </summary>
    Private Sub enableEMA()
        If SparteAusgewaehlt And chkCalc_ED.Checked _
            And ((SK = 2 And curCalc_GG_VSU.DecimalValue > 250000) _
            Or (SK = 3 And curCalc_GG_VSU.DecimalValue > 100000) _
            Or (SK = 1 And curCalc_GG_VSU.DecimalValue >= 1000000) _
            Or EMA _
            Or Leichtbauweise _
            ) Then

            ' The flag latches, so the message shows once each time the requirement turns true,
            ' not on every edit of curCalc_GG_VSU. Example: SK 2 with 300000 shows it; changing to
            ' 320000 shows nothing; dropping to 200000 clears the flag.
            If bEMAMessageShown = False And IsLoading = False Then
                bEMAMessageShown = True
                RentadorMsgBox("Bitte beachten Sie, dass für das zu versichernde Risiko eine Einbruchmeldeanlage erforderlich ist. Beachten Sie bitte auch die Registerkarte Fragebögen mit den Fragen zu Einbruchdiebstahl.", MsgBoxStyle.Information, "Einbruchmeldeanlage")
            End If
            ' While loading, the flag is still set, so a loaded record that already needs an EMA
            ' stays silent until the requirement lapses and returns.
            bEMAMessageShown = True
        Else
            ' Clearing the flag lets the message appear again once the requirement returns.
            bEMAMessageShown = False
        End If

    End Sub

    Private Sub enableFields(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalcGefahren_Zuschlag6.CheckedChanged, chkCalcGefahren_Zuschlag5.CheckedChanged, chkCalcGefahren_Zuschlag4.CheckedChanged, chkCalcGefahren_Zuschlag3.CheckedChanged, chkCalcGefahren_Zuschlag2.CheckedChanged, chkCalcGefahren_Zuschlag1.CheckedChanged, chkCalc_ST.CheckedChanged, chkCalc_LW.CheckedChanged, chkCalc_F.CheckedChanged, chkCalc_ED.CheckedChanged, chkCalc_Opt3_Elementar.CheckedChanged, chkCalc_Rabatt6_ED.CheckedChanged, chkCalc_Rabatt5_ED.CheckedChanged, chkCalc_Rabatt4_ED.CheckedChanged, chkCalc_Rabatt3_ED.CheckedChanged, chkCalc_Rabatt2_ED.CheckedChanged, chkCalc_Rabatt1_ED.CheckedChanged, chkGG_BU_ST.CheckedChanged, chkGG_BU_LW.CheckedChanged, chkGG_BU_F.CheckedChanged, chkGG_BU_ED.CheckedChanged, chkVSeKlausel3.CheckedChanged, optBetriebsunterbrechung.SelectedIndexChanged
        enableFields()
    End Sub
    ''' <summary>
    ''' Recomputes the Enabled or Visible state of every dependent control from the four line
    ''' checkboxes (F, ED, LW, ST), SparteAusgewaehlt and the BU and EMA flags. It has no IsLoading
    ''' check, so it also runs during loading.
    ''' </summary>
    Private Sub enableFields()
        ' 3 Abweichender Grundbeitragssatz
        grpCalc_3_AbweichenderGrundbeitragssatz.Enabled = SparteAusgewaehlt And (chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked)
        bsCalc_GBS_F.Enabled = chkCalc_F.Checked
        bsCalc_ABS_F.Enabled = chkCalc_F.Checked
        perCalc_Zuschlag_F.Enabled = chkCalc_F.Checked
        perCalc_Nachlass_F.Enabled = chkCalc_F.Checked
        bsCalc_GBS_ED.Enabled = chkCalc_ED.Checked
        bsCalc_ABS_ED.Enabled = chkCalc_ED.Checked
        perCalc_Zuschlag_ED.Enabled = chkCalc_ED.Checked
        perCalc_Nachlass_ED.Enabled = chkCalc_ED.Checked
        bsCalc_GBS_LW.Enabled = chkCalc_LW.Checked
        bsCalc_ABS_LW.Enabled = chkCalc_LW.Checked
        perCalc_Zuschlag_LW.Enabled = chkCalc_LW.Checked
        perCalc_Nachlass_LW.Enabled = chkCalc_LW.Checked
        bsCalc_GBS_ST.Enabled = chkCalc_ST.Checked
        bsCalc_ABS_ST.Enabled = chkCalc_ST.Checked
        perCalc_Zuschlag_ST.Enabled = chkCalc_ST.Checked
        perCalc_Nachlass_ST.Enabled = chkCalc_ST.Checked
        ' Gruppe 7 Zuschlag Gefahren
        msgCalcGefahren_Zuschlag2.Visible = SparteAusgewaehlt And chkCalcGefahren_Zuschlag2.Checked
        ' Only Zuschlag 2, 3, 5 and 6 have a message label; 1 and 4 show none.
        msgCalcGefahren_Zuschlag3.Visible = SparteAusgewaehlt And chkCalcGefahren_Zuschlag3.Checked
        msgCalcGefahren_Zuschlag5.Visible = SparteAusgewaehlt And chkCalcGefahren_Zuschlag5.Checked
        msgCalcGefahren_Zuschlag6.Visible = SparteAusgewaehlt And chkCalcGefahren_Zuschlag6.Checked
        grpCalc_7_ZuschlagGefahren.Enabled = SparteAusgewaehlt And (chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked)
        ' Zuschlag 1, 4 and 5 belong to F only; 2, 3 and 6 are offered as soon as any line is
        ' checked.
        chkCalcGefahren_Zuschlag1.Enabled = chkCalc_F.Checked
        chkCalcGefahren_Zuschlag2.Enabled = chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked
        chkCalcGefahren_Zuschlag3.Enabled = chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked
        chkCalcGefahren_Zuschlag4.Enabled = chkCalc_F.Checked
        chkCalcGefahren_Zuschlag5.Enabled = chkCalc_F.Checked
        chkCalcGefahren_Zuschlag6.Enabled = chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked

        ' F has a percentage field for each of the six Zuschläge, while ED, LW and ST only have
        ' fields for 2, 3 and 6. Each field needs both its line and its Zuschlag checked.
        perCalc_Zuschlag1_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag1.Checked
        perCalc_Zuschlag2_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag2.Checked
        perCalc_Zuschlag3_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag3.Checked
        perCalc_Zuschlag4_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag4.Checked
        perCalc_Zuschlag5_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag5.Checked
        perCalc_Zuschlag6_F.Enabled = chkCalc_F.Checked And chkCalcGefahren_Zuschlag6.Checked
        perCalc_Zuschlag2_ED.Enabled = chkCalc_ED.Checked And chkCalcGefahren_Zuschlag2.Checked
        perCalc_Zuschlag3_ED.Enabled = chkCalc_ED.Checked And chkCalcGefahren_Zuschlag3.Checked
        perCalc_Zuschlag6_ED.Enabled = chkCalc_ED.Checked And chkCalcGefahren_Zuschlag6.Checked
        perCalc_Zuschlag2_LW.Enabled = chkCalc_LW.Checked And chkCalcGefahren_Zuschlag2.Checked
        perCalc_Zuschlag3_LW.Enabled = chkCalc_LW.Checked And chkCalcGefahren_Zuschlag3.Checked
        perCalc_Zuschlag6_LW.Enabled = chkCalc_LW.Checked And chkCalcGefahren_Zuschlag6.Checked
        perCalc_Zuschlag2_ST.Enabled = chkCalc_ST.Checked And chkCalcGefahren_Zuschlag2.Checked
        perCalc_Zuschlag3_ST.Enabled = chkCalc_ST.Checked And chkCalcGefahren_Zuschlag3.Checked
        perCalc_Zuschlag6_ST.Enabled = chkCalc_ST.Checked And chkCalcGefahren_Zuschlag6.Checked
        ' Gruppe 9 SB Varianten
        grpCalc_9_SBVarianten.Enabled = SparteAusgewaehlt And (chkCalc_ED.Checked Or chkCalc_ST.Checked Or chkCalc_LW.Checked) And SB = ""
        ' Group 9 as a whole is enabled only while SB is empty and ED, ST or LW is checked; F has
        ' no SB combo.
        cmbCalcSB_ED.Enabled = chkCalc_ED.Checked
        cmbCalcSB_ST.Enabled = chkCalc_ST.Checked
        cmbCalcSB_LW.Enabled = chkCalc_LW.Checked
        ' Gruppe 11 Weitere Verts
        chkCalc_Opt1_Unruhen.Enabled = chkCalc_F.Checked
        chkCalc_Opt2_Fahrzeuganprall.Enabled = chkCalc_F.Checked
        chkCalc_Opt3_Elementar.Enabled = chkCalc_ST.Checked

        ' Gruppe 10 Betriebsunterbrechung
        grpCalc_10_Betriebsunterbrechung.Enabled = SparteAusgewaehlt And (chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked)
        ' The BU checkboxes are disabled when their line is off or neither KleinBU nor MittlereBU
        ' is set, but they are not unchecked here.
        chkGG_BU_F.Enabled = chkCalc_F.Checked And (KleinBU Or MittlereBU)
        chkGG_BU_ED.Enabled = chkCalc_ED.Checked And (KleinBU Or MittlereBU)
        chkGG_BU_LW.Enabled = chkCalc_LW.Checked And (KleinBU Or MittlereBU)
        chkGG_BU_ST.Enabled = chkCalc_ST.Checked And (KleinBU Or MittlereBU)
        ' The Elementar BU checkbox cannot be edited; its state is derived on the next line from
        ' ST, BU ST, Elementar and the BU size flags.
        chkGG_BU_Elementar.Enabled = False
        chkGG_BU_Elementar.Checked = chkCalc_ST.Checked And chkGG_BU_ST.Checked And (chkCalc_Opt3_Elementar.Checked) And (KleinBU Or MittlereBU)
        bsCalc_BU_F_man.Enabled = chkGG_BU_F.Checked
        bsCalc_BU_ED_man.Enabled = chkGG_BU_ED.Checked
        bsCalc_BU_LW_man.Enabled = chkGG_BU_LW.Checked
        bsCalc_BU_ST_man.Enabled = chkGG_BU_ST.Checked
        bsCalc_BU_ELEM_man.Enabled = chkGG_BU_Elementar.Checked
        ' Gruppe 5 Sicherungsmassnahmen (Gebäude)
        grpCalc_5_Sicherungsmassnahmen.Enabled = SparteAusgewaehlt And chkCalc_ED.Checked
        ' Rabatt 3 and 4 use the negation of the EMA requirement from enableEMA, so they are
        ' disabled exactly when an EMA is required or ED is off.
        chkCalc_Rabatt3_ED.Enabled = (chkCalc_ED.Checked And Not (SK = 2 And curCalc_GG_VSU.DecimalValue > 250000) And Not (SK = 3 And curCalc_GG_VSU.DecimalValue > 100000)) And Not (SK = 1 And curCalc_GG_VSU.DecimalValue >= 1000000) And Not EMA And Not Leichtbauweise
        chkCalc_Rabatt4_ED.Enabled = (chkCalc_ED.Checked And Not (SK = 2 And curCalc_GG_VSU.DecimalValue > 250000) And Not (SK = 3 And curCalc_GG_VSU.DecimalValue > 100000)) And Not (SK = 1 And curCalc_GG_VSU.DecimalValue >= 1000000) And Not EMA And Not Leichtbauweise
        ' This runs before the unchecking below, because afterwards a removed discount could no
        ' longer be detected.
        If (chkCalc_Rabatt3_ED.Checked And chkCalc_Rabatt3_ED.Enabled = False) Or (chkCalc_Rabatt4_ED.Checked And chkCalc_Rabatt4_ED.Enabled = False) Then
            RentadorMsgBox("Die ED-Sicherungsrabatte für EMA werden aufgrund der gemachten Angaben entfernt!", MsgBoxStyle.Exclamation, "")
        End If
        ' Unchecking raises CheckedChanged, which runs enableFields again through the handler
        ' above.
        chkCalc_Rabatt3_ED.Checked = chkCalc_Rabatt3_ED.Checked And chkCalc_Rabatt3_ED.Enabled
        chkCalc_Rabatt4_ED.Checked = chkCalc_Rabatt4_ED.Checked And chkCalc_Rabatt4_ED.Enabled
        perCalc_Rabatt1_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt1_ED.Checked
        perCalc_Rabatt2_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt2_ED.Checked
        perCalc_Rabatt3_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt3_ED.Checked
        perCalc_Rabatt4_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt4_ED.Checked
        perCalc_Rabatt5_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt5_ED.Checked
        perCalc_Rabatt6_ED.Enabled = chkCalc_ED.Checked And chkCalc_Rabatt6_ED.Checked
        ' Gruppe 4 Bruchteilrabatt
        grpCalc_4_Bruchteilrabatt.Enabled = SparteAusgewaehlt And chkVSeKlausel3.Checked
        ' The Bruchteil combos need both their line and Klausel 3.
        cmbCalc_BTR_ED.Enabled = chkCalc_ED.Checked And chkVSeKlausel3.Checked
        cmbCalc_BTR_LW.Enabled = chkCalc_LW.Checked And chkVSeKlausel3.Checked
        cmbCalc_BTR_ST.Enabled = chkCalc_ST.Checked And chkVSeKlausel3.Checked
        ' The "<> 0" guard avoids setting the index again when it is already 0. A combo at -1 is
        ' also forced to 0, and each reset raises SelectedIndexChanged, which runs
        ' plausiBruchteilrabatt.
        If cmbCalc_BTR_ED.SelectedIndex <> 0 And Not (SparteAusgewaehlt And chkCalc_ED.Checked And chkVSeKlausel3.Checked) Then cmbCalc_BTR_ED.SelectedIndex = 0
        If cmbCalc_BTR_LW.SelectedIndex <> 0 And Not (SparteAusgewaehlt And chkCalc_LW.Checked And chkVSeKlausel3.Checked) Then cmbCalc_BTR_LW.SelectedIndex = 0
        If cmbCalc_BTR_ST.SelectedIndex <> 0 And Not (SparteAusgewaehlt And chkCalc_ST.Checked And chkVSeKlausel3.Checked) Then cmbCalc_BTR_ST.SelectedIndex = 0
        ' Gruppe 8 Besondere Einschlüsse
        grpCalc_8_BesondereEinschlüsse.Enabled = SparteAusgewaehlt And (chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked)
        ' The set of special inclusions differs per line: F has 341, 342, 345 and 346; ED lacks
        ' 342; LW adds 343 and 344; ST matches F.
        chkCalc341_F.Enabled = chkCalc_F.Checked
        chkCalc342_F.Enabled = chkCalc_F.Checked
        chkCalc345_F.Enabled = chkCalc_F.Checked
        chkCalc346_F.Enabled = chkCalc_F.Checked
        chkCalc341_ED.Enabled = chkCalc_ED.Checked
        chkCalc345_ED.Enabled = chkCalc_ED.Checked
        chkCalc346_ED.Enabled = chkCalc_ED.Checked
        chkCalc341_LW.Enabled = chkCalc_LW.Checked
        chkCalc342_LW.Enabled = chkCalc_LW.Checked
        chkCalc343_LW.Enabled = chkCalc_LW.Checked
        chkCalc344_LW.Enabled = chkCalc_LW.Checked
        chkCalc345_LW.Enabled = chkCalc_LW.Checked
        chkCalc346_LW.Enabled = chkCalc_LW.Checked
        chkCalc341_ST.Enabled = chkCalc_ST.Checked
        chkCalc342_ST.Enabled = chkCalc_ST.Checked
        chkCalc345_ST.Enabled = chkCalc_ST.Checked
        chkCalc346_ST.Enabled = chkCalc_ST.Checked
        ' Gruppe 12 Nachlässe
        grpCalc_12_Nachlässe.Enabled = SparteAusgewaehlt And (chkCalc_F.Checked Or chkCalc_ED.Checked Or chkCalc_LW.Checked Or chkCalc_ST.Checked)
        ' SN and RiZ are offered only while the line is checked and its ABS, Nachlass and Zuschlag
        ' are all zero. Example: perCalc_Zuschlag_F = 5 disables perCalc_SN_F and perCalc_RiZ_F.
        perCalc_SN_F.Enabled = bsCalc_ABS_F.DecimalValue = 0 And perCalc_Nachlass_F.DecimalValue = 0 And perCalc_Zuschlag_F.DecimalValue = 0 And chkCalc_F.Checked
        perCalc_RiZ_F.Enabled = bsCalc_ABS_F.DecimalValue = 0 And perCalc_Nachlass_F.DecimalValue = 0 And perCalc_Zuschlag_F.DecimalValue = 0 And chkCalc_F.Checked
        perCalc_SN_ED.Enabled = bsCalc_ABS_ED.DecimalValue = 0 And perCalc_Nachlass_ED.DecimalValue = 0 And perCalc_Zuschlag_ED.DecimalValue = 0 And chkCalc_ED.Checked
        perCalc_RiZ_ED.Enabled = bsCalc_ABS_ED.DecimalValue = 0 And perCalc_Nachlass_ED.DecimalValue = 0 And perCalc_Zuschlag_ED.DecimalValue = 0 And chkCalc_ED.Checked
        perCalc_SN_LW.Enabled = bsCalc_ABS_LW.DecimalValue = 0 And perCalc_Nachlass_LW.DecimalValue = 0 And perCalc_Zuschlag_LW.DecimalValue = 0 And chkCalc_LW.Checked
        perCalc_RiZ_LW.Enabled = bsCalc_ABS_LW.DecimalValue = 0 And perCalc_Nachlass_LW.DecimalValue = 0 And perCalc_Zuschlag_LW.DecimalValue = 0 And chkCalc_LW.Checked
        perCalc_SN_ST.Enabled = bsCalc_ABS_ST.DecimalValue = 0 And perCalc_Nachlass_ST.DecimalValue = 0 And perCalc_Zuschlag_ST.DecimalValue = 0 And chkCalc_ST.Checked
        perCalc_RiZ_ST.Enabled = bsCalc_ABS_ST.DecimalValue = 0 And perCalc_Nachlass_ST.DecimalValue = 0 And perCalc_Zuschlag_ST.DecimalValue = 0 And chkCalc_ST.Checked
    End Sub
#End Region

End Class
