Imports Chilkat

''' <summary>
''' Drives an install or update run for the application folder: it checks connectivity, downloads a
''' semicolon-separated instruction list, then installs, updates, starts or deletes files line by
''' line. Progress and failures are reported only through the InstallStep, InstallError and Finish
''' events.
''' </summary>
Public Class clsInstall
   Public Event InstallError(ByVal sMessage As String)
   Public Event InstallStep(ByVal sStep As String)
   Public Event Finish(ByVal bFinish As Boolean)

   ''' <summary>
   ''' Temp path of the downloaded instruction list; DownloadInstallationsfileliste sets it and
   ''' ProcessInstFile reads and then deletes it, so these must run in that order.
   ''' </summary>
   Private Property Installationsliste As String
   ''' <summary>
   ''' Reset at the start of ProcessInstFile and set by Download when a transfer fails; a failed
   ''' file does not stop the remaining lines, it only makes ProcessInstFile return False at the
   ''' end.
   ''' </summary>
   Private mbDownloadFehler As Boolean

   Public Property ApplicationFolder As String

   ''' <summary>
   ''' Runs the three stages in order and stops at the first one that fails, raising InstallError
   ''' with a stage-specific message and returning False; Finish(True) is raised only when every
   ''' stage succeeds.
   ''' </summary>
   Public Function Install() As Boolean
      On Error Resume Next
      RaiseEvent InstallStep("Bitte warten Sie, bis die Installation abgeschlossen ist.")

      If Not ExistiertInternetverbindung() Then
         RaiseEvent InstallError($"Es besteht keine Verbindung zum Download-Server!{vbNewLine}Stellen Sie sicher, dass Sie mit dem Internet verbunden sind{vbNewLine}und der Firewall den Zugriff nicht bockiert!")
         Return False
      End If

      If Not DownloadInstallationsfileliste() Then
         RaiseEvent InstallError($"Die Installations-/Aktualisierungsvorgaben konnten nicht geladen werden!{vbNewLine}Stellen Sie sicher, dass Sie mit dem Internet verbunden sind{vbNewLine}und der Firewall den Zugriff nicht bockiert!")
         Return False
      End If

      If Not ProcessInstFile() Then
         RaiseEvent InstallError($"Die Installations-/Aktualisierungsaufgaben konnte nicht durchgeführt werden!{vbNewLine}Stellen Sie sicher, dass das Zielverzeichnis nicht schreibgeschützt ist.")
         Return False
      End If
      RaiseEvent InstallStep("Installation abgeschlossen.")
      RaiseEvent Finish(True)

      Return True
   End Function

   ''' <summary>
   ''' Points ApplicationFolder at the running executable's directory; ApplicationFolder must be
   ''' set, here or directly, before Install, because every target path is built from it.
   ''' </summary>
   Public Sub Udate()
      ApplicationFolder = My.Application.Info.DirectoryPath
   End Sub


   ''' <summary>
   ''' If creating or querying the connection check throws, the result is True, so the install goes
   ''' on and the download step decides whether the server is reachable.
   ''' </summary>
   Private Function ExistiertInternetverbindung() As Boolean

      Try
         Dim oChk As New clsConnection()
         RaiseEvent InstallStep("Internetverbindung wird geprüft.")
         Return oChk.Connected
      Catch ex As Exception
         Return True
      End Try

   End Function

   ''' <summary>
   ''' Downloads into a fresh temp file whose path is kept in Installationsliste for
   ''' ProcessInstFile.
   ''' </summary>
   Private Function DownloadInstallationsfileliste() As Boolean
      Dim oFTP As clsFTP
      Dim sInstFile As String

      RaiseEvent InstallStep("Installationsanweisungen werden geladen.")
      sInstFile = My.Computer.FileSystem.GetTempFileName()
      Installationsliste = sInstFile
      Debug.Print(Installationsliste)

      oFTP = New clsFTP
      Return oFTP.Download(My.Settings.Company, My.Settings.Project, My.Settings.Application, "", My.Settings.Dateiliste, Installationsliste)
   End Function


   ''' <summary>
   ''' Each line holds up to six fields: file; directory; version; date; type; description. Missing
   ''' trailing fields stay empty and extra fields are ignored.
   ''' </summary>
   Private Function ProcessInstFile() As Boolean
      ' Starts as Nothing and is created by the first Download call through ByRef, so one clsFTP
      ' instance is reused for all lines.
      Dim oFTP As clsFTP = Nothing
      Dim iCnt As Short

      mbDownloadFehler = False
      Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(Installationsliste)
         parser.TextFieldType = FileIO.FieldType.Delimited
         parser.SetDelimiters(";")
         Dim currentRow As String()

         ' Loop through all fields in the file. 
         ' If any lines are corrupt, report an error and continue parsing. 
         While Not parser.EndOfData
            Try
               currentRow = parser.ReadFields()
               Dim currentField As String

               Dim sDestinationFile As String = ""
               Dim sDestinationDir As String = ""
               Dim sVersion As String = ""
               Dim sFileDate As String = ""
               Dim sTyp As String = ""
               Dim sDescription As String = ""

               iCnt = 0
               For Each currentField In currentRow
                  Debug.Print(currentField)
                  iCnt += 1

                  If iCnt = 1 Then
                     sDestinationFile = currentField
                  End If
                  If iCnt = 2 Then
                     sDestinationDir = currentField
                  End If
                  If iCnt = 3 Then
                     sVersion = currentField
                  End If
                  If iCnt = 4 Then
                     sFileDate = currentField
                  End If
                  If iCnt = 5 Then
                     sTyp = currentField
                  End If
                  If iCnt = 6 Then
                     sDescription = currentField
                  End If
               Next

               ' Target paths are ApplicationFolder & directory & "\" & file, so the directory
               ' field needs a leading backslash or must be empty; for example "C:\App", "\Data"
               ' and "a.dll" give "C:\App\Data\a.dll". ACTIVE also creates the directory and then
               ' compares versions or dates.
               If sTyp = "ACTIVE" Then
                  If Not My.Computer.FileSystem.DirectoryExists(Me.ApplicationFolder & sDestinationDir) Then
                     My.Computer.FileSystem.CreateDirectory(Me.ApplicationFolder & sDestinationDir)
                  End If
                  CheckFile(oFTP, sDestinationFile, $"{Me.ApplicationFolder}{sDestinationDir}\{sDestinationFile}", sVersion, sFileDate, sDescription)
               Else
                  ' INSTONLY downloads only when the file is missing, so an existing copy is never
                  ' overwritten.
                  If sTyp = "INSTONLY" Then
                     If Dir($"{Me.ApplicationFolder}{sDestinationDir}\{sDestinationFile}") = "" Then
                        Download(oFTP, sDestinationFile, $"{Me.ApplicationFolder}{sDestinationDir}\{sDestinationFile}")
                     End If
                  Else
                     ' START launches the file minimized without waiting for it; it runs at that
                     ' point in the list, before later lines are processed.
                     If sTyp = "START" Then
                        Shell($"{Me.ApplicationFolder}{sDestinationDir}\{sDestinationFile}".Replace("\"c, IO.Path.DirectorySeparatorChar), AppWinStyle.MinimizedFocus)
                     Else
                        ' Any other type, including an empty one, deletes the target file.
                        DelFile($"{Me.ApplicationFolder}{sDestinationDir}\{sDestinationFile}")
                     End If
                  End If
               End If

            Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
               Console.WriteLine($"Fehler in Prozededur {"ProcessInstFile"}:{vbNewLine}{ex.Message}", MsgBoxStyle.Critical, APPL_TITLE)
            End Try
         End While
      End Using

      ' The instruction list is removed even if some lines failed; a delete error is ignored.
      Try
         Kill(Installationsliste)
      Catch ex As Exception
      End Try

      oFTP = Nothing
      Return Not mbDownloadFehler
   End Function


   ''' <summary>
   ''' Errors are swallowed, so a file that is missing or locked is skipped silently.
   ''' </summary>
   Private Sub DelFile(ByVal sFile As String)

      Try
            RaiseEvent InstallStep($"Datei {sFile} wird entfernt.")
            Kill(sFile)
         Catch ex As Exception
         End Try

   End Sub

   Private Sub CheckFile(ByRef oFTP As clsFTP, ByVal sSourceFile As String, ByVal sDestFile As String, ByVal sVersion As String, ByVal sFileDate As String, ByVal sBeschreibung As String)
      Dim sVersionLocalFile As String
      Dim sDateLocalFile As String
      Dim oVersion As Version = Nothing
      Dim oVersionLocalFile As Version = Nothing

      ' An existing file is replaced only when the list carries a newer version or, if no version
      ' is given, a newer date; with neither, it is downloaded again.
      If Dir(sDestFile) <> "" Then
         ' hat die Datei eine Version?
         If sVersion <> "" Then
            ' Files without a version resource yield no FileVersion, so the TryParse in the next
            ' step fails and the text comparison is used.
            sVersionLocalFile = FileVersionInfo.GetVersionInfo(sDestFile).FileVersion

            ' Versionen wie 10.0.0.0 und 9.0.0.0 numerisch vergleichen; nicht lesbare (z.B. ohne lokale Version) als Text.
            If If(Version.TryParse(sVersion, oVersion) AndAlso Version.TryParse(sVersionLocalFile, oVersionLocalFile), oVersion > oVersionLocalFile, sVersion > sVersionLocalFile) Then
               RaiseEvent InstallStep($"{sBeschreibung} wird aktualisiert.")
               Download(oFTP, sSourceFile, sDestFile)
            Else
               Debug.Print("{2} Datei {0} mit Version {1} ist noch aktuell.", sDestFile.ToUpper, sVersion, DateTime.Now.ToString)
            End If
         Else
            ' hat die Datei ein Datum?
            If sFileDate <> "" Then
               ' Both dates go through CDate, so the list's date string is read with the current
               ' culture, like the local timestamp converted by CStr.
               sDateLocalFile = CStr(FileDateTime(sDestFile))

               If CDate(sFileDate) > CDate(sDateLocalFile) Then
                  RaiseEvent InstallStep($"{sBeschreibung} wird aktualiert.")
                  Download(oFTP, sSourceFile, sDestFile)
               Else
                  Debug.Print("{2} Datei {0} vom {1} ist noch aktuell.", sDestFile.ToUpper, sVersion, DateTime.Now.ToString)
               End If
            Else
               RaiseEvent InstallStep($"{sBeschreibung} wird installiert.")
               Download(oFTP, sSourceFile, sDestFile)
            End If
         End If
      Else
         RaiseEvent InstallStep($"{sBeschreibung} wird installiert.")
         Download(oFTP, sSourceFile, sDestFile)
      End If

   End Sub

   ''' <summary>
   ''' If the download fails, the existing file is left untouched and only mbDownloadFehler is set.
   ''' </summary>
   Private Sub Download(ByRef oFTP As clsFTP, ByVal sSourceFile As String, ByVal sDestFile As String)
      If oFTP Is Nothing Then oFTP = New clsFTP

      ' Erst in eine temporäre Datei laden; die vorhandene Datei wird nur nach erfolgreichem Download ersetzt.
      Dim sTempFile As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
      If Not oFTP.Download(My.Settings.Company, My.Settings.Project, My.Settings.Application, "", sSourceFile, sTempFile) Then
         mbDownloadFehler = True
         Exit Sub
      End If

      ' When the delete or move fails, InstallError is raised but mbDownloadFehler is not changed.
      Try
         If My.Computer.FileSystem.FileExists(sDestFile) Then
            My.Computer.FileSystem.DeleteFile(sDestFile)
         End If
         My.Computer.FileSystem.MoveFile(sTempFile, sDestFile)
      Catch ex As Exception
         RaiseEvent InstallError($"Eine vorhandene Datei konnte nicht entfernt werden!{vbNewLine}Stellen Sie sicher, dass das Zielverzeichnis nicht schreibgeschützt und die Anwendung nicht aktiv ist.")
      End Try
   End Sub

End Class
