''' <summary>
''' The "please wait" window (gDlg) shown while a form loads many records. RentadorMsgBox hides it
''' while a message is open and shows it again afterwards.
''' </summary>
Public Class dlgBitteWarten

    ''' <summary>
    ''' Centres the window over the active form, or over the screen when no form is active.
    ''' </summary>
    Public Sub InitLocation()
        Dim rBereich As Rectangle
        Dim oForm As Form = Form.ActiveForm

        If oForm IsNot Nothing AndAlso oForm IsNot Me AndAlso oForm.Visible Then
            rBereich = oForm.Bounds
        Else
            rBereich = Screen.PrimaryScreen.WorkingArea
        End If
        Me.Location = New Point(rBereich.Left + (rBereich.Width - Me.Width) \ 2, rBereich.Top + (rBereich.Height - Me.Height) \ 2)
    End Sub

End Class
