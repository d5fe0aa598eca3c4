Imports Chilkat
''' <summary>
''' Wraps a Chilkat Ftp2 session that is unlocked and connected in the constructor and then used by
''' Download.
''' </summary>
Public Class clsFTP
    Public Property Hostname As String
    Public Property Username As String
    Public Property Password As String
    Private oFTP As New Ftp2

    Sub New()
        ' An empty setting falls back to the built-in default, and the same rule applies to user
        ' and password.
        If My.Settings.FTPHost = "" Then
            Hostname = "ftp.updates.example"
        Else
            Hostname = My.Settings.FTPHost
        End If
        If My.Settings.FTPUser = "" Then
            Username = "updateuser"
        Else
            Username = My.Settings.FTPUser
        End If
        If My.Settings.FTPPass = "" Then
            Password = "YOUR_FTP_PASSWORD"
        Else
            Password = My.Settings.FTPPass
        End If
        ' Unlock must succeed before Connect. A failure only shows LastErrorText and returns,
        ' leaving an unconnected object with no exception raised.
        Dim bSuccess As Boolean
        bSuccess = Unlock()
        If (Not bSuccess) Then
            MsgBox(oFTP.LastErrorText)
            Exit Sub
        End If
        bSuccess = Connect()
        If (Not bSuccess) Then
            MsgBox(oFTP.LastErrorText)
            Exit Sub
        End If
    End Sub
    Private Function Unlock() As Boolean
        Unlock = oFTP.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
    End Function
    ''' <summary>
    ''' Credentials are copied into Ftp2 only here, so changing the properties after construction
    ''' has no effect on the session.
    ''' </summary>
    Private Function Connect() As Boolean
        oFTP.Hostname = Hostname
        oFTP.Username = Username
        oFTP.Password = Password
        Return oFTP.Connect()
    End Function
    ''' <summary>
    ''' Exceptions are swallowed, so the result is always True.
    ''' </summary>
    Private Function Disconnect() As Boolean
        Try
            oFTP.Disconnect()
        Catch ex As Exception

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Disconnection happens only when the garbage collector finalizes the object, so its timing is
    ''' not predictable.
    ''' </summary>
    Protected Overrides Sub Finalize()
        Disconnect()
        MyBase.Finalize()
    End Sub
    Public Function Download(sCompany As String, sFamily As String, sProduct As String, sSubFolder As String, sSourceFile As String, sDestFile As String) As Boolean
        Dim bSuccess As Boolean

        ' The result of moving to the root is overwritten, so success depends only on the steps
        ' from "update" onward. And does not short-circuit, so every later ChangeRemoteDir still
        ' runs after a failure.
        bSuccess = oFTP.ChangeRemoteDir("//")
        bSuccess = oFTP.ChangeRemoteDir("update")
        bSuccess = bSuccess And oFTP.ChangeRemoteDir(sCompany)
        bSuccess = bSuccess And oFTP.ChangeRemoteDir(sFamily)
        bSuccess = bSuccess And oFTP.ChangeRemoteDir(sProduct)
        ' An empty subfolder is skipped. For example, company "c", family "f", product "p" and no
        ' subfolder lead to /update/c/f/p.
        If sSubFolder <> "" Then
            bSuccess = bSuccess And oFTP.ChangeRemoteDir(sSubFolder)
        End If
        If Not bSuccess Then
            MsgBox(oFTP.LastErrorText)
            Return False
        End If

        Dim localFilename As String

        localFilename = sDestFile
        Dim remoteFilename As String

        remoteFilename = sSourceFile
        ' The remote name is resolved against the folder reached above, and sDestFile is the local
        ' path written.
        bSuccess = oFTP.GetFile(remoteFilename, localFilename)
        If Not bSuccess Then
            MsgBox(oFTP.LastErrorText)
            Return False
        Else
            Debug.Print(Now)
            Return True
        End If

    End Function


End Class
