Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Update folder for a test: a temp layout update/&lt;Company&gt;/&lt;Project&gt;/&lt;Application&gt;/
''' with the list and its files, served by pyftpdlib on 127.0.0.1; telraVo's settings point at it.</summary>
Public Class UpdateServer
    Implements IDisposable

    ''' <summary>
    ''' The GUID suffix keeps runs apart; Dispose deletes the whole tree.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "telravo-ftp-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly AppFolder As String
    Public ReadOnly Port As Integer
    Private ReadOnly oServer As Process

    ''' <summary>
    ''' aDateien holds name/content pairs: even indices are file names and the following odd index
    ''' is that file's content. For example, ("a.txt", "x") writes a.txt containing x.
    ''' </summary>
    Public Sub New(sListe As String, ParamArray aDateien As String())
        Dim s = telraVo.My.MySettings.Default
        AppFolder = Path.Combine(Root, "update", s.Company, s.Project, s.Application)
        Directory.CreateDirectory(AppFolder)
        ' The list is stored under the file name given by the Dateiliste setting, beside the files
        ' it names.
        File.WriteAllText(Path.Combine(AppFolder, s.Dateiliste), sListe)
        For i = 0 To aDateien.Length - 1 Step 2
            File.WriteAllText(Path.Combine(AppFolder, aDateien(i)), aDateien(i + 1))
        Next

        ' Binding to port 0 lets the OS choose a free port. The listener is stopped at once so
        ' pyftpdlib can take that number.
        Dim oFrei As New TcpListener(IPAddress.Loopback, 0)
        oFrei.Start()
        Port = CType(oFrei.LocalEndpoint, IPEndPoint).Port
        oFrei.Stop()
        ' The absolute interpreter path is used when present; otherwise python3 is looked up on
        ' PATH.
        Dim sPython = If(File.Exists("/usr/bin/python3"), "/usr/bin/python3", "python3")
        ' Standard error is redirected and then drained asynchronously, so a full error pipe
        ' cannot stall the server.
        oServer = Process.Start(New ProcessStartInfo(sPython, $"-m pyftpdlib -i 127.0.0.1 -p {Port} -d ""{Root}"" -u telravo -P geheim") With {.UseShellExecute = False, .RedirectStandardError = True})
        oServer.BeginErrorReadLine()
        ' Up to 100 connect attempts, 100 ms apart (about 10 s), wait for the server to listen. If
        ' it never answers, the loop just ends.
        For i = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next

        ' telraVo's FTP settings are pointed at the local server only after it has answered.
        s.FTPHost = $"127.0.0.1:{Port}"
        s.FTPUser = "telravo"
        s.FTPPass = "geheim"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is killed only if it is still running, and its exit is awaited before Root
        ' is deleted.
        If Not oServer.HasExited Then oServer.Kill()
        oServer.WaitForExit()
        Directory.Delete(Root, True)
    End Sub
End Class

''' <summary>Answers the code's message boxes (OK) so that a test does not wait for a person; keeps their texts.</summary>
Public Class Meldungen
    Implements IDisposable

    ''' <summary>
    ''' The watcher thread appends under SyncLock on this list.
    ''' </summary>
    Public ReadOnly Texte As New List(Of String)
    Private bEnde As Boolean
    Private ReadOnly oThread As Thread

    Public Sub New()
        oThread = New Thread(AddressOf Beobachten) With {.IsBackground = True}
        oThread.Start()
    End Sub

    ''' <summary>
    ''' Every 100 ms the open forms are scanned for types whose full name contains "MessageBox".
    ''' lstErledigt ensures each box is recorded and closed only once, since the posted Close may
    ''' not have run yet on the next pass.
    ''' </summary>
    Private Sub Beobachten()
        Dim lstErledigt As New List(Of Form)
        While Not bEnde
            ' ToArray takes a snapshot because the UI thread can change OpenForms during the loop.
            For Each f In Application.OpenForms.Cast(Of Form).ToArray()
                If f.GetType().FullName.Contains("MessageBox") AndAlso Not lstErledigt.Contains(f) Then
                    lstErledigt.Add(f)
                    SyncLock Texte
                        ' The text is gathered by reflection from all non-public string instance
                        ' fields, joined with spaces, so caption and message can both appear.
                        Texte.Add(String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                            Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) fi.GetValue(f))))
                    End SyncLock
                    ' Close is posted to the form's own thread with BeginInvoke instead of being
                    ' called from this background thread.
                    f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                End If
            Next
            Thread.Sleep(100)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The loop checks the flag only after its sleep, so Join can wait for the pass in progress
        ' to finish.
        bEnde = True
        oThread.Join()
    End Sub
End Class
