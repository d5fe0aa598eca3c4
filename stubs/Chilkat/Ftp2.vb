' Stand-in for Chilkat's FTP component (Ftp2): the members telraVo's clsFTP calls,
' handing on to System.Net.FtpWebRequest. Hostname may carry a port ("127.0.0.1:2121").
' UnlockComponent is a licence check: no key is accepted; only a test may unlock the stand-in.
Imports System.IO
Imports System.Net

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("telraVo.Tests")>

Namespace Global.Chilkat

    Public Class Ftp2

        ' Set only by tests (telraVo.Tests); nothing in the programs sets it.
        Friend Shared UnlockedByTest As Boolean

        Private bUnlocked As Boolean
        Private bConnected As Boolean
        Private lstRemoteDir As New List(Of String)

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
            bConnected = False
            If Not bUnlocked Then
                LastErrorText = "Connect: the component is not unlocked."
                Return False
            End If
            lstRemoteDir.Clear()
            ' A directory listing of the login folder checks host, port and login.
            If Not Request(WebRequestMethods.Ftp.ListDirectory, "", Nothing) Then Return False
            bConnected = True
            Return True
        End Function

        Public Function Disconnect() As Boolean
            bConnected = False
            Return True
        End Function

        Public Function ChangeRemoteDir(ByVal dirPath As String) As Boolean
            If Not bConnected Then
                LastErrorText = "ChangeRemoteDir: not connected."
                Return False
            End If
            Dim lstNew As New List(Of String)
            If Not dirPath.StartsWith("/") Then lstNew.AddRange(lstRemoteDir)
            For Each sPart In dirPath.Split("/"c)
                If sPart = "" OrElse sPart = "." Then Continue For
                If sPart = ".." Then
                    If lstNew.Count > 0 Then lstNew.RemoveAt(lstNew.Count - 1)
                Else
                    lstNew.Add(sPart)
                End If
            Next
            Dim sPath = String.Join("/", lstNew.Select(Function(s) Uri.EscapeDataString(s)))
            If Not Request(WebRequestMethods.Ftp.ListDirectory, If(sPath = "", "", sPath & "/"), Nothing) Then Return False
            lstRemoteDir = lstNew
            Return True
        End Function

        Public Function GetFile(ByVal remoteFilename As String, ByVal localFilename As String) As Boolean
            If Not bConnected Then
                LastErrorText = "GetFile: not connected."
                Return False
            End If
            Dim lstPath As New List(Of String)(lstRemoteDir)
            lstPath.Add(remoteFilename)
            Return Request(WebRequestMethods.Ftp.DownloadFile, String.Join("/", lstPath.Select(Function(s) Uri.EscapeDataString(s))), localFilename)
        End Function

        ' One FtpWebRequest; a download goes to sLocalFile.
        Private Function Request(ByVal sMethod As String, ByVal sPath As String, ByVal sLocalFile As String) As Boolean
            Try
                Dim oRequest = CType(WebRequest.Create(New Uri($"ftp://{Hostname}/{sPath}")), FtpWebRequest)
                oRequest.Method = sMethod
                oRequest.Credentials = New NetworkCredential(Username, Password)
                oRequest.UsePassive = True
                oRequest.KeepAlive = False
                Using oResponse = oRequest.GetResponse(), oStream = oResponse.GetResponseStream()
                    If sLocalFile Is Nothing Then
                        Using oReader As New StreamReader(oStream)
                            oReader.ReadToEnd()
                        End Using
                    Else
                        Using oFile = File.Create(sLocalFile)
                            oStream.CopyTo(oFile)
                        End Using
                    End If
                End Using
                LastErrorText = ""
                Return True
            Catch ex As Exception
                LastErrorText = $"{sMethod} ftp://{Hostname}/{sPath}: {ex.Message}"
                Return False
            End Try
        End Function

    End Class

End Namespace
