Imports System.Windows.Forms
Imports Tarifrechner

''' <summary>The start: the main window's entries, the three-monthly update check and opening files by product.</summary>
Public Class StartTests

    Public Sub New()
        Programm.Starten()
        Tarifrechner.My.Forms.mdiApplication.Show()
    End Sub

    <Fact>
    Public Sub Hauptfenster_BietetNurDieAktivenProdukte()
        Dim frm = Tarifrechner.My.Forms.mdiApplication
        ' The business product's caption comes from GEWERBE_1_NAME formatted with a space.
        Assert.Equal(String.Format(GEWERBE_1_NAME, " "), frm.cmdGeschaeft.Caption)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, frm.cmdGeschaeft.Visibility)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, frm.cmdGruppenunfall.Visibility)
        ' Building, agriculture and liability are switched off in this edition, so their buttons
        ' stay hidden. The other tests still reach those calculators through the Open functions.
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, frm.cmdGebaeude.Visibility)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, frm.cmdLandwirtschaft.Visibility)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, frm.cmdHaftpflicht.Visibility)
    End Sub

    <Fact>
    Public Sub CheckUpdate_FragtNachDreiMonaten()
        ' Starten points the application info at the Tarifrechner assembly, so DirectoryPath is
        ' that assembly's folder.
        Dim sExe = Path.Combine(Tarifrechner.My.Application.Info.DirectoryPath, "Tarifrechner.exe")
        Dim dAlt = File.GetLastWriteTime(sExe)
        Try
            ' An executable two months old is within three months, so no message may appear.
            File.SetLastWriteTime(sExe, Date.Today.AddMonths(-2))
            Using oMeldungen As New Meldungen()
                CheckUpdate()
                Assert.Empty(oMeldungen.Texte)
            End Using
            File.SetLastWriteTime(sExe, Date.Today.AddMonths(-4))
            ' "Ja" leads to the updater's own question, answered with "Nein".
            Using oMeldungen As New Meldungen()
                CheckUpdate()
                Assert.Contains("alle drei Monate", oMeldungen.Texte(0))
                Assert.Contains("kurzzeitig geschlossen", oMeldungen.Texte(1))
            End Using
        Finally
            ' The original timestamp is restored even if an assertion fails, so the age of the
            ' executable is not changed for later tests or runs.
            File.SetLastWriteTime(sExe, dAlt)
        End Try
    End Sub

    <Fact>
    Public Sub OpenAntrag_AbgeschalteteProdukteUndFremdeDateienMelden()
        Dim sDatei = Path.GetTempFileName()
        Try
            For Each sProdukt In {"Haftpflichtversicherung", "Gebäudeversicherung", "LandwirtschaftlicheVersicherung", "Kfz"}
                ' A minimal file holding only the Produkt element is enough to choose the branch.
                File.WriteAllText(sDatei, "<RENTADOR><Produkt>" & sProdukt & "</Produkt></RENTADOR>")
                Using oMeldungen As New Meldungen()
                    OpenAntrag(sDatei)
                    ' The three switched-off products report that they are unavailable, while the
                    ' unknown product Kfz is rejected as an invalid file. Single also requires
                    ' exactly one message per file.
                    Assert.Contains(If(sProdukt = "Kfz", "keine gültige Antragsdatei", "mit dieser Version nicht verfügbar"), oMeldungen.Texte.Single())
                End Using
            Next
        Finally
            File.Delete(sDatei)
        End Try
    End Sub

    <Fact>
    Public Sub AbgeschalteteRechner_OeffnenHinterDemSchalter()
        ' The Open functions bypass the hidden buttons and must still show each calculator as a
        ' visible MDI child.
        OpenHaft()
        OpenGebäude()
        OpenLandwirtschaft()
        Dim oKinder = Tarifrechner.My.Forms.mdiApplication.MdiChildren
        Assert.Contains(oKinder, Function(f) TypeOf f Is frmAntragHaft AndAlso f.Visible)
        Assert.Contains(oKinder, Function(f) TypeOf f Is frmGewerbeGebäude AndAlso f.Visible)
        Assert.Contains(oKinder, Function(f) TypeOf f Is frmAntragLWFeuer AndAlso f.Visible)
        ' The main window is shown again in every test's constructor, so these children are closed
        ' here so that later tests do not find them.
        For Each f In oKinder
            f.Close()
        Next
    End Sub
End Class
