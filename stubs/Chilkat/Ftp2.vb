' Stand-in for Chilkat's FTP component (Ftp2): the members telraVo's clsFTP calls,
' handing on to FluentFTP's FtpClient, which sends path names in UTF-8 where the server offers it
' (System.Net.FtpWebRequest sends them in ASCII under Mono). Hostname may carry a port ("127.0.0.1:2121").
' UnlockComponent is a licence check: no key is accepted; only a test may unlock the stand-in.
Imports System.IO
Imports FluentFTP

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("telraVo.Tests")>

Namespace Global.Chilkat

    Public Class Ftp2

        ' Set only by tests (telraVo.Tests); nothing in the programs sets it.
        Friend Shared UnlockedByTest As Boolean

        Private bUnlocked As Boolean
        Private oClient As FtpClient

        Public Property Hostname As String = ""
        Public Property Username As String = ""
        Public Property Password As String = ""
        Public Property LastErrorText As String = ""

        Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
            bUnlocked = UnlockedByTest
            If Not bUnlocked Then
                LastErrorText = "UnlockComponent: the unlock code is not a valid licence key; the component stays locked."
            End If
            Return bUnlocked
        End Function

        Public Function Connect() As Boolean
            If Not bUnlocked Then
                LastErrorText = "Connect: the component is not unlocked."
                Return False
            End If
            Disconnect()
            Return Request("Connect", Sub()
                                          Dim oHost As New Uri("ftp://" & Hostname)
                                          oClient = New FtpClient(oHost.Host, Username, Password, oHost.Port)
                                          oClient.Connect()
                                      End Sub)
        End Function

        Public Function Disconnect() As Boolean
            If oClient IsNot Nothing Then oClient.Dispose()
            oClient = Nothing
            Return True
        End Function

        Public Function ChangeRemoteDir(ByVal dirPath As String) As Boolean
            Return Connected("ChangeRemoteDir") AndAlso Request($"CWD {dirPath}", Sub() oClient.SetWorkingDirectory(dirPath))
        End Function

        Public Function GetFile(ByVal remoteFilename As String, ByVal localFilename As String) As Boolean
            Return Connected("GetFile") AndAlso Request($"RETR {remoteFilename}", Sub()
                                                                                     If oClient.DownloadFile(localFilename, remoteFilename) <> FtpStatus.Success Then Throw New IOException("the download failed.")
                                                                                 End Sub)
        End Function

        Private Function Connected(ByVal sMember As String) As Boolean
            If oClient Is Nothing Then LastErrorText = $"{sMember}: not connected."
            Return oClient IsNot Nothing
        End Function

        ' One step on the FtpClient; its error goes to LastErrorText.
        Private Function Request(ByVal sStep As String, ByVal oStep As Action) As Boolean
            Try
                oStep()
                LastErrorText = ""
                Return True
            Catch ex As Exception
                LastErrorText = $"{sStep} ftp://{Hostname}: {If(ex.InnerException, ex).Message}"
                Return False
            End Try
        End Function

    End Class

End Namespace
