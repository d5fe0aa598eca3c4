' Implements the flat-rate declaration and extra-risk handling of the building insurance panel.
' Manually added declaration rows go into one of three data tables chosen by the selected tab, and
' the premiums are then recalculated. Two sum-insured fields are validated against their
' checkboxes, and their highlight is cleared once the user edits them. Mouse-wheel scrolling over
' two group boxes is passed on to the host. Silo-factor changes are reported through
' PauschaldeklarationenChanged.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils

Partial Public Class panelGebäudePauschaldeklaration
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub PauschaldeklarationenChangedEventHandler(ByRef oPD As panelGebäudePauschaldeklaration)
    Public Delegate Sub ZusatzrisikenVersicherungsortChangedEventHandler(ByRef oPD As panelGebäudePauschaldeklaration)

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' The selected tab decides which grid's enabled state is copied to the first option. Any index
    ''' beyond 2 falls back to the first tab. The option and its labels are then hidden anyway.
    ''' </summary>
    Private Sub cmdPDAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPDAdd1.Click
        Dim oDlg As New dlgAddPauschaldeklaration

        Select Case tabPD.SelectedTabPageIndex
            Case 0
                oDlg.optKlausel.Properties.Items.Item(0).Enabled = objGridControlPD_F.Enabled
            Case 1
                oDlg.optKlausel.Properties.Items.Item(0).Enabled = objGridControlPD_LW.Enabled
            Case 2
                oDlg.optKlausel.Properties.Items.Item(0).Enabled = objGridControlPD_ST.Enabled
            Case Else
                oDlg.optKlausel.Properties.Items.Item(0).Enabled = objGridControlPD_F.Enabled
        End Select
        oDlg.GenLabel1.Visible = False
        oDlg.GenLabel2.Visible = False
        oDlg.optKlausel.Visible = False

        ' ShowDialog blocks until the dialog closes. A row is added only when the dialog reports
        ' AddOK.
        oDlg.ShowDialog()

        If oDlg.AddOK = True Then
            Dim newRow As DataRow, bis_auf As String, ort_vsu As Decimal, oDT As DataTable
            ' The tab index picks both the target table and the location sum used to turn a
            ' percentage into an amount. Unknown indexes fall back to the first tab.
            Select Case tabPD.SelectedTabPageIndex
                Case 0
                    oDT = Me.oDT_F
                    ort_vsu = Ort_VSU_FE
                Case 1
                    oDT = Me.oDT_LW
                    ort_vsu = Ort_VSU_LW
                Case 2
                    oDT = Me.oDT_ST
                    ort_vsu = Ort_VSU_ST
                Case Else
                    oDT = Me.oDT_F
                    ort_vsu = Ort_VSU_FE
            End Select
            newRow = oDT.NewRow

            newRow.Item("bManuell") = True
            newRow.Item("cZiffer") = oDlg.txtZiffer.Text
            newRow.Item("cKlartext") = oDlg.txtKlartext.Text

            ' The percent sign is appended only when a value was entered, so an empty field stays
            ' empty instead of becoming " %".
            newRow.Item("cBisAuf") = IIf(oDlg.txtBisAuf.Text <> "", oDlg.txtBisAuf.Text & " %", "")
            newRow.Item("cHoechstens") = oDlg.txtHoechstens.Text
            newRow.Item("cMaximal") = oDlg.txtMaxErhoerhung.Text
            newRow.Item("cBeitragssatz") = oDlg.txtBeitragssatz.Text & " ‰"
            newRow.Item("cErhoehung") = oDlg.txtErhoehung.Text

            bis_auf = CStr(oDlg.txtBisAuf.EditValue)
            If bis_auf <> "" Then
                ' Example: a location sum of 200000 and "25 %" give 200000 * 25 / 100 = 50000,
                ' formatted as "50,000 €" with the current culture's group separator.
                bis_auf = Format$(ort_vsu * MyDec(Replace(bis_auf, "%", "")) / 100, _
                    "#,##0 €")
            End If
            newRow.Item("cVSe") = bis_auf
            ' The rate is per mille. A rate of 2.5 on 10000 gives 2.5 * 10000 / 1000 = 25, shown
            ' as "25.00 €".
            newRow.Item("cBeitrag") = Format$(MyDec(oDlg.txtBeitragssatz.EditValue) * _
                MyDec(oDlg.txtErhoehung.EditValue) / 1000, "#,##0.00 €")

            oDT.Rows.Add(newRow)

            ' Recalculation runs after the row is in the table so the totals include it.
            BerechnungBeitraegePauschaldeklartionen()
        End If

        ' The dialog is disposed whether or not a row was added.
        oDlg.Dispose()
        oDlg = Nothing
    End Sub
    ''' <summary>
    ''' Fails when a sum field is empty while its checkbox is checked. Plain And, not AndAlso, makes
    ''' both checks run so every failing field gets marked.
    ''' </summary>
    Public Function ValidateGebäudeverischerung(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bOK As Boolean = True

        '316075
        bOK = bOK And SetValidationError(curCalc343_VSU.Text = "" And chkCalc343_LW.Checked, curCalc343_VSU)
        bOK = bOK And SetValidationError(curCalc344_VSU.Text = "" And chkCalc344_LW.Checked, curCalc344_VSU)

        Return bOK
    End Function

    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc344_VSU.EditValueChanged, curCalc343_VSU.EditValueChanged
        Try
            ' Late-bound access on Object, and any error is swallowed. The colour resets only once
            ' the field holds text.
            If sender.text <> "" Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc344_LW.CheckedChanged, chkCalc343_LW.CheckedChanged
        Try
            sender.BackColor = System.Drawing.Color.Transparent
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clicking the label toggles the checkbox, but only while the checkbox is enabled.
    ''' </summary>
    Private Sub lblCalc343_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCalc343.Click
        If chkCalc343_LW.Enabled Then
            chkCalc343_LW.Checked = Not chkCalc343_LW.Checked
        End If
    End Sub

    Private Sub lblCalc344_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCalc344.Click
        If chkCalc344_LW.Enabled Then
            chkCalc344_LW.Checked = Not chkCalc344_LW.Checked
        End If
    End Sub


    ''' <summary>
    ''' The sender is replaced by this control so the listener scrolls the whole panel.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp04ZusGefahren.MouseWheel, grp07BesEinschlüsse.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Disabling any of these five checkboxes also unchecks it, so a disabled option never stays
    ''' selected.
    ''' </summary>
    Private Sub chkCalc_Opt1_Unruhen_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.EnabledChanged, _
        chkCalc_Opt2_Fahrzeuganprall.EnabledChanged, chkCalc_Opt1_Unruhen.EnabledChanged, chkCalc344_LW.EnabledChanged, chkCalc343_LW.EnabledChanged

        If CType(sender, DevExpress.XtraEditors.CheckEdit).Enabled = False Then
            CType(sender, DevExpress.XtraEditors.CheckEdit).Checked = False
        End If
    End Sub

    Private Sub chkSiloPD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSiloPD.CheckedChanged
        ' Silo sets factors FE 1 and ST 1 and leaves LW unchanged. Open sets FE 0.5, LW 0.1 and ST
        ' 1.4. Each factor applies only when its risk is possible and the box is checked, and is
        ' otherwise 0.
        If IsSilo Then
            If FEmöglich And chkSiloPD.Checked Then
                bsSiloFE.DecimalValue = 1
            Else : bsSiloFE.DecimalValue = 0
            End If
            If STmöglich And chkSiloPD.Checked Then
                bsSiloST.DecimalValue = 1
            Else : bsSiloST.DecimalValue = 0
            End If
        ElseIf IsOffen Then
            If FEmöglich And chkSiloPD.Checked Then
                bsSiloFE.DecimalValue = 0.5D
            Else : bsSiloFE.DecimalValue = 0
            End If
            If LWmöglich And chkSiloPD.Checked Then
                bsSiloLW.DecimalValue = 0.1D
            Else : bsSiloLW.DecimalValue = 0
            End If
            If STmöglich And chkSiloPD.Checked Then
                bsSiloST.DecimalValue = 1.4D
            Else : bsSiloST.DecimalValue = 0
            End If
        Else

        End If
        ' Raised even when neither case matched and no factor changed.
        RaiseEvent PauschaldeklarationenChanged(Me)
    End Sub
End Class
