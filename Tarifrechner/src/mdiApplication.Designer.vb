<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mdiApplication
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.objBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.objBarMenu = New DevExpress.XtraBars.Bar()
        Me.objBarStatus = New DevExpress.XtraBars.Bar()
        Me.mnuDatei = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAntragOeffnen = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBeenden = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuGewerbe = New DevExpress.XtraBars.BarSubItem()
        Me.cmdGeschaeft = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdGebaeude = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLandwirtschaft = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdGruppenunfall = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHaftpflicht = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdInteressentenverwaltung = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdInteressentErfassen = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuExtras = New DevExpress.XtraBars.BarSubItem()
        Me.cmdVertriebsmitarbeiter = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLogoImportieren = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLogoZuruecksetzen = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAktualisieren = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHilfe = New DevExpress.XtraBars.BarSubItem()
        Me.cmdInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.lblStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objBarManager
        '
        Me.objBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.objBarMenu, Me.objBarStatus})
        Me.objBarManager.DockControls.Add(Me.barDockControlTop)
        Me.objBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.objBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.objBarManager.DockControls.Add(Me.barDockControlRight)
        Me.objBarManager.Form = Me
        Me.objBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuDatei, Me.cmdAntragOeffnen, Me.cmdBeenden, Me.mnuGewerbe, Me.cmdGeschaeft, Me.cmdGebaeude, Me.cmdLandwirtschaft, Me.cmdGruppenunfall, Me.cmdHaftpflicht, Me.cmdInteressentenverwaltung, Me.cmdInteressentErfassen, Me.mnuExtras, Me.cmdVertriebsmitarbeiter, Me.cmdLogoImportieren, Me.cmdLogoZuruecksetzen, Me.cmdAktualisieren, Me.mnuHilfe, Me.cmdInfo, Me.lblStatus})
        Me.objBarManager.MainMenu = Me.objBarMenu
        Me.objBarManager.MaxItemId = 19
        Me.objBarManager.StatusBar = Me.objBarStatus
        '
        'objBarMenu
        '
        Me.objBarMenu.BarName = "Main menu"
        Me.objBarMenu.DockCol = 0
        Me.objBarMenu.DockRow = 0
        Me.objBarMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.objBarMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDatei), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGewerbe), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExtras), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHilfe)})
        Me.objBarMenu.OptionsBar.MultiLine = True
        Me.objBarMenu.OptionsBar.UseWholeRow = True
        Me.objBarMenu.Text = "Main menu"
        '
        'objBarStatus
        '
        Me.objBarStatus.BarName = "Status bar"
        Me.objBarStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.objBarStatus.DockCol = 0
        Me.objBarStatus.DockRow = 0
        Me.objBarStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.objBarStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lblStatus)})
        Me.objBarStatus.OptionsBar.AllowQuickCustomization = False
        Me.objBarStatus.OptionsBar.DrawDragBorder = False
        Me.objBarStatus.OptionsBar.UseWholeRow = True
        Me.objBarStatus.Text = "Status bar"
        '
        'mnuDatei
        '
        Me.mnuDatei.Caption = "Datei"
        Me.mnuDatei.Id = 0
        Me.mnuDatei.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAntragOeffnen), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdBeenden, True)})
        Me.mnuDatei.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.mnuDatei.Name = "mnuDatei"
        '
        'cmdAntragOeffnen
        '
        Me.cmdAntragOeffnen.Caption = "Antrag öffnen..."
        Me.cmdAntragOeffnen.Id = 1
        Me.cmdAntragOeffnen.Name = "cmdAntragOeffnen"
        '
        'cmdBeenden
        '
        Me.cmdBeenden.Caption = "Beenden"
        Me.cmdBeenden.Id = 2
        Me.cmdBeenden.Name = "cmdBeenden"
        '
        'mnuGewerbe
        '
        Me.mnuGewerbe.Caption = "Dialog Gewerbe"
        Me.mnuGewerbe.Id = 3
        Me.mnuGewerbe.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdGeschaeft), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdGebaeude), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLandwirtschaft), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdGruppenunfall), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdHaftpflicht), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdInteressentenverwaltung, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdInteressentErfassen)})
        Me.mnuGewerbe.Name = "mnuGewerbe"
        '
        'cmdGeschaeft
        '
        Me.cmdGeschaeft.Caption = "Gebündelte Geschäftsversicherung / Juwelierdeklaration"
        Me.cmdGeschaeft.Id = 4
        Me.cmdGeschaeft.Name = "cmdGeschaeft"
        '
        'cmdGebaeude
        '
        Me.cmdGebaeude.Caption = "Gebündelte Gebäudeversicherung, Mietverlust, Glas"
        Me.cmdGebaeude.Id = 5
        Me.cmdGebaeude.Name = "cmdGebaeude"
        '
        'cmdLandwirtschaft
        '
        Me.cmdLandwirtschaft.Caption = "Landwirtschaftliche Versicherung"
        Me.cmdLandwirtschaft.Id = 6
        Me.cmdLandwirtschaft.Name = "cmdLandwirtschaft"
        '
        'cmdGruppenunfall
        '
        Me.cmdGruppenunfall.Caption = "Gruppenunfallversicherung"
        Me.cmdGruppenunfall.Id = 7
        Me.cmdGruppenunfall.Name = "cmdGruppenunfall"
        '
        'cmdHaftpflicht
        '
        Me.cmdHaftpflicht.Caption = "Firmenkunden Haftpflichtversicherung"
        Me.cmdHaftpflicht.Id = 8
        Me.cmdHaftpflicht.Name = "cmdHaftpflicht"
        '
        'cmdInteressentenverwaltung
        '
        Me.cmdInteressentenverwaltung.Caption = "Interessentenverwaltung"
        Me.cmdInteressentenverwaltung.Id = 9
        Me.cmdInteressentenverwaltung.Name = "cmdInteressentenverwaltung"
        '
        'cmdInteressentErfassen
        '
        Me.cmdInteressentErfassen.Caption = "Interessent erfassen"
        Me.cmdInteressentErfassen.Id = 10
        Me.cmdInteressentErfassen.Name = "cmdInteressentErfassen"
        '
        'mnuExtras
        '
        Me.mnuExtras.Caption = "Extras"
        Me.mnuExtras.Id = 11
        Me.mnuExtras.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVertriebsmitarbeiter), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLogoImportieren, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLogoZuruecksetzen), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAktualisieren, True)})
        Me.mnuExtras.Name = "mnuExtras"
        '
        'cmdVertriebsmitarbeiter
        '
        Me.cmdVertriebsmitarbeiter.Caption = "Vertriebsmitarbeiter"
        Me.cmdVertriebsmitarbeiter.Id = 12
        Me.cmdVertriebsmitarbeiter.Name = "cmdVertriebsmitarbeiter"
        '
        'cmdLogoImportieren
        '
        Me.cmdLogoImportieren.Caption = "Eigenes Logo importieren..."
        Me.cmdLogoImportieren.Id = 13
        Me.cmdLogoImportieren.Name = "cmdLogoImportieren"
        '
        'cmdLogoZuruecksetzen
        '
        Me.cmdLogoZuruecksetzen.Caption = "Original-Logo wiederherstellen"
        Me.cmdLogoZuruecksetzen.Id = 14
        Me.cmdLogoZuruecksetzen.Name = "cmdLogoZuruecksetzen"
        '
        'cmdAktualisieren
        '
        Me.cmdAktualisieren.Caption = "Anwendung aktualisieren"
        Me.cmdAktualisieren.Id = 15
        Me.cmdAktualisieren.Name = "cmdAktualisieren"
        '
        'mnuHilfe
        '
        Me.mnuHilfe.Caption = "?"
        Me.mnuHilfe.Id = 16
        Me.mnuHilfe.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdInfo)})
        Me.mnuHilfe.Name = "mnuHilfe"
        '
        'cmdInfo
        '
        Me.cmdInfo.Caption = "Info"
        Me.cmdInfo.Id = 17
        Me.cmdInfo.Name = "cmdInfo"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.lblStatus.Caption = "Dialog Gewerbe Tarifrechner"
        Me.lblStatus.Id = 18
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.TextAlignment = System.Drawing.StringAlignment.Near
        Me.lblStatus.Width = 32
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1024, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 744)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1024, 24)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 720)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1024, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 720)
        '
        'mdiApplication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "mdiApplication"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dialog Gewerbe Tarifrechner"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents objBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents objBarMenu As DevExpress.XtraBars.Bar
    Friend WithEvents objBarStatus As DevExpress.XtraBars.Bar
    Friend WithEvents mnuDatei As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAntragOeffnen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBeenden As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGewerbe As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdGeschaeft As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdGebaeude As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLandwirtschaft As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdGruppenunfall As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHaftpflicht As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdInteressentenverwaltung As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdInteressentErfassen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExtras As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVertriebsmitarbeiter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLogoImportieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLogoZuruecksetzen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAktualisieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHilfe As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
End Class
