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
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
            objInteressent.InteressentSpeichern()
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical)
            Me.DialogResult = Windows.Forms.DialogResult.None
        End Try
    End Sub

End Class
