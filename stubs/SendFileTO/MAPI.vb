' Stand-in for the SendFileTO MAPI mail helper (SendFileTO.MAPI): the members mdlMAPIMail calls.
' The mail client is a host program: SendMailPopup writes the prepared mail (recipients, subject,
' body, attachments) as an unsent .eml file and hands it to the host's mail program.
Imports System.IO
Imports System.Net.Mail

Namespace Global.SendFileTO

    Public Class MAPI

        Private ReadOnly lstAttachments As New List(Of String)
        Private ReadOnly lstTo As New List(Of String)
        Private ReadOnly lstCC As New List(Of String)
        Private ReadOnly lstBCC As New List(Of String)

        ''' <summary>File of the last prepared mail.</summary>
        Public ReadOnly Property LastMailFile As String = ""

        Public Function AddAttachment(ByVal sFile As String) As Boolean
            lstAttachments.Add(sFile)
            Return True
        End Function

        Public Function AddRecipientTo(ByVal sAddress As String) As Boolean
            lstTo.Add(sAddress)
            Return True
        End Function

        Public Function AddRecipientCC(ByVal sAddress As String) As Boolean
            lstCC.Add(sAddress)
            Return True
        End Function

        Public Function AddRecipientBCC(ByVal sAddress As String) As Boolean
            lstBCC.Add(sAddress)
            Return True
        End Function

        ''' <summary>
        ''' Prepares the mail and opens it in the host's mail program. Returns 0 on success, 11 when
        ''' an attachment is missing and 2 on any other failure (the MAPI error codes).
        ''' </summary>
        Public Function SendMailPopup(ByVal sSubject As String, ByVal sBody As String) As Integer
            For Each sFile In lstAttachments
                If Not File.Exists(sFile) Then Return 11
            Next
            Try
                Dim sFolder As String = Path.Combine(Path.GetTempPath(), "SendFileTO_" & Guid.NewGuid().ToString("N"))
                Directory.CreateDirectory(sFolder)
                Using oMail As New MailMessage()
                    oMail.From = New MailAddress("absender@localhost")
                    For Each s In lstTo : oMail.To.Add(s) : Next
                    For Each s In lstCC : oMail.CC.Add(s) : Next
                    For Each s In lstBCC : oMail.Bcc.Add(s) : Next
                    oMail.Subject = sSubject
                    oMail.Body = sBody
                    oMail.Headers.Add("X-Unsent", "1")
                    For Each sFile In lstAttachments : oMail.Attachments.Add(New Attachment(sFile)) : Next
                    Using oClient As New SmtpClient("localhost")
                        oClient.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                        oClient.PickupDirectoryLocation = sFolder
                        oClient.Send(oMail)
                    End Using
                End Using
                _LastMailFile = Directory.GetFiles(sFolder, "*.eml")(0)
                Try
                    Process.Start(_LastMailFile)
                Catch ex As Exception
                    ' No mail program on this host: the prepared mail stays in LastMailFile.
                End Try
                Return 0
            Catch ex As Exception
                Return 2
            End Try
        End Function

    End Class

End Namespace
