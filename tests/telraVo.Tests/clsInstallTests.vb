Imports telraVo

''' <summary>Task=Update: clsInstall fetches the list from the update server and processes it.</summary>
Public Class clsInstallTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own application folder, which Dispose removes.
    ''' </summary>
    Private ReadOnly sOrdner As String = Path.Combine(Path.GetTempPath(), "telravo-app-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly lstFehler As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(sOrdner)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' UnlockedByTest is shared, so it is reset here; the test that never sets it then starts
        ' with False.
        Chilkat.Ftp2.UnlockedByTest = False
        Directory.Delete(sOrdner, True)
    End Sub

    Private Sub Lokal(sDatei As String, sInhalt As String, dDatum As Date)
        File.WriteAllText(Path.Combine(sOrdner, sDatei), sInhalt)
        ' The timestamp is set after writing so the date comparison sees the chosen age rather
        ' than the moment the test ran.
        File.SetLastWriteTime(Path.Combine(sOrdner, sDatei), dDatum)
    End Sub

    Private Function Inhalt(sDatei As String) As String
        Return File.ReadAllText(Path.Combine(sOrdner, sDatei))
    End Function

    ''' <summary>
    ''' Each InstallError text is collected in lstFehler, and Install's result is returned.
    ''' </summary>
    Private Function Aktualisieren() As Boolean
        Dim oInstall As New clsInstall With {.ApplicationFolder = sOrdner}
        AddHandler oInstall.InstallError, Sub(s) lstFehler.Add(s)
        Return oInstall.Install()
    End Function

    <Fact>
    Public Sub Update_AktualisiertOrdnerNachListe()
        Chilkat.Ftp2.UnlockedByTest = True
        ' alt.txt is dated before the list entry's date and aktuell.txt after it.
        Lokal("alt.txt", "lokal", #1/1/2000#)
        Lokal("aktuell.txt", "lokal", #1/1/2025#)
        Lokal("programm.dll", "lokal", #1/1/2025#)
        Lokal("vorhanden.txt", "lokal", #1/1/2000#)
        Lokal("weg.txt", "lokal", #1/1/2000#)
        ' As used here, each list line is name;subfolder;version;date;action;description. The
        ' action is ACTIVE, INSTONLY, DELETE or START.
        Dim sListe = String.Join(vbCrLf,
            "alt.txt;;;2020-01-01;ACTIVE;Veraltete Datei",
            "aktuell.txt;;;2020-01-01;ACTIVE;Aktuelle Datei",
            "Tarif Gebäude.xml;\Tarife;;2020-01-01;ACTIVE;Tarif",
            "programm.dll;;2.0.0.0;;ACTIVE;Programm",
            "einmal.txt;;;;INSTONLY;Vorlage",
            "vorhanden.txt;;;;INSTONLY;Vorlage",
            "weg.txt;;;;DELETE;Entfernen")

        ' The server offers name/content pairs. weg.txt is not offered, since its DELETE entry
        ' needs no download.
        Using oServer As New UpdateServer(sListe, "alt.txt", "neu", "aktuell.txt", "neu", "Tarif Gebäude.xml", "<Tarif/>",
                                          "programm.dll", "neu", "einmal.txt", "neu", "vorhanden.txt", "neu"),
              oMeldungen As New Meldungen()
            Assert.True(Aktualisieren())
            Assert.Empty(lstFehler)
            ' A successful run may show no message box.
            Assert.Empty(oMeldungen.Texte)
        End Using

        ' The older local file is replaced, while the newer one keeps its local content.
        Assert.Equal("neu", Inhalt("alt.txt"))
        Assert.Equal("lokal", Inhalt("aktuell.txt"))
        ' The subfolder field puts the file into Tarife, which is created by the install, and the
        ' space and umlaut in the name survive.
        Assert.Equal("<Tarif/>", Inhalt(Path.Combine("Tarife", "Tarif Gebäude.xml")))
        Assert.Equal("neu", Inhalt("programm.dll"))
        ' An INSTONLY file is fetched only when it is absent; an existing one keeps its content.
        Assert.Equal("neu", Inhalt("einmal.txt"))
        Assert.Equal("lokal", Inhalt("vorhanden.txt"))
        ' The DELETE entry removes the local file.
        Assert.False(File.Exists(Path.Combine(sOrdner, "weg.txt")))
    End Sub

    <Fact>
    Public Sub Update_GesperrteKomponenteVerweigert()
        ' UnlockedByTest is never set here. Install then fails, a message box mentions
        ' UnlockComponent, exactly one error reports the list could not be loaded, and the DELETE
        ' entry is not applied.
        Lokal("weg.txt", "lokal", #1/1/2000#)
        Using oServer As New UpdateServer("weg.txt;;;;DELETE;Entfernen"), oMeldungen As New Meldungen()
            Assert.False(Aktualisieren())
            Assert.Contains(oMeldungen.Texte, Function(s) s.Contains("UnlockComponent"))
        End Using

        Assert.Single(lstFehler)
        Assert.Contains("Installations-/Aktualisierungsvorgaben konnten nicht geladen werden", lstFehler(0))
        Assert.True(File.Exists(Path.Combine(sOrdner, "weg.txt")))
    End Sub

    <Fact>
    Public Sub Update_StartStartetProgrammInSeinemOrdner()
        Chilkat.Ftp2.UnlockedByTest = True
        Using oCompiler As New Microsoft.CSharp.CSharpCodeProvider()
            ' A real executable is compiled into the application folder. When run, it writes
            ' gestartet.txt next to itself, so that file proves the START entry launched it.
            oCompiler.CompileAssemblyFromSource(New CodeDom.Compiler.CompilerParameters() With {.GenerateExecutable = True, .OutputAssembly = Path.Combine(sOrdner, "start.exe")},
                "class P { static void Main() { System.IO.File.WriteAllText(System.AppDomain.CurrentDomain.BaseDirectory + ""gestartet.txt"", ""ja""); } }")
        End Using
        Using oServer As New UpdateServer("start.exe;;;;START;Tarifrechner"), oMeldungen As New Meldungen()
            Assert.True(Aktualisieren())
        End Using

        Dim sGestartet = Path.Combine(sOrdner, "gestartet.txt")
        ' The started process runs on its own, so the test polls for up to about 10 s.
        For i = 1 To 100
            If File.Exists(sGestartet) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(sGestartet))
    End Sub

    <Fact>
    Public Sub Update_FehlgeschlagenerDownloadBehaeltDateiUndMeldetFehler()
        Chilkat.Ftp2.UnlockedByTest = True
        Lokal("fehlt.txt", "lokal", #1/1/2000#)
        ' The list marks fehlt.txt as outdated, but the server has no such file. The download
        ' fails, Install returns False, one error is reported and the local copy stays unchanged.
        Using oServer As New UpdateServer("fehlt.txt;;;2020-01-01;ACTIVE;Fehlende Datei"), oMeldungen As New Meldungen()
            Assert.False(Aktualisieren())
        End Using

        Assert.Single(lstFehler)
        Assert.Equal("lokal", Inhalt("fehlt.txt"))
    End Sub

    <Fact>
    Public Sub Update_VergleichtVersionenAlsZahlen()
        Chilkat.Ftp2.UnlockedByTest = True
        For Each a In {({"neun.dll", "9.0.0.0"}), ({"zehn.dll", "10.0.0.0"})}
            Using oCompiler As New Microsoft.CSharp.CSharpCodeProvider()
                oCompiler.CompileAssemblyFromSource(New CodeDom.Compiler.CompilerParameters() With {.OutputAssembly = Path.Combine(sOrdner, a(0))},
                    $"[assembly: System.Reflection.AssemblyFileVersion(""{a(1)}"")] class K {{ }}")
            End Using
        Next
        Using oServer As New UpdateServer("neun.dll;;10.0.0.0;;ACTIVE;Neuer" & vbCrLf & "zehn.dll;;9.0.0.0;;ACTIVE;Älter", "neun.dll", "neu", "zehn.dll", "alt"),
              oMeldungen As New Meldungen()
            Assert.True(Aktualisieren())
        End Using

        Assert.Equal("neu", Inhalt("neun.dll"))
        ' zehn.dll keeps its compiled version, showing that the older listed file was not
        ' downloaded.
        Assert.Equal("10.0.0.0", Diagnostics.FileVersionInfo.GetVersionInfo(Path.Combine(sOrdner, "zehn.dll")).FileVersion)
    End Sub

End Class
