' Puts a multi-section tariff input panel into a known state and keeps its layout and dependent
' fields consistent. ResetValues sets every input to its default and trims the dynamic
' Betriebsarten lists down to their first entry, with IsLoading raised while it runs.
' GruppenAusblenden decides which groups are shown for the current ApplicationLevel. A chain of
' VisibleChanged/SizeChanged/LocationChanged handlers then stacks the groups, and each move of one
' group triggers the next handler down to the control's own Height. The checkbox, option and edit
' handlers do not calculate anything; they only turn UI changes into the class's events for the
' host.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraEditors.Controls

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

#Region "Standard Functions and Subroutines"

    '##ModelId=3DE602FC03A6
    Public Sub ResetValues()
        ' The flag covers the whole reset. It is cleared only at the last line, after the Try
        ' block, so an exception caught there still leaves IsLoading False.
        IsLoading = True

        ' The four curCalc_GG_VSU edits and the four VSU fields are zeroed together, so the edits
        ' and the VSU object both start from zero.
        curCalc_GG_VSU1.DecimalValue = 0
        curCalc_GG_VSU2.DecimalValue = 0
        curCalc_GG_VSU3.DecimalValue = 0
        curCalc_GG_VSU4.DecimalValue = 0
        VSU.VSU_Betriebseinrichtung = 0
        VSU.VSU_Vorraete = 0
        VSU.VSU_Vorsorge = 0
        VSU.VSU_InEinerPosition = 0

        curCalc_GG_VSU2_1.DecimalValue = 0
        curCalc_GG_VSU2_2.DecimalValue = 0
        curCalc_GG_VSU2_3.DecimalValue = 0
        curCalc_GG_VSU2_4.DecimalValue = 0
        curCalc_GG_VSU2_5.DecimalValue = 0
        curCalc_GG_VSU2_6.DecimalValue = 0
        curCalc_GG_VSU2_7.DecimalValue = 0
        curCalc_GG_VSU2_8.DecimalValue = 0

        curCalc_GG_VSU2_9.DecimalValue = 0

        GenNumericEdit8.DecimalValue = 0
        GenNumericEdit7.DecimalValue = 0
        GenNumericEdit6.DecimalValue = 0
        GenNumericEdit5.DecimalValue = 0
        GenNumericEdit4.DecimalValue = 0
        GenNumericEdit3.DecimalValue = 0
        GenNumericEdit2.DecimalValue = 0
        GenNumericEdit1.DecimalValue = 0


        ' These are the same clause defaults that GruppenAusblenden forces: summarisch and Terror
        ' on, Klausel 1 to 3 off.
        chkVSeSummarisch.Checked = True
        chkVSeKlausel1.Checked = False
        chkVSeKlausel2.Checked = False
        chkVSeKlausel3.Checked = False
        chkVSeKlauselTerror.Checked = True

        curBUVSU.DecimalValue = 0

        perNachlassHaftzeit.DecimalValue = 0    'Nachlass Haftzeit bei vorübergehender Betriebseinstellung

        ' Changing this index raises SelectedIndexChanged, which all four chkGG_BU_* handlers
        ' below handle. A reset from another index therefore fires four Risiko*BUSelectedChanged
        ' events and four RisikenChanged events. Nothing fires if the index is already 0.
        optBetriebsunterbrechung.SelectedIndex = 0   '0=Betriebsunterbrechung versichern
        cmbBUHaftzeit.SelectedIndex = 0  '0=Haftzeit 12 Monate

        ' The six curCalc34x_VSU amounts and the six Gefahren surcharge checkboxes below are
        ' cleared independently of any risk section.
        curCalc341_VSU.DecimalValue = 0
        curCalc342_VSU.DecimalValue = 0
        curCalc343_VSU.DecimalValue = 0
        curCalc344_VSU.DecimalValue = 0
        curCalc345_VSU.DecimalValue = 0
        curCalc346_VSU.DecimalValue = 0


        chkCalcGefahren_Zuschlag1.Checked = False
        chkCalcGefahren_Zuschlag2.Checked = False
        chkCalcGefahren_Zuschlag3.Checked = False
        chkCalcGefahren_Zuschlag4.Checked = False
        chkCalcGefahren_Zuschlag5.Checked = False
        chkCalcGefahren_Zuschlag6.Checked = False


        ' A CheckedChanged event, and with it chkGG_BU_F_CheckedChanged, is raised only when
        ' Checked actually changes from False to True.
        chkCalc_F.Checked = True


        ' Each risk section (F, then ED, LW, ST) follows the same pattern. The risk checkbox is
        ' turned on, manual rate, discount and surcharge fields are zeroed, combos go to index 0,
        ' options are unchecked, SN/RiZ are zeroed and the BU checkbox is turned off.
        bsCalc_ABS_F.DecimalValue = 0
        perCalc_Nachlass_F.DecimalValue = 0
        perCalc_Zuschlag_F.DecimalValue = 0

        chkCalc_Opt1_Unruhen.Checked = False
        chkCalc_Opt2_Fahrzeuganprall.Checked = False

        perCalc_Zuschlag2_F.DecimalValue = 0
        perCalc_Zuschlag3_F.DecimalValue = 0
        perCalc_Zuschlag5_F.DecimalValue = 0

        perCalc_Zuschlag6_F.DecimalValue = 0

        chkCalc341_F.Checked = False
        chkCalc342_F.Checked = False

        chkCalc345_F.Checked = False
        chkCalc346_F.Checked = False

        bsCalc345_F.DecimalValue = 0
        bsCalc346_F.DecimalValue = 0

        perCalc_SN_F.DecimalValue = 0
        perCalc_RiZ_F.DecimalValue = 0
        bsTerrorWE.DecimalValue = 0

        chkGG_BU_F.Checked = False

        bsTerrorWEBU.DecimalValue = 0

        chkCalc_ED.Checked = True
        ' The handler is called directly because setting Checked to True raises no CheckedChanged
        ' event when chkCalc_ED was already checked. Nothing is passed as the event args.
        chkCalc_ED_CheckedChanged(chkCalc_ED, Nothing)
        bsCalc_ABS_ED.DecimalValue = 0
        perCalc_Nachlass_ED.DecimalValue = 0
        perCalc_Zuschlag_ED.DecimalValue = 0
        cmbCalc_BTR_ED.SelectedIndex = 0

        chkCalc_Rabatt1_ED.Checked = False
        chkCalc_Rabatt2_ED.Checked = False
        chkCalc_Rabatt3_ED.Checked = False
        chkCalc_Rabatt4_ED.Checked = False
        chkCalc_Rabatt5_ED.Checked = False
        chkCalc_Rabatt6_ED.Checked = False


        perCalc_Rabatt6_ED.DecimalValue = 0

        perCalc_Zuschlag2_ED.DecimalValue = 0
        perCalc_Zuschlag3_ED.DecimalValue = 0

        perCalc_Zuschlag6_ED.DecimalValue = 0

        chkCalc341_ED.Checked = False

        chkCalc345_ED.Checked = False
        chkCalc346_ED.Checked = False

        bsCalc345_ED.DecimalValue = 0
        bsCalc346_ED.DecimalValue = 0

        ' Index 0 of each SB combo is the "keine" entry, as the inline comment here and for LW
        ' shows.
        cmbCalcSB_ED.SelectedIndex = 0   '0 = keine

        perCalc_SN_ED.DecimalValue = 0
        perCalc_RiZ_ED.DecimalValue = 0

        chkGG_BU_ED.Checked = False
        chkCalc_LW.Checked = True
        bsCalc_ABS_LW.DecimalValue = 0
        perCalc_Nachlass_LW.DecimalValue = 0
        perCalc_Zuschlag_LW.DecimalValue = 0
        cmbCalc_BTR_LW.SelectedIndex = 0

        perCalc_Zuschlag2_LW.DecimalValue = 0
        perCalc_Zuschlag3_LW.DecimalValue = 0

        perCalc_Zuschlag6_LW.DecimalValue = 0


        chkCalc341_LW.Checked = False
        chkCalc342_LW.Checked = False
        chkCalc343_LW.Checked = False
        chkCalc344_LW.Checked = False
        chkCalc345_LW.Checked = False
        chkCalc346_LW.Checked = False

        bsCalc345_LW.DecimalValue = 0
        bsCalc346_LW.DecimalValue = 0

        cmbCalcSB_LW.SelectedIndex = 0      '0 = keine


        perCalc_SN_LW.DecimalValue = 0
        perCalc_RiZ_LW.DecimalValue = 0

        chkGG_BU_LW.Checked = False

        chkCalc_ST.Checked = True
        bsCalc_ABS_ST.DecimalValue = 0
        perCalc_Nachlass_ST.DecimalValue = 0
        perCalc_Zuschlag_ST.DecimalValue = 0
        cmbCalc_BTR_ST.SelectedIndex = 0


        chkCalc_Opt3_Elementar.Checked = False

        perCalc_Zuschlag2_ST.DecimalValue = 0
        perCalc_Zuschlag3_ST.DecimalValue = 0
        perCalc_Zuschlag6_ST.DecimalValue = 0

        chkCalc341_ST.Checked = False
        chkCalc342_ST.Checked = False

        chkCalc345_ST.Checked = False
        chkCalc346_ST.Checked = False

        bsCalc345_ST.DecimalValue = 0
        bsCalc346_ST.DecimalValue = 0

        cmbCalcSB_ST.SelectedIndex = 0

        perCalc_SN_ST.DecimalValue = 0
        perCalc_RiZ_ST.DecimalValue = 0

        chkGG_BU_ST.Checked = False

        chkGG_BU_Elementar.Checked = False

        ' The products of all four Tarifierung objects are marked inactive, whatever the
        ' checkboxes above were set to.
        TarifierungFE.ProduktAktiv = False
        TarifierungED.ProduktAktiv = False
        TarifierungLW.ProduktAktiv = False
        TarifierungST.ProduktAktiv = False

        ' Any exception from the list trimming is swallowed by the empty Catch. Execution then
        ' continues to clear IsLoading.
        Try
            optBetriebInnerhalb.SelectedIndex = -1
            optBetriebUmgebung.SelectedIndex = -1

            'Remove Controls from Gruppe
            Dim i As Int16
            ' Indices 1 to Anz-1 are the dynamically added entries, and index 0 stays in the
            ' group. Example: with AnzBetriebsartenInnerhalb = 3, entries 1 and 2 are removed from
            ' grp05bBesGefahrenFeuer. With 1, the loop body never runs.
            For i = 1 To AnzBetriebsartenInnerhalb - 1
                Me.grp05bBesGefahrenFeuer.Controls.Remove(marrBetriebsartenInnerhalb(i))
            Next i
            AnzBetriebsartenInnerhalb = 1
            ' ReDim Preserve with an upper bound of 1 keeps array slots 0 and 1 along with their
            ' references. Entry 0 is then reset in place rather than recreated, so it stays in the
            ' group's Controls.
            ReDim Preserve marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb)
            marrBetriebsartenInnerhalb(0).ResetValues()


            ' Same trimming as above, applied to the Nachbarschaft list in grp05cBesGefahrenFeuer.
            Dim h As Int16
            For h = 1 To AnzBetriebsartenNachbarschaft - 1
                Me.grp05cBesGefahrenFeuer.Controls.Remove(marrBetriebsartenNachbarschaft(h))
            Next h
            AnzBetriebsartenNachbarschaft = 1
            ReDim Preserve marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
            marrBetriebsartenNachbarschaft(0).ResetValues()

        Catch ex As Exception

        End Try

        IsLoading = False
    End Sub

    ''' <summary>
    ''' Lets the host react to wheel movement over any of the groups listed in doScroll, for example
    ''' to scroll the container.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Forwards the group's MouseEventArgs unchanged with this panel as the sender. Any exception
    ''' thrown by a subscriber is swallowed here.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        grpCalc_1_VSU.MouseWheel, _
        grpCalc_2_Grundbeitragssatz.MouseWheel, _
        grpCalc_3_AbweichenderGrundbeitragssatz.MouseWheel, _
        grpCalc_4_Bruchteilrabatt.MouseWheel, _
        grpCalc_5_Sicherungsmassnahmen.MouseWheel, _
        grpCalc_7_ZuschlagGefahren.MouseWheel, _
        grp05bBesGefahrenFeuer.MouseWheel, _
        grp05cBesGefahrenFeuer.MouseWheel, _
        grpCalc_8_BesondereEinschlüsse.MouseWheel, _
        grpCalc_9_SBVarianten.MouseWheel, _
        grpCalc_10_Betriebsunterbrechung.MouseWheel, _
        grpCalc_11_EE.MouseWheel, _
        grpCalc_12_Nachlässe.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub

    '##ModelId=3DE602FC03B3
    Public Sub GruppenAusblenden()

        ' Or is evaluated without short-circuit, so the group is visible exactly when the level is
        ' 1 or 2.
        Me.grpCalc_1bKlauseln.Visible = (ApplicationLevel = 1) Or (ApplicationLevel = 2)

        ' These clause defaults are forced on every call, independent of the level. Calling this
        ' after user input discards those clause choices.
        chkVSeSummarisch.Checked = True
        chkVSeKlausel1.Checked = False
        chkVSeKlausel2.Checked = False
        chkVSeKlausel3.Checked = False
        chkVSeKlauselTerror.Checked = True


        ' Level 1 changes nothing, and levels other than 1 to 3 match no case. Levels 2 and 3 hide
        ' groups and restack the rest 10 pixels apart. Example: grp2 at Top 100 with Height 200
        ' puts grpCalc_4 at 310. Each Top assignment also fires the LocationChanged chain below,
        ' which uses globalLayout.ABSTAND_GRUPPEN, so the final positions come from whichever ran
        ' last.
        Select Case ApplicationLevel
            Case 1
            Case 2
                Me.grpCalc_3_AbweichenderGrundbeitragssatz.Visible = False
                Me.grpCalc_4_Bruchteilrabatt.Top = grpCalc_2_Grundbeitragssatz.Top + grpCalc_2_Grundbeitragssatz.Height + 10
                Me.grpCalc_5_Sicherungsmassnahmen.Top = grpCalc_4_Bruchteilrabatt.Top + grpCalc_4_Bruchteilrabatt.Height + 10
                Me.grpCalc_7_ZuschlagGefahren.Top = grpCalc_5_Sicherungsmassnahmen.Top + grpCalc_5_Sicherungsmassnahmen.Height + 10
                ' The explicit stacking jumps from grpCalc_7 to grpCalc_8. The grp05b and grp05c
                ' groups are placed only by the change handlers further down.
                Me.grpCalc_8_BesondereEinschlüsse.Top = grpCalc_7_ZuschlagGefahren.Top + grpCalc_7_ZuschlagGefahren.Height + 10
                Me.grpCalc_9_SBVarianten.Top = grpCalc_8_BesondereEinschlüsse.Top + grpCalc_8_BesondereEinschlüsse.Height + 10
                Me.grpCalc_10_Betriebsunterbrechung.Top = grpCalc_9_SBVarianten.Top + grpCalc_9_SBVarianten.Height + 10
                Me.grpCalc_11_EE.Top = grpCalc_10_Betriebsunterbrechung.Top + grpCalc_10_Betriebsunterbrechung.Height + 10
                Me.grpCalc_12_Nachlässe.Top = grpCalc_11_EE.Top + grpCalc_11_EE.Height + 10

            Case 3
                Me.grpCalc_3_AbweichenderGrundbeitragssatz.Visible = False
                Me.grpCalc_4_Bruchteilrabatt.Visible = False
                Me.grpCalc_5_Sicherungsmassnahmen.Top = grpCalc_2_Grundbeitragssatz.Top + grpCalc_2_Grundbeitragssatz.Height + 10
                Me.grpCalc_7_ZuschlagGefahren.Top = grpCalc_5_Sicherungsmassnahmen.Top + grpCalc_5_Sicherungsmassnahmen.Height + 10
                Me.grpCalc_8_BesondereEinschlüsse.Top = grpCalc_7_ZuschlagGefahren.Top + grpCalc_7_ZuschlagGefahren.Height + 10
                Me.grpCalc_9_SBVarianten.Top = grpCalc_8_BesondereEinschlüsse.Top + grpCalc_8_BesondereEinschlüsse.Height + 10
                Me.grpCalc_10_Betriebsunterbrechung.Top = grpCalc_9_SBVarianten.Top + grpCalc_9_SBVarianten.Height + 10
                Me.grpCalc_11_EE.Top = grpCalc_10_Betriebsunterbrechung.Top + grpCalc_10_Betriebsunterbrechung.Height + 10
                Me.grpCalc_12_Nachlässe.Top = grpCalc_11_EE.Top + grpCalc_11_EE.Height + 10
        End Select
    End Sub

    ''' <summary>
    ''' Each of the three Bruchteil handlers passes the edit's new DecimalValue in its own
    ''' BruchteilVSUChanged event for ED, LW or ST.
    ''' </summary>
    Private Sub curBTVSeED_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curBTVSeED.EditValueChanged
        'Bruchteil in VSU wurde geändert
        RaiseEvent BruchteilVSUChanged_ED(curBTVSeED.DecimalValue)
    End Sub

    Private Sub curBTVSLW_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curBTVSeLW.EditValueChanged
        'Bruchteil in VSU wurde geändert
        RaiseEvent BruchteilVSUChanged_LW(curBTVSeLW.DecimalValue)
    End Sub

    Private Sub curBTVSeST_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curBTVSeST.EditValueChanged
        'Bruchteil in VSU wurde geändert
        RaiseEvent BruchteilVSUChanged_ST(curBTVSeST.DecimalValue)
    End Sub

    ''' <summary>
    ''' The event carries True only when both the risk checkbox and its BU checkbox are checked.
    ''' optBetriebsunterbrechung's index does not enter the value, but changing it still re-raises
    ''' these events.
    ''' </summary>
    Private Sub chkGG_BU_F_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    chkCalc_F.CheckedChanged, _
    chkGG_BU_F.CheckedChanged, _
    optBetriebsunterbrechung.SelectedIndexChanged
        ' RisikenChanged receives the original sender, so the host can tell which control
        ' triggered it.
        RaiseEvent RisikoFEBUSelectedChanged(Me.chkGG_BU_F.Checked And Me.chkCalc_F.Checked)
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same combination for ED. Boolean And evaluates both operands, which is harmless for plain
    ''' Checked reads.
    ''' </summary>
    Private Sub chkGG_BU_ED_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    chkCalc_ED.CheckedChanged, _
    chkGG_BU_ED.CheckedChanged, _
    optBetriebsunterbrechung.SelectedIndexChanged
        RaiseEvent RisikoEDBUSelectedChanged(Me.chkGG_BU_ED.Checked And Me.chkCalc_ED.Checked)
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    Private Sub chkGG_BU_LW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    chkCalc_LW.CheckedChanged, _
    chkGG_BU_LW.CheckedChanged, _
    optBetriebsunterbrechung.SelectedIndexChanged
        RaiseEvent RisikoLWBUSelectedChanged(Me.chkGG_BU_LW.Checked And Me.chkCalc_LW.Checked)
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    Private Sub chkGG_BU_ST_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    chkCalc_ST.CheckedChanged, _
    chkGG_BU_ST.CheckedChanged, _
    optBetriebsunterbrechung.SelectedIndexChanged
        RaiseEvent RisikoSTBUSelectedChanged(Me.chkGG_BU_ST.Checked And Me.chkCalc_ST.Checked)
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    ''' <summary>
    ''' After Load, IsLoading is False even if ResetValues was never called.
    ''' </summary>
    Private Sub conGewerbeSparteGewerbe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsLoading = False
    End Sub

    ''' <summary>
    ''' The layout chain runs 2 → 1b → 3 → 4 → 5 → 7 → 05b → 05c → 8 → 9 → 10 → 11 → 12 → Height. A
    ''' visible group puts the next one below it plus ABSTAND_GRUPPEN. A hidden group passes its own
    ''' Top on, so it takes no space. Example: grp2 at Top 0 with Height 120 and a spacing of 8 puts
    ''' 1b at 128. If 1b is hidden, grp3 also sits at 128.
    ''' </summary>
    Private Sub grpCalc_2_Grundbeitragssatz_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_2_Grundbeitragssatz.VisibleChanged, grpCalc_2_Grundbeitragssatz.SizeChanged, grpCalc_2_Grundbeitragssatz.LocationChanged
        If Me.grpCalc_2_Grundbeitragssatz.Visible = True Then
            Me.grpCalc_1bKlauseln.Top = (Me.grpCalc_2_Grundbeitragssatz.Top + Me.grpCalc_2_Grundbeitragssatz.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_1bKlauseln.Top = Me.grpCalc_2_Grundbeitragssatz.Top
        End If
    End Sub

    ''' <summary>
    ''' Setting grpCalc_3's Top raises its LocationChanged, which runs the next handler. In this way
    ''' one change ripples down the whole chain.
    ''' </summary>
    Private Sub grpCalc_1bKlauseln_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_1bKlauseln.VisibleChanged, grpCalc_1bKlauseln.SizeChanged, grpCalc_1bKlauseln.LocationChanged
        If Me.grpCalc_1bKlauseln.Visible = True Then
            Me.grpCalc_3_AbweichenderGrundbeitragssatz.Top = (Me.grpCalc_1bKlauseln.Top + Me.grpCalc_1bKlauseln.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_3_AbweichenderGrundbeitragssatz.Top = Me.grpCalc_1bKlauseln.Top
        End If
    End Sub

    Private Sub grpCalc_3_AbweichenderGrundbeitragssatz_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_3_AbweichenderGrundbeitragssatz.VisibleChanged, grpCalc_3_AbweichenderGrundbeitragssatz.SizeChanged, grpCalc_3_AbweichenderGrundbeitragssatz.LocationChanged
        If Me.grpCalc_3_AbweichenderGrundbeitragssatz.Visible = True Then
            Me.grpCalc_4_Bruchteilrabatt.Top = (Me.grpCalc_3_AbweichenderGrundbeitragssatz.Top + Me.grpCalc_3_AbweichenderGrundbeitragssatz.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_4_Bruchteilrabatt.Top = Me.grpCalc_3_AbweichenderGrundbeitragssatz.Top
        End If
    End Sub

    Private Sub grpCalc_4_Bruchteilrabatt_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_4_Bruchteilrabatt.VisibleChanged, grpCalc_4_Bruchteilrabatt.SizeChanged, grpCalc_4_Bruchteilrabatt.LocationChanged
        If Me.grpCalc_4_Bruchteilrabatt.Visible = True Then
            Me.grpCalc_5_Sicherungsmassnahmen.Top = (Me.grpCalc_4_Bruchteilrabatt.Top + Me.grpCalc_4_Bruchteilrabatt.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_5_Sicherungsmassnahmen.Top = Me.grpCalc_4_Bruchteilrabatt.Top
        End If
    End Sub

    Private Sub grpCalc_5_Sicherungsmassnahmen_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_5_Sicherungsmassnahmen.VisibleChanged, grpCalc_5_Sicherungsmassnahmen.SizeChanged, grpCalc_5_Sicherungsmassnahmen.LocationChanged
        If Me.grpCalc_5_Sicherungsmassnahmen.Visible = True Then
            Me.grpCalc_7_ZuschlagGefahren.Top = (Me.grpCalc_5_Sicherungsmassnahmen.Top + Me.grpCalc_5_Sicherungsmassnahmen.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_7_ZuschlagGefahren.Top = Me.grpCalc_5_Sicherungsmassnahmen.Top
        End If
    End Sub

    ''' <summary>
    ''' grpCalc_7 is followed by the two special-hazard groups, not by grpCalc_8.
    ''' </summary>
    Private Sub grpCalc_7_ZuschlagGefahren_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_7_ZuschlagGefahren.VisibleChanged, grpCalc_7_ZuschlagGefahren.SizeChanged, grpCalc_7_ZuschlagGefahren.LocationChanged
        If Me.grpCalc_7_ZuschlagGefahren.Visible = True Then
            Me.grp05bBesGefahrenFeuer.Top = (Me.grpCalc_7_ZuschlagGefahren.Top + Me.grpCalc_7_ZuschlagGefahren.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grp05bBesGefahrenFeuer.Top = Me.grpCalc_7_ZuschlagGefahren.Top
        End If
    End Sub

    ''' <summary>
    ''' grp05b's height changes whenever Betriebsarten entries are added or removed, so its
    ''' SizeChanged moves everything below it.
    ''' </summary>
    Private Sub grp05bBesGefahrenFeuer_ZuschlagGefahren_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05bBesGefahrenFeuer.VisibleChanged, grp05bBesGefahrenFeuer.SizeChanged, grp05bBesGefahrenFeuer.LocationChanged
        If Me.grp05bBesGefahrenFeuer.Visible = True Then
            Me.grp05cBesGefahrenFeuer.Top = Me.grp05bBesGefahrenFeuer.Top + Me.grp05bBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grp05cBesGefahrenFeuer.Top = Me.grp05bBesGefahrenFeuer.Top
        End If
    End Sub

    ''' <summary>
    ''' grp05c closes the inserted pair and hands off to grpCalc_8.
    ''' </summary>
    Private Sub grp05cBesGefahrenFeuer_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp05cBesGefahrenFeuer.VisibleChanged, grp05cBesGefahrenFeuer.SizeChanged, grp05cBesGefahrenFeuer.LocationChanged
        If Me.grp05cBesGefahrenFeuer.Visible = True Then
            Me.grpCalc_8_BesondereEinschlüsse.Top = Me.grp05cBesGefahrenFeuer.Top + Me.grp05cBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_8_BesondereEinschlüsse.Top = Me.grp05cBesGefahrenFeuer.Top
        End If
    End Sub

    Private Sub grpCalc_8_BesondereEinschlüsse_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_8_BesondereEinschlüsse.VisibleChanged, grpCalc_8_BesondereEinschlüsse.SizeChanged, grpCalc_8_BesondereEinschlüsse.LocationChanged
        If Me.grpCalc_8_BesondereEinschlüsse.Visible = True Then
            Me.grpCalc_9_SBVarianten.Top = (Me.grpCalc_8_BesondereEinschlüsse.Top + Me.grpCalc_8_BesondereEinschlüsse.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_9_SBVarianten.Top = Me.grpCalc_8_BesondereEinschlüsse.Top
        End If
    End Sub

    Private Sub grpCalc_9_SBVarianten_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_9_SBVarianten.VisibleChanged, grpCalc_9_SBVarianten.SizeChanged, grpCalc_9_SBVarianten.LocationChanged
        If Me.grpCalc_9_SBVarianten.Visible = True Then
            Me.grpCalc_10_Betriebsunterbrechung.Top = (Me.grpCalc_9_SBVarianten.Top + Me.grpCalc_9_SBVarianten.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_10_Betriebsunterbrechung.Top = Me.grpCalc_9_SBVarianten.Top
        End If
    End Sub

    Private Sub grpCalc_10_Betriebsunterbrechung_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_10_Betriebsunterbrechung.VisibleChanged, grpCalc_10_Betriebsunterbrechung.SizeChanged, grpCalc_10_Betriebsunterbrechung.LocationChanged
        If Me.grpCalc_10_Betriebsunterbrechung.Visible = True Then
            Me.grpCalc_11_EE.Top = (Me.grpCalc_10_Betriebsunterbrechung.Top + Me.grpCalc_10_Betriebsunterbrechung.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_11_EE.Top = Me.grpCalc_10_Betriebsunterbrechung.Top
        End If
    End Sub

    Private Sub grpCalc_11_EE_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_11_EE.VisibleChanged, grpCalc_11_EE.SizeChanged, grpCalc_11_EE.LocationChanged
        If Me.grpCalc_11_EE.Visible = True Then
            Me.grpCalc_12_Nachlässe.Top = (Me.grpCalc_11_EE.Top + Me.grpCalc_11_EE.Height) + globalLayout.ABSTAND_GRUPPEN
        Else
            Me.grpCalc_12_Nachlässe.Top = Me.grpCalc_11_EE.Top
        End If
    End Sub

    ''' <summary>
    ''' The chain ends by fitting the control's Height to the bottom edge of grpCalc_12 with no
    ''' extra margin. When that group is hidden, its Top becomes the Height.
    ''' </summary>
    Private Sub grpCalc_12_Nachlässe_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpCalc_12_Nachlässe.VisibleChanged, grpCalc_12_Nachlässe.SizeChanged, grpCalc_12_Nachlässe.LocationChanged
        If Me.grpCalc_12_Nachlässe.Visible = True Then
            Me.Height = Me.grpCalc_12_Nachlässe.Top + Me.grpCalc_12_Nachlässe.Height
        Else
            Me.Height = Me.grpCalc_12_Nachlässe.Top
        End If
    End Sub

#End Region


    ''' <summary>
    ''' For F, manual rate fields and SN/RiZ exclude each other. SN and RiZ stay enabled only while
    ''' Abs, Nachlass and Zuschlag are all zero and chkCalc_F is checked. Example: entering 2.5 in
    ''' bsCalc_ABS_F disables both once focus leaves. Setting it back to 0 re-enables them.
    ''' </summary>
    Private Sub hndlSNLRiz_vs_manBS_FE(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsCalc_ABS_F.Validated, perCalc_Nachlass_F.Validated, perCalc_Zuschlag_F.Validated
        Me.perCalc_SN_F.Enabled = (Me.bsCalc_ABS_F.DecimalValue = 0 And Me.perCalc_Nachlass_F.DecimalValue = 0 And Me.perCalc_Zuschlag_F.DecimalValue = 0) And Me.chkCalc_F.Checked
        Me.perCalc_RiZ_F.Enabled = (Me.bsCalc_ABS_F.DecimalValue = 0 And Me.perCalc_Nachlass_F.DecimalValue = 0 And Me.perCalc_Zuschlag_F.DecimalValue = 0) And Me.chkCalc_F.Checked
    End Sub

    ''' <summary>
    ''' This is the reverse direction. The three manual fields are enabled only while SN and RiZ are
    ''' both zero, and chkCalc_F is not consulted. Both handlers run on Validated, so setting values
    ''' in code, as ResetValues does, leaves the Enabled states as they were.
    ''' </summary>
    Private Sub hndlmanBS_vs_SNLRiz_FE(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles perCalc_SN_F.Validated, perCalc_RiZ_F.Validated
        Me.bsCalc_ABS_F.Enabled = perCalc_SN_F.DecimalValue = 0 And Me.perCalc_RiZ_F.DecimalValue = 0
        Me.perCalc_Nachlass_F.Enabled = perCalc_SN_F.DecimalValue = 0 And Me.perCalc_RiZ_F.DecimalValue = 0
        Me.perCalc_Zuschlag_F.Enabled = perCalc_SN_F.DecimalValue = 0 And Me.perCalc_RiZ_F.DecimalValue = 0
    End Sub
End Class
