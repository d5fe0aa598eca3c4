''' <summary>
''' Start des Tarifrechners: legt die globalen Objekte an, die sonst niemand anlegt, meldet die
''' Skins an und zeigt das Hauptfenster.
''' </summary>
Module mdlMain

    <STAThread()> _
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        SkinsRegistrieren()

        TarifdatenLaden()

        ' CheckUpdate läuft im Shown-Ereignis des Hauptfensters, also innerhalb dieser Schleife.
        Application.Run(mdiApplication)

        ' Ohne Anwendungsframework speichert niemand sonst die Benutzereinstellungen (Updateprüfung).
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Legt die globalen Objekte an: Wartedialog, Vertriebsmitarbeiter, Tarifwerk und Betriebsarten.
    ''' </summary>
    Friend Sub TarifdatenLaden()
        gDlg = New dlgBitteWarten
        Try
            gcVM.LoadFromXML()
            gTarifwerk = New clsTarifwerk2014
            gInhaltBetriebsarten = New clsInhaltBetriebsarten
            gHaftBetriebsarten = New clsHaftBetriebsarten
            gGebaeudeBetriebsarten = New clsGebaeudeBetriebsarten
            gGebaeudeBetriebsartenLW = New clsGebauedeBetriebsartenNurLandwirtschaft
            gLWBetriebsarten = New clsLandwirtschaftBetriebsarten
            gUnfallBetriebsarten = New clsUnfallBetriebsarten
            gUnfallTarif = New clsUnfall
            FremdLogo = CompareLogo()
        Catch ex As Exception
            MsgBox(String.Format("Die Tarifdaten konnten nicht geladen werden: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub

    ''' <summary>
    ''' Die drei Skins der Skin-Bibliothek (Name und Ressourcenpräfix aus genSkin).
    ''' </summary>
    Private Sub SkinsRegistrieren()
        Dim oSkins As New DevExpress.UserSkins.genSkin
        DevExpress.Skins.SkinManager.Default.RegisterSkin(oSkins.SkinInfo1)
        DevExpress.Skins.SkinManager.Default.RegisterSkin(oSkins.SkinInfo2)
        DevExpress.Skins.SkinManager.Default.RegisterSkin(oSkins.SkinInfo3)
    End Sub

End Module
