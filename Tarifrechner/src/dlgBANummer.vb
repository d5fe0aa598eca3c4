''' <summary>
''' Fragt die Betriebsartennummer (BANR) ab, wenn die gewählte Betriebsart keine eigene hat
''' (individuelle Tarifierung, nur im GID). cmdOK übernimmt eine fünfstellige Nummer.
''' </summary>
Public Class dlgBANummer

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Dim sBANR As String = Trim(txtBANR.Text)
            If sBANR.Length <> 5 OrElse Not IsNumeric(sBANR) Then
                RentadorMsgBox("Bitte geben Sie eine fünfstellige Betriebsartennummer ein.", MsgBoxStyle.Exclamation, "Betriebsartennummer")
                txtBANR.Focus()
                Exit Sub
            End If
            txtBANR.Text = sBANR
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Betriebsartennummer")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
