''' <summary>
''' The program's message window, filled and shown by RentadorMsgBox: one of the four symbols, a
''' header, the message and the buttons. cmdOK answers OK, cmdCancel answers Cancel.
''' </summary>
Public Class dlgMessage

    Public Sub New()
        InitializeComponent()

        picError.Image = SystemIcons.Error.ToBitmap()
        picInfo.Image = SystemIcons.Information.ToBitmap()
        picWarn.Image = SystemIcons.Warning.ToBitmap()
        picQuestion.Image = SystemIcons.Question.ToBitmap()
    End Sub

    ''' <summary>
    ''' Fits the window to the message and puts the visible buttons at its lower right edge. This
    ''' runs once the window is shown, because before that no child control reports Visible.
    ''' </summary>
    Private Sub dlgMessage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim iLeft As Integer

        lblMessage.Top = lblHeader.Bottom + 10
        cmdOK.Top = Math.Max(lblMessage.Bottom, picError.Bottom) + 16
        cmdCancel.Top = cmdOK.Top
        Me.ClientSize = New Size(Me.ClientSize.Width, cmdOK.Bottom + 12)

        iLeft = Me.ClientSize.Width - 16
        If cmdCancel.Visible Then
            iLeft -= cmdCancel.Width
            cmdCancel.Left = iLeft
            iLeft -= 8
        End If
        cmdOK.Left = iLeft - cmdOK.Width
    End Sub

End Class
