Imports System.Windows.Forms
Imports telraVo

''' <summary>Task=Install: the wizard's folder page, install page and completion, clicked through.</summary>
Public Class wizInstallTests
    Implements IDisposable

    ''' <summary>
    ''' The target folder exists only once the install creates it, so Dispose checks before
    ''' deleting.
    ''' </summary>
    Private ReadOnly sOrdner As String = Path.Combine(Path.GetTempPath(), "telravo-ziel-" & Guid.NewGuid().ToString("N"))

    Public Sub Dispose() Implements IDisposable.Dispose
        Chilkat.Ftp2.UnlockedByTest = False
        If Directory.Exists(sOrdner) Then Directory.Delete(sOrdner, True)
    End Sub

    Private Shared Sub Klicken(oWizard As wizInstall, sText As String)
        ' The search walks the whole control tree and skips hidden buttons with the same text. The
        ' button must be enabled, and DoEvents lets the page change settle before the next
        ' assertion.
        Dim oKnopf = Alle(oWizard.objWizardControl).OfType(Of Button).First(Function(b) b.Text = sText AndAlso b.Visible)
        Assert.True(oKnopf.Enabled, sText)
        oKnopf.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Alle(c As Control) As IEnumerable(Of Control)
        ' Depth-first traversal: each child is followed by all of its descendants.
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Alle(k)))
    End Function

    <Fact>
    Public Sub Install_AssistentInstalliertInOrdner()
        Chilkat.Ftp2.UnlockedByTest = True
        ' DestFolder is appended to the chosen folder, so files land under sOrdner\Tarifrechner,
        ' as the final assertions check.
        telraVo.My.MySettings.Default.DestFolder = "\Tarifrechner"
        Dim sListe = String.Join(vbCrLf, "tarif.xml;\Tarife;;2020-01-01;ACTIVE;Tarif", "vorlage.txt;;;;INSTONLY;Vorlage")

        Using oServer As New UpdateServer(sListe, "tarif.xml", "<Tarif/>", "vorlage.txt", "Vorlage"), oMeldungen As New Meldungen()
            Dim oWizard As New wizInstall()
            oWizard.Show()
            Application.DoEvents()
            Dim oSteuerung = oWizard.objWizardControl
            Klicken(oWizard, oSteuerung.NextText)
            Assert.Same(oWizard.wiz_2_FolderPage, oSteuerung.SelectedPage)

            oWizard.txtFolder.Text = sOrdner
            Klicken(oWizard, oSteuerung.NextText)
            Assert.Same(oWizard.wiz_3_InstallPage, oSteuerung.SelectedPage)
            ' The install runs while moving onto this page; its log must already report
            ' completion.
            Assert.Contains("Installation abgeschlossen.", oWizard.txtInstallationsverlauf.Text)

            Klicken(oWizard, oSteuerung.NextText)
            Assert.Same(oWizard.wiz_4_CompletionPage, oSteuerung.SelectedPage)
            Klicken(oWizard, oSteuerung.FinishText)
            ' Finish hides the wizard.
            Assert.False(oWizard.Visible)
            Assert.Empty(oMeldungen.Texte)
        End Using

        Assert.Equal("<Tarif/>", File.ReadAllText(Path.Combine(sOrdner, "Tarifrechner", "Tarife", "tarif.xml")))
        Assert.Equal("Vorlage", File.ReadAllText(Path.Combine(sOrdner, "Tarifrechner", "vorlage.txt")))
    End Sub

End Class
