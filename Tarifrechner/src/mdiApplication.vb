''' <summary>
''' Hauptfenster des Tarifrechners: MDI-Container, in dem jedes Produkt als Kindfenster öffnet.
''' Die Starteinträge kommen aus mdlGlobalConst (GEWERBE_n_NAME, nur wo GEWERBE_n_AKTIV).
''' </summary>
Public Class mdiApplication

#Region "Formular"
    Private Sub mdiApplication_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = APPL_TITLE
        lblStatus.Caption = String.Format("{0} - Version {1}", APPL_TITLE, My.Application.Info.Version)
        mnuGewerbe.Caption = RENTADOR_GEWERBE
        ' The first two names are format strings whose {0} becomes a space. The other names are
        ' used as they stand.
        EintragEinrichten(cmdGeschaeft, String.Format(GEWERBE_1_NAME, " "), GEWERBE_1_AKTIV)
        EintragEinrichten(cmdGebaeude, String.Format(GEWERBE_2_NAME, " "), GEWERBE_2_AKTIV)
        EintragEinrichten(cmdLandwirtschaft, GEWERBE_3_NAME, GEWERBE_3_AKTIV)
        EintragEinrichten(cmdGruppenunfall, GEWERBE_4_NAME, GEWERBE_4_AKTIV)
        EintragEinrichten(cmdInteressentenverwaltung, GEWERBE_5_NAME, GEWERBE_5_AKTIV)
        EintragEinrichten(cmdHaftpflicht, GEWERBE_6_NAME, GEWERBE_6_AKTIV)
        ' Menu items not set up here keep the visibility given to them in the designer.
        EintragEinrichten(cmdInteressentErfassen, GEWERBE_10_NAME, GEWERBE_10_AKTIV)
    End Sub

    ''' <summary>
    ''' Die Aktualisierungsprüfung läuft erst, wenn die Nachrichtenschleife steht, damit ihr
    ''' Application.Exit die Anwendung beendet.
    ''' </summary>
    Private Sub mdiApplication_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        CheckUpdate()
    End Sub

    ''' <summary>
    ''' Ein Starteintrag erscheint nur, wenn das Produkt in dieser Ausgabe aktiv ist und einen Namen hat.
    ''' </summary>
    Private Sub EintragEinrichten(ByVal oItem As DevExpress.XtraBars.BarItem, ByVal sName As String, ByVal bAktiv As Boolean)
        ' The caption is set even for an item that stays hidden.
        oItem.Caption = sName
        If bAktiv AndAlso sName <> "" Then
            oItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            oItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' The title passed in replaces the dialog's own text, so the dialog shows the same name as its
    ''' menu entry.
    ''' </summary>
    Private Sub DialogZeigen(ByVal dlg As Form, ByVal sTitel As String)
        dlg.Text = sTitel
        ' The call is modal and returns only after the dialog closes.
        dlg.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        ' Each click builds a new instance.
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' The form opens as a non-modal child inside this window. Each click opens a further instance.
    ''' </summary>
    Private Sub KindZeigen(ByVal frm As Form)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Menü Datei"
    Private Sub cmdAntragOeffnen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAntragOeffnen.ItemClick
        OpenAntrag()
    End Sub

    Private Sub cmdBeenden_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBeenden.ItemClick
        ' Closing the main window ends Application.Run in Main, which then saves My.Settings.
        Me.Close()
    End Sub
#End Region

#Region "Menü Dialog Gewerbe"
    Private Sub cmdGeschaeft_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGeschaeft.ItemClick
        OpenGewerbe()
    End Sub

    Private Sub cmdGebaeude_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGebaeude.ItemClick
        OpenGebäude()
    End Sub

    Private Sub cmdLandwirtschaft_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLandwirtschaft.ItemClick
        OpenLandwirtschaft()
    End Sub

    Private Sub cmdGruppenunfall_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGruppenunfall.ItemClick
        OpenGruppenunfall()
    End Sub

    Private Sub cmdHaftpflicht_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHaftpflicht.ItemClick
        OpenHaft()
    End Sub

    Private Sub cmdInteressentenverwaltung_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInteressentenverwaltung.ItemClick
        DialogZeigen(New dlgSearchInteressent, GEWERBE_5_NAME)
    End Sub

    Private Sub cmdInteressentErfassen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInteressentErfassen.ItemClick
        DialogZeigen(New dlgInteressentErfassen, GEWERBE_10_NAME)
    End Sub
#End Region

#Region "Menü Extras"
    Private Sub cmdVertriebsmitarbeiter_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVertriebsmitarbeiter.ItemClick
        KindZeigen(New frmVertriebsmitarbeiter)
    End Sub

    Private Sub cmdLogoImportieren_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLogoImportieren.ItemClick
        ' FremdLogo is computed again after the import, as it is at startup, so it matches the
        ' logo now stored.
        ImportLogo()
        FremdLogo = CompareLogo()
    End Sub

    Private Sub cmdLogoZuruecksetzen_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLogoZuruecksetzen.ItemClick
        ' The reset also changes the stored logo, so FremdLogo is computed again here.
        ResetLogo()
        FremdLogo = CompareLogo()
    End Sub

    Private Sub cmdAktualisieren_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAktualisieren.ItemClick
        UpdateApplication()
    End Sub
#End Region

#Region "Menü ?"
    Private Sub cmdInfo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInfo.ItemClick
        RentadorMsgBox(String.Format(COPYRIGHTHINWEIS, vbCrLf) & String.Format("Version {0}", My.Application.Info.Version), MsgBoxStyle.Information, APPL_TITLE)
    End Sub
#End Region

End Class
