''' <summary>
''' Opens a mail dialog through the MAPI wrapper, with one fixed attachment, three recipient kinds,
''' subject and body.
''' </summary>
Module mdlMAPIMail
    Public Sub hiSendMailViaMAPI()
        Dim m As New SendFileTO.MAPI
        m.AddAttachment("A:\Logo.png")

        m.AddRecipientTo("xxx@mail.example")
        m.AddRecipientCC("yyy@mail.example")
        m.AddRecipientBCC("zzz@mail.example")

        m.SendMailPopup("Subject at 20.30", "Body at 20.30")
    End Sub

End Module
