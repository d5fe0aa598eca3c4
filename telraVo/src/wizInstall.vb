''' <summary>
''' Windows Forms installation wizard built on the DevExpress wizard control, which lets the user
''' pick a base folder and then runs a clsInstall into a subfolder of it. The folder page's
''' validation must pass first, because it stores the combined path in InstallFolder, which is read
''' when the install page is shown. Entering that page creates and starts the installer. Its step,
''' error and finish events then write the progress log, close the form on failure, or enable Next.
''' </summary>
Public Class wizInstall

    ''' <summary>
    ''' Holds the chosen folder plus My.Settings.DestFolder once the folder page validates, or ""
    ''' when that subfolder cannot be created.
    ''' </summary>
    Private Property InstallFolder As String
    ''' <summary>
    ''' Declared WithEvents so the moInstall_ handlers receive this instance's events; a new
    ''' instance replaces it each time the install page is entered.
    ''' </summary>
    Private WithEvents moInstall As clsInstall

    Private Sub cmdFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFolder.Click

        With objFolderBrowserDialog
            Dim sFolder As String

            If txtFolder.Text = "" Then
                sFolder = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Else
                sFolder = txtFolder.Text
            End If

            ' Validation creates a missing folder, so a typed path may already be created before
            ' the dialog opens.
            If IstVerzeichnisGueltig(sFolder) Then
                .SelectedPath = sFolder
                .ShowDialog()
                ' The dialog result is ignored; after Cancel, SelectedPath still holds the start
                ' folder, which is then checked again.
                sFolder = .SelectedPath
                If IstVerzeichnisGueltig(sFolder) Then
                    txtFolder.Text = sFolder
                Else
                    txtFolder.Text = ""
                End If
            Else
                txtFolder.Text = ""
            End If
        End With
    End Sub

    Private Sub wizInstall_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        wiz_1_WelcomePage.IntroductionText = String.Format("Dieser Assistent richtet Ihnen den '{0}' ein.{1}Sie benötigen eine Internetverbindung sowie einen Zugriff auf den Update-FTP-Server. Ihr Firewall sollte diesen Zugriff nicht blockieren, um eine einwandfreie Installation der neuesten Version zu gewährleisten.{1}Für die Installation der Anwendung selbst brauchen Sie keine administrativen Rechte. Die Anwendung kann auf einen USB-Stick installiert werden und auch von diesem Stick - auch auf einem anderen PC - gestartet werden.{1}Die Anwendung selbst setzt lediglich das Microsoft .NET-Framework 2.0 voraus. Dieses sollte auf allen einigermassen aktuellen PCs vorhanden sein.", My.Settings.ApplName, vbCrLf & vbCrLf)
        txtFolder.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments

    End Sub

    ''' <summary>
    ''' Returns True if the folder exists or can be created now, so callers use it both to check and
    ''' to create; on failure it shows the exception message and returns False.
    ''' </summary>
    Private Function IstVerzeichnisGueltig(ByVal sFolder As String) As Boolean

        If My.Computer.FileSystem.DirectoryExists(sFolder) Then
            Return True
        Else
            Try
                My.Computer.FileSystem.CreateDirectory(sFolder)
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, "hi MidaVio")
                Return False
            End Try
        End If

    End Function

    Private Sub wiz_2_FolderPage_PageValidating(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageValidatingEventArgs) Handles wiz_2_FolderPage.PageValidating

        ' Setting e.Valid to False keeps the wizard on the folder page.
        If Not IstVerzeichnisGueltig(txtFolder.Text) Then
            e.Valid = False
        Else
            ' No separator is inserted, so the result depends on how DestFolder begins.
            InstallFolder = txtFolder.Text & My.Settings.DestFolder
            If Not IstVerzeichnisGueltig(InstallFolder) Then
                InstallFolder = ""
                e.Valid = False
            Else
                e.Valid = True
            End If
        End If

    End Sub

    Private Sub moInstall_Finish(ByVal bFinish As Boolean) Handles moInstall.Finish

        ' Next stays disabled from page entry until this event; the bFinish value is not checked.
        wiz_3_InstallPage.AllowNext = True

    End Sub

    Private Sub moInstall_InstallError(ByVal sMessage As String) Handles moInstall.InstallError

        MsgBox(String.Format("Die Installation wird vorzeitig abgebrochen!{0}{0}{1}", vbCrLf, sMessage), MsgBoxStyle.Critical, "hi MidaVio")
        Me.Close()

    End Sub

    Private Sub moInstall_InstallStep(ByVal sStep As String) Handles moInstall.InstallStep

        txtInstallationsverlauf.Text = txtInstallationsverlauf.Text & vbCrLf & sStep
        ' Repaints at once so each step is visible while installation is still running inside the
        ' page-change handler.
        txtInstallationsverlauf.Refresh()
        Me.Refresh()

    End Sub

    Private Sub objWizardControl_CancelClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles objWizardControl.CancelClick

        Me.Close()

    End Sub

    Private Sub objWizardControl_FinishClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles objWizardControl.FinishClick

        Me.Close()

    End Sub

    Private Sub objWizardControl_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageChangedEventArgs) Handles objWizardControl.SelectedPageChanged

        ' Matches the page by its Name string, so renaming the page breaks this. Every entry into
        ' the page, including after going back, starts a new installation.
        If e.Page.Name = "wiz_3_InstallPage" Then
            wiz_3_InstallPage.AllowNext = False
            moInstall = New clsInstall With {
              .ApplicationFolder = InstallFolder
            }
            moInstall.Install()
        End If


    End Sub

End Class
