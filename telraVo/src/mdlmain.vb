''' <summary>
''' Runs either the installation wizard or, after the user agrees, an update through clsInstall, and
''' ends the application in every case. While Install runs, the InstallError handler shows the error
''' and sets mbInstallError. Main reads that flag afterwards and shows the closing message only when
''' no error was raised.
''' </summary>
Module mdlMain
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause below receives InstallError during Install.
    ''' Setting it to Nothing afterwards detaches that handler.
    ''' </summary>
    Private WithEvents moInstall As clsInstall
    Private mbInstallError As Boolean

    <STAThread()>
    Public Sub Main()

      If My.Settings.Task = "Install" Then
         Dim oForm As New wizInstall()
         oForm.ShowDialog()
         oForm = Nothing
      Else

         ' Answering No skips the update and goes straight to Application.Exit.
         If MsgBox($"Die Anwendung prüft auf Aktualisierungen des Tarifrechners und führt diese durch.{vbNewLine}Dieser Vorgang kann einige Minuten in Anspruch nehmen.{vbNewLine}{vbNewLine}Möchten Sie fortfahren?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, APPL_TITLE) = MsgBoxResult.Yes Then

            moInstall = New clsInstall
            moInstall.ApplicationFolder = My.Application.Info.DirectoryPath
            moInstall.Install()
            moInstall = Nothing

            If Not mbInstallError Then
               MsgBox($"Die Anwendung hat den aktuellen Stand!{vbNewLine}{vbNewLine}Sie können den Tarifrechner jetzt wieder starten.", MsgBoxStyle.Critical, APPL_TITLE)
            End If
         End If
      End If

      Application.Exit()
    End Sub


   Private Sub moInstall_InstallError(sMessage As String) Handles moInstall.InstallError
      mbInstallError = True
      MsgBox($"Die Aktualisierung wird vorzeitig abgebrochen!{vbNewLine}{vbNewLine}{sMessage}", MsgBoxStyle.Critical, APPL_TITLE)
   End Sub
End Module
