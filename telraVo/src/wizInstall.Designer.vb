<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wizInstall
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wizInstall))
        Me.objWizardControl = New DevExpress.XtraWizard.WizardControl
        Me.wiz_1_WelcomePage = New DevExpress.XtraWizard.WelcomeWizardPage
        Me.wiz_2_FolderPage = New DevExpress.XtraWizard.WizardPage
        Me.cmdFolder = New DevExpress.XtraEditors.SimpleButton
        Me.txtFolder = New DevExpress.XtraEditors.TextEdit
        Me.lblFolder = New DevExpress.XtraEditors.LabelControl
        Me.wiz_4_CompletionPage = New DevExpress.XtraWizard.CompletionWizardPage
        Me.wiz_3_InstallPage = New DevExpress.XtraWizard.WizardPage
        Me.txtInstallationsverlauf = New DevExpress.XtraEditors.MemoEdit
        Me.objFolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.objWizardControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objWizardControl.SuspendLayout()
        Me.wiz_2_FolderPage.SuspendLayout()
        CType(Me.txtFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wiz_3_InstallPage.SuspendLayout()
        CType(Me.txtInstallationsverlauf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objWizardControl
        '
        Me.objWizardControl.CancelText = "Abbruch"
        Me.objWizardControl.Controls.Add(Me.wiz_1_WelcomePage)
        Me.objWizardControl.Controls.Add(Me.wiz_2_FolderPage)
        Me.objWizardControl.Controls.Add(Me.wiz_4_CompletionPage)
        Me.objWizardControl.Controls.Add(Me.wiz_3_InstallPage)
        Me.objWizardControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objWizardControl.FinishText = "&Beenden"
        Me.objWizardControl.HelpText = "&Hilfe"
        Me.objWizardControl.Location = New System.Drawing.Point(0, 0)
        Me.objWizardControl.Name = "objWizardControl"
        Me.objWizardControl.NextText = "&Weiter >"
        Me.objWizardControl.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.wiz_1_WelcomePage, Me.wiz_2_FolderPage, Me.wiz_3_InstallPage, Me.wiz_4_CompletionPage})
        Me.objWizardControl.PreviousText = "< &Zurück"
        Me.objWizardControl.Size = New System.Drawing.Size(698, 465)
        '
        'wiz_1_WelcomePage
        '
        Me.wiz_1_WelcomePage.IntroductionText = resources.GetString("wiz_1_WelcomePage.IntroductionText")
        Me.wiz_1_WelcomePage.Name = "wiz_1_WelcomePage"
        Me.wiz_1_WelcomePage.ProceedText = "Um fortzufahren, klicken Sie WEITER."
        Me.wiz_1_WelcomePage.Size = New System.Drawing.Size(481, 332)
        Me.wiz_1_WelcomePage.Text = "Willkommen beim Installationsassistenten"
        '
        'wiz_2_FolderPage
        '
        Me.wiz_2_FolderPage.Controls.Add(Me.cmdFolder)
        Me.wiz_2_FolderPage.Controls.Add(Me.txtFolder)
        Me.wiz_2_FolderPage.Controls.Add(Me.lblFolder)
        Me.wiz_2_FolderPage.DescriptionText = "Bitte geben Sie das Verzeichnis an, in welches der Tarifrechner installiert werd" & _
            "en soll. Dieses Verzeichnis kann ein lokales Laufwerk oder auch ein USB-Stick s" & _
            "ein. "
        Me.wiz_2_FolderPage.Name = "wiz_2_FolderPage"
        Me.wiz_2_FolderPage.Size = New System.Drawing.Size(666, 320)
        Me.wiz_2_FolderPage.Text = "Zielverzeichnis angeben"
        '
        'cmdFolder
        '
        Me.cmdFolder.Location = New System.Drawing.Point(586, 47)
        Me.cmdFolder.Name = "cmdFolder"
        Me.cmdFolder.Size = New System.Drawing.Size(29, 20)
        Me.cmdFolder.TabIndex = 2
        Me.cmdFolder.Text = "..."
        '
        'txtFolder
        '
        Me.txtFolder.Location = New System.Drawing.Point(37, 47)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Size = New System.Drawing.Size(543, 20)
        Me.txtFolder.TabIndex = 1
        '
        'lblFolder
        '
        Me.lblFolder.Location = New System.Drawing.Point(37, 28)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(69, 13)
        Me.lblFolder.TabIndex = 0
        Me.lblFolder.Text = "Zielverzeichnis"
        '
        'wiz_4_CompletionPage
        '
        Me.wiz_4_CompletionPage.FinishText = "Die Anwendung wurde erfolgreich in das Verzeichnis extrahiert. Sie können nun au" & _
            "s diesem Verzeichnis heraus die Anwendung starten."
        Me.wiz_4_CompletionPage.Name = "wiz_4_CompletionPage"
        Me.wiz_4_CompletionPage.ProceedText = "Um den Assisten zu schließen, klicken Sie BEENDEN."
        Me.wiz_4_CompletionPage.Size = New System.Drawing.Size(481, 332)
        Me.wiz_4_CompletionPage.Text = "Installation erfolgreich"
        '
        'wiz_3_InstallPage
        '
        Me.wiz_3_InstallPage.Controls.Add(Me.txtInstallationsverlauf)
        Me.wiz_3_InstallPage.DescriptionText = "Verfolgen Sie die aktuellen Installationsschritte."
        Me.wiz_3_InstallPage.Name = "wiz_3_InstallPage"
        Me.wiz_3_InstallPage.Size = New System.Drawing.Size(666, 320)
        Me.wiz_3_InstallPage.Text = "Installationsverlauf"
        '
        'txtInstallationsverlauf
        '
        Me.txtInstallationsverlauf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInstallationsverlauf.Location = New System.Drawing.Point(0, 0)
        Me.txtInstallationsverlauf.Name = "txtInstallationsverlauf"
        Me.txtInstallationsverlauf.Size = New System.Drawing.Size(666, 320)
        Me.txtInstallationsverlauf.TabIndex = 0
        '
        'wizInstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 465)
        Me.Controls.Add(Me.objWizardControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wizInstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Installationsassistent"
        CType(Me.objWizardControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objWizardControl.ResumeLayout(False)
        Me.wiz_2_FolderPage.ResumeLayout(False)
        Me.wiz_2_FolderPage.PerformLayout()
        CType(Me.txtFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wiz_3_InstallPage.ResumeLayout(False)
        CType(Me.txtInstallationsverlauf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents objWizardControl As DevExpress.XtraWizard.WizardControl
    Friend WithEvents wiz_1_WelcomePage As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents wiz_2_FolderPage As DevExpress.XtraWizard.WizardPage
    Friend WithEvents cmdFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFolder As DevExpress.XtraEditors.LabelControl
    Friend WithEvents wiz_4_CompletionPage As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents wiz_3_InstallPage As DevExpress.XtraWizard.WizardPage
    Friend WithEvents txtInstallationsverlauf As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents objFolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
End Class
