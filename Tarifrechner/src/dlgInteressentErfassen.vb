''' <summary>
''' Erfassung eines Interessenten für die Interessentenverwaltung: das Interessenten-Steuerelement
''' ohne Beitragszahler-Angaben; Speichern prüft die Pflichtangaben und legt den Interessenten in
''' goInteressenten ab.
''' </summary>
Public Class dlgInteressentErfassen

    Private Sub dlgInteressentErfassen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        objInteressent.InteressentenVerwaltung = True
        objInteressent.ResetValues()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            If Not objInteressent.ValidateInteressent(False) Then
                RentadorMsgBox("Bitte füllen Sie die markierten Pflichtfelder aus!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            objInteressent.InteressentSpeichern()
            ' Only a passed check closes the dialog (cmdOK has no DialogResult of its own).
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
