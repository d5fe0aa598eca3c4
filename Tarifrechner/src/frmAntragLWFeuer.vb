Imports GdPicture
Imports System.Math
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars

Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Methods"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragLWFeuer))
        '
        'objToolTipController
        '
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        '
        'objTimer
        '
        Me.objTimer.Interval = 1000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuDatei, Me.mnuBearbeiten, Me.cmdClose, Me.BarButtonItem2, Me.cmdAntrag, Me.cmdAngebot, Me.cmdModellrechnung, Me.cmdCut, Me.cmdCopy, Me.cmdPaste, Me.cmdLoad, Me.cmdSave, Me.objBarStaticItem1, Me.statusBarItem2, Me.cmdPrintAll, Me.cmdAnlagen, Me.objBarItemTarif, Me.cmdFragebögen, Me.mnuTarif, Me.BarButtonItem3, Me.mitemTarifHaupttarif, Me.miteTarifRentadorGewerbe, Me.mitemTarifSpezial, Me.cmdEditAnschreiben, Me.cmdTarif, Me.cmdRechenweg2, Me.cmdResetInput})
        Me.BarManager1.MaxItemId = 29
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseFont = True
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSave), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLoad), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.cmdPrintAll, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditAnschreiben, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdResetInput, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdTarif, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdSave.Appearance.Options.UseBackColor = True
        Me.cmdSave.Appearance.Options.UseBorderColor = True
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Appearance.Options.UseForeColor = True
        Me.cmdSave.Caption = "Speichern"
        Me.cmdSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdSave.Id = 12
        Me.cmdSave.LargeGlyph = CType(resources.GetObject("cmdSave.LargeGlyph"), System.Drawing.Image)
        Me.cmdSave.Name = "cmdSave"
        '
        'cmdLoad
        '
        Me.cmdLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdLoad.Appearance.Options.UseBackColor = True
        Me.cmdLoad.Appearance.Options.UseBorderColor = True
        Me.cmdLoad.Appearance.Options.UseForeColor = True
        Me.cmdLoad.Caption = "Laden"
        Me.cmdLoad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdLoad.Id = 11
        Me.cmdLoad.LargeGlyph = CType(resources.GetObject("cmdLoad.LargeGlyph"), System.Drawing.Image)
        Me.cmdLoad.Name = "cmdLoad"
        '
        'cmdPrintAll
        '
        Me.cmdPrintAll.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPrintAll.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPrintAll.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPrintAll.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPrintAll.Appearance.Options.UseBackColor = True
        Me.cmdPrintAll.Appearance.Options.UseBorderColor = True
        Me.cmdPrintAll.Appearance.Options.UseFont = True
        Me.cmdPrintAll.Appearance.Options.UseForeColor = True
        Me.cmdPrintAll.Caption = "Drucken"
        Me.cmdPrintAll.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdPrintAll.Hint = "Drucken sämtlicher Antragsdokumente"
        Me.cmdPrintAll.Id = 15
        Me.cmdPrintAll.LargeGlyph = CType(resources.GetObject("cmdPrintAll.LargeGlyph"), System.Drawing.Image)
        Me.cmdPrintAll.Name = "cmdPrintAll"
        '
        'cmdEditAnschreiben
        '
        Me.cmdEditAnschreiben.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdEditAnschreiben.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Options.UseBackColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseBorderColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseFont = True
        Me.cmdEditAnschreiben.Appearance.Options.UseForeColor = True
        Me.cmdEditAnschreiben.Caption = "Anschreiben"
        Me.cmdEditAnschreiben.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdEditAnschreiben.Id = 25
        Me.cmdEditAnschreiben.LargeGlyph = CType(resources.GetObject("cmdEditAnschreiben.LargeGlyph"), System.Drawing.Image)
        Me.cmdEditAnschreiben.Name = "cmdEditAnschreiben"
        '
        'cmdResetInput
        '
        Me.cmdResetInput.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdResetInput.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdResetInput.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdResetInput.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdResetInput.Appearance.Options.UseBackColor = True
        Me.cmdResetInput.Appearance.Options.UseBorderColor = True
        Me.cmdResetInput.Appearance.Options.UseFont = True
        Me.cmdResetInput.Appearance.Options.UseForeColor = True
        Me.cmdResetInput.Caption = "Zurücksetzen"
        Me.cmdResetInput.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdResetInput.Id = 28
        Me.cmdResetInput.LargeGlyph = CType(resources.GetObject("cmdResetInput.LargeGlyph"), System.Drawing.Image)
        Me.cmdResetInput.Name = "cmdResetInput"
        '
        'cmdTarif
        '
        Me.cmdTarif.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdTarif.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdTarif.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdTarif.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdTarif.Appearance.Options.UseBackColor = True
        Me.cmdTarif.Appearance.Options.UseBorderColor = True
        Me.cmdTarif.Appearance.Options.UseFont = True
        Me.cmdTarif.Appearance.Options.UseForeColor = True
        Me.cmdTarif.Caption = "Tarif"
        Me.cmdTarif.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdTarif.Enabled = False
        Me.cmdTarif.Id = 26
        Me.cmdTarif.LargeGlyph = CType(resources.GetObject("cmdTarif.LargeGlyph"), System.Drawing.Image)
        Me.cmdTarif.Name = "cmdTarif"
        Me.cmdTarif.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor2 = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseBackColor = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseForeColor = True
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor2 = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.Options.UseBackColor = True
        Me.BarAndDockingController1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.BackColor = System.Drawing.Color.White
        Me.barDockControlTop.Appearance.Options.UseBackColor = True
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1006, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 699)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1006, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 673)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1006, 26)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 673)
        '
        'mnuDatei
        '
        Me.mnuDatei.Caption = "&Datei"
        Me.mnuDatei.Id = 0
        Me.mnuDatei.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdClose, True)})
        Me.mnuDatei.MenuCaption = "&Datei"
        Me.mnuDatei.MergeOrder = 10
        Me.mnuDatei.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.mnuDatei.Name = "mnuDatei"
        '
        'cmdClose
        '
        Me.cmdClose.Caption = "S&chliessen"
        Me.cmdClose.Glyph = CType(resources.GetObject("cmdClose.Glyph"), System.Drawing.Image)
        Me.cmdClose.Id = 2
        Me.cmdClose.MergeOrder = 95
        Me.cmdClose.Name = "cmdClose"
        '
        'mnuBearbeiten
        '
        Me.mnuBearbeiten.Caption = "&Bearbeiten"
        Me.mnuBearbeiten.Id = 1
        Me.mnuBearbeiten.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCut), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdPaste)})
        Me.mnuBearbeiten.MergeOrder = 20
        Me.mnuBearbeiten.Name = "mnuBearbeiten"
        '
        'cmdCut
        '
        Me.cmdCut.Caption = "&Ausschneiden"
        Me.cmdCut.Glyph = CType(resources.GetObject("cmdCut.Glyph"), System.Drawing.Image)
        Me.cmdCut.Id = 8
        Me.cmdCut.Name = "cmdCut"
        '
        'cmdCopy
        '
        Me.cmdCopy.Caption = "&Kopieren"
        Me.cmdCopy.Glyph = CType(resources.GetObject("cmdCopy.Glyph"), System.Drawing.Image)
        Me.cmdCopy.Id = 9
        Me.cmdCopy.Name = "cmdCopy"
        '
        'cmdPaste
        '
        Me.cmdPaste.Caption = "&Einfügen"
        Me.cmdPaste.Glyph = CType(resources.GetObject("cmdPaste.Glyph"), System.Drawing.Image)
        Me.cmdPaste.Id = 10
        Me.cmdPaste.Name = "cmdPaste"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 3
        Me.BarButtonItem2.LargeGlyph = CType(resources.GetObject("BarButtonItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'cmdAntrag
        '
        Me.cmdAntrag.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAntrag.Appearance.Options.UseForeColor = True
        Me.cmdAntrag.Caption = "&Antrag"
        Me.cmdAntrag.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAntrag.Id = 4
        Me.cmdAntrag.Name = "cmdAntrag"
        '
        'cmdAngebot
        '
        Me.cmdAngebot.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAngebot.Appearance.Options.UseForeColor = True
        Me.cmdAngebot.Caption = "Vorschlag"
        Me.cmdAngebot.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAngebot.Id = 6
        Me.cmdAngebot.Name = "cmdAngebot"
        '
        'cmdModellrechnung
        '
        Me.cmdModellrechnung.Caption = "&Modellrechnung"
        Me.cmdModellrechnung.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdModellrechnung.Id = 7
        Me.cmdModellrechnung.LargeGlyph = CType(resources.GetObject("cmdModellrechnung.LargeGlyph"), System.Drawing.Image)
        Me.cmdModellrechnung.Name = "cmdModellrechnung"
        Me.cmdModellrechnung.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'objBarStaticItem1
        '
        Me.objBarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.objBarStaticItem1.Id = 13
        Me.objBarStaticItem1.Name = "objBarStaticItem1"
        Me.objBarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.objBarStaticItem1.Width = 32
        '
        'statusBarItem2
        '
        Me.statusBarItem2.Id = 14
        Me.statusBarItem2.Name = "statusBarItem2"
        Me.statusBarItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'cmdAnlagen
        '
        Me.cmdAnlagen.Caption = "Anlagen"
        Me.cmdAnlagen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAnlagen.Id = 16
        Me.cmdAnlagen.LargeGlyph = CType(resources.GetObject("cmdAnlagen.LargeGlyph"), System.Drawing.Image)
        Me.cmdAnlagen.Name = "cmdAnlagen"
        Me.cmdAnlagen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'objBarItemTarif
        '
        Me.objBarItemTarif.Id = 17
        Me.objBarItemTarif.Name = "objBarItemTarif"
        Me.objBarItemTarif.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'cmdFragebögen
        '
        Me.cmdFragebögen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdFragebögen.Appearance.Options.UseForeColor = True
        Me.cmdFragebögen.Caption = "&Fragebogen"
        Me.cmdFragebögen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdFragebögen.Id = 19
        Me.cmdFragebögen.Name = "cmdFragebögen"
        Me.cmdFragebögen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuTarif
        '
        Me.mnuTarif.Caption = "&Tarif"
        Me.mnuTarif.Id = 20
        Me.mnuTarif.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mitemTarifHaupttarif), New DevExpress.XtraBars.LinkPersistInfo(Me.miteTarifRentadorGewerbe), New DevExpress.XtraBars.LinkPersistInfo(Me.mitemTarifSpezial)})
        Me.mnuTarif.Name = "mnuTarif"
        '
        'mitemTarifHaupttarif
        '
        Me.mitemTarifHaupttarif.Caption = "Haupttarif"
        Me.mitemTarifHaupttarif.Checked = True
        Me.mitemTarifHaupttarif.Id = 22
        Me.mitemTarifHaupttarif.Name = "mitemTarifHaupttarif"
        '
        'miteTarifRentadorGewerbe
        '
        Me.miteTarifRentadorGewerbe.Caption = "Dialog Gewerbe ®"
        Me.miteTarifRentadorGewerbe.Enabled = False
        Me.miteTarifRentadorGewerbe.Id = 23
        Me.miteTarifRentadorGewerbe.Name = "miteTarifRentadorGewerbe"
        '
        'mitemTarifSpezial
        '
        Me.mitemTarifSpezial.Caption = "Dialog Gewerbe Spezial ®"
        Me.mitemTarifSpezial.Id = 24
        Me.mitemTarifSpezial.Name = "mitemTarifSpezial"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 21
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'cmdRechenweg2
        '
        Me.cmdRechenweg2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRechenweg2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdRechenweg2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdRechenweg2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdRechenweg2.Appearance.Options.UseBackColor = True
        Me.cmdRechenweg2.Appearance.Options.UseBorderColor = True
        Me.cmdRechenweg2.Appearance.Options.UseFont = True
        Me.cmdRechenweg2.Appearance.Options.UseForeColor = True
        Me.cmdRechenweg2.Caption = "Rechenweg"
        Me.cmdRechenweg2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdRechenweg2.Id = 27
        Me.cmdRechenweg2.Name = "cmdRechenweg2"
        '
        'objTabControl
        '
        Me.objTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabControl.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabControl.AppearancePage.Header.Options.UseFont = True
        Me.objTabControl.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Transparent
        Me.objTabControl.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabControl.Location = New System.Drawing.Point(0, 46)
        Me.objTabControl.LookAndFeel.SkinName = "Rentador"
        Me.objTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 0)
        Me.objTabControl.Name = "objTabControl"
        Me.objTabControl.SelectedTabPage = Me.pgKalkulation
        Me.objTabControl.Size = New System.Drawing.Size(1000, 656)
        Me.objTabControl.TabIndex = 4
        Me.objTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgKalkulation, Me.pgAntragssteller, Me.pgBetrieb, Me.pgVorversicherung, Me.pgFrageboegen, Me.pgVertrieb})
        '
        'pgKalkulation
        '
        Me.pgKalkulation.Controls.Add(Me.tabKalkulation)
        Me.pgKalkulation.Controls.Add(Me.grpCalcJahresbeiträge)
        Me.pgKalkulation.Controls.Add(Me.grpTarifierungsmerkmale)
        Me.pgKalkulation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgKalkulation.Name = "pgKalkulation"
        Me.pgKalkulation.Size = New System.Drawing.Size(995, 621)
        Me.pgKalkulation.Text = "Kalkulation"
        '
        'tabKalkulation
        '
        Me.tabKalkulation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tabKalkulation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabKalkulation.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tabKalkulation.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.Appearance.Options.UseBackColor = True
        Me.tabKalkulation.Appearance.Options.UseBorderColor = True
        Me.tabKalkulation.Appearance.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabKalkulation.AppearancePage.Header.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.Header.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.tabKalkulation.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.tabKalkulation.Location = New System.Drawing.Point(5, 145)
        Me.tabKalkulation.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.tabKalkulation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabKalkulation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabKalkulation.Name = "tabKalkulation"
        Me.tabKalkulation.SelectedTabPage = Me.pgKalkGG
        Me.tabKalkulation.Size = New System.Drawing.Size(979, 483)
        Me.tabKalkulation.TabIndex = 2
        Me.tabKalkulation.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgKalkGG, Me.pgCalcEDLWST, Me.pgCalcEE, Me.pgCalcRechenweg, Me.pgCalcBeitragstableau})
        Me.tabKalkulation.TabStop = False
        '
        'pgKalkGG
        '
        Me.pgKalkGG.AutoScroll = True
        Me.pgKalkGG.Controls.Add(Me.panelSparteLandwirtschaftFE)
        Me.pgKalkGG.FireScrollEventOnMouseWheel = True
        Me.pgKalkGG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgKalkGG.Name = "pgKalkGG"
        Me.pgKalkGG.Size = New System.Drawing.Size(974, 448)
        Me.pgKalkGG.Text = "Feuer-Inhalt"
        '
        'panelSparteLandwirtschaftFE
        '
        Me.panelSparteLandwirtschaftFE.AutoSize = True
        Me.panelSparteLandwirtschaftFE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panelSparteLandwirtschaftFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panelSparteLandwirtschaftFE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.panelSparteLandwirtschaftFE.HatDauernachlass = False
        Me.panelSparteLandwirtschaftFE.HatRatenzuschlag = False
        Me.panelSparteLandwirtschaftFE.HatTierhaltung = False
        Me.panelSparteLandwirtschaftFE.IsLoading = True
        Me.panelSparteLandwirtschaftFE.Location = New System.Drawing.Point(5, 5)
        Me.panelSparteLandwirtschaftFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.panelSparteLandwirtschaftFE.Name = "panelSparteLandwirtschaftFE"
        Me.panelSparteLandwirtschaftFE.PanelEnabled = False
        Me.panelSparteLandwirtschaftFE.Size = New System.Drawing.Size(949, 1088)
        Me.panelSparteLandwirtschaftFE.SparteAusgewaehlt = False
        Me.panelSparteLandwirtschaftFE.TabIndex = 0
        Me.panelSparteLandwirtschaftFE.ZuschlagssatzFeuergefährlicherBetrieb = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pgCalcEDLWST
        '
        Me.pgCalcEDLWST.AutoScroll = True
        Me.pgCalcEDLWST.Controls.Add(Me.panelSparteLandwirtschaftEDLWST)
        Me.pgCalcEDLWST.Name = "pgCalcEDLWST"
        Me.pgCalcEDLWST.PageEnabled = False
        Me.pgCalcEDLWST.Size = New System.Drawing.Size(974, 448)
        Me.pgCalcEDLWST.Text = "ED, LW, ST-Inhalt"
        '
        'panelSparteLandwirtschaftEDLWST
        '
        Me.panelSparteLandwirtschaftEDLWST.AutoSize = True
        Me.panelSparteLandwirtschaftEDLWST.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panelSparteLandwirtschaftEDLWST.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panelSparteLandwirtschaftEDLWST.BANR = Nothing
        Me.panelSparteLandwirtschaftEDLWST.BS_ED = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.BS_ELEMI = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.BS_ELEMII = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.BS_LW = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.BS_ST = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.Dauernachlass = False
        Me.panelSparteLandwirtschaftEDLWST.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.panelSparteLandwirtschaftEDLWST.HatDauernachlass = False
        Me.panelSparteLandwirtschaftEDLWST.IsLoading = True
        Me.panelSparteLandwirtschaftEDLWST.Location = New System.Drawing.Point(5, 5)
        Me.panelSparteLandwirtschaftEDLWST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.panelSparteLandwirtschaftEDLWST.Name = "panelSparteLandwirtschaftEDLWST"
        Me.panelSparteLandwirtschaftEDLWST.PanelEnabled = False
        Me.panelSparteLandwirtschaftEDLWST.Ratenzuschlag = False
        Me.panelSparteLandwirtschaftEDLWST.Size = New System.Drawing.Size(949, 1267)
        Me.panelSparteLandwirtschaftEDLWST.SparteAusgewaehlt = False
        Me.panelSparteLandwirtschaftEDLWST.TabIndex = 0
        Me.panelSparteLandwirtschaftEDLWST.VST = New Decimal(New Integer() {19, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.VSU_ED = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.VSU_Elementar = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.VSU_LW = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.VSU_ST = New Decimal(New Integer() {0, 0, 0, 0})
        Me.panelSparteLandwirtschaftEDLWST.Zahlweise = Tarifrechner.clsPraemien.enumZahlweise.jährlich
        '
        'pgCalcEE
        '
        Me.pgCalcEE.Controls.Add(Me.objSplitContainerControlPD)
        Me.pgCalcEE.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgCalcEE.Name = "pgCalcEE"
        Me.pgCalcEE.PageVisible = False
        Me.pgCalcEE.Size = New System.Drawing.Size(974, 448)
        Me.pgCalcEE.Text = "Pauschaldeklaration"
        '
        'objSplitContainerControlPD
        '
        Me.objSplitContainerControlPD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objSplitContainerControlPD.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.objSplitContainerControlPD.Horizontal = False
        Me.objSplitContainerControlPD.Location = New System.Drawing.Point(0, 0)
        Me.objSplitContainerControlPD.Margin = New System.Windows.Forms.Padding(0)
        Me.objSplitContainerControlPD.Name = "objSplitContainerControlPD"
        '
        'objSplitContainerControlPD.Panel1
        '
        Me.objSplitContainerControlPD.Panel1.Controls.Add(Me.tabPD)
        Me.objSplitContainerControlPD.Panel1.Text = "Panel1"
        '
        'objSplitContainerControlPD.Panel2
        '
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDDel1)
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDAdd1)
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDReset1)
        Me.objSplitContainerControlPD.Panel2.Text = "Panel2"
        Me.objSplitContainerControlPD.Size = New System.Drawing.Size(974, 448)
        Me.objSplitContainerControlPD.SplitterPosition = 25
        Me.objSplitContainerControlPD.TabIndex = 2
        Me.objSplitContainerControlPD.Text = "SplitContainerControl1"
        '
        'tabPD
        '
        Me.tabPD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabPD.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tabPD.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.Appearance.Options.UseBackColor = True
        Me.tabPD.Appearance.Options.UseBorderColor = True
        Me.tabPD.Appearance.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tabPD.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.tabPD.AppearancePage.Header.Options.UseBackColor = True
        Me.tabPD.AppearancePage.Header.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabPD.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.tabPD.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabPD.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.tabPD.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabPD.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.tabPD.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.PageClient.Options.UseBackColor = True
        Me.tabPD.AppearancePage.PageClient.Options.UseFont = True
        Me.tabPD.Location = New System.Drawing.Point(0, 13)
        Me.tabPD.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.tabPD.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabPD.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPD.Name = "tabPD"
        Me.tabPD.SelectedTabPage = Me.objTabPD_F
        Me.tabPD.Size = New System.Drawing.Size(979, 409)
        Me.tabPD.TabIndex = 0
        Me.tabPD.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.objTabPD_F, Me.objTabPD_ED, Me.objTabPD_LW, Me.objTabPD_ST})
        '
        'objTabPD_F
        '
        Me.objTabPD_F.Controls.Add(Me.objSplitContainerPD_FE)
        Me.objTabPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_F.Name = "objTabPD_F"
        Me.objTabPD_F.PageVisible = False
        Me.objTabPD_F.Size = New System.Drawing.Size(974, 374)
        Me.objTabPD_F.Text = "Feuer/FE-BU"
        '
        'objSplitContainerPD_FE
        '
        Me.objSplitContainerPD_FE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objSplitContainerPD_FE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Horizontal = False
        Me.objSplitContainerPD_FE.Location = New System.Drawing.Point(0, 6)
        Me.objSplitContainerPD_FE.Margin = New System.Windows.Forms.Padding(0)
        Me.objSplitContainerPD_FE.Name = "objSplitContainerPD_FE"
        '
        'objSplitContainerPD_FE.Panel1
        '
        Me.objSplitContainerPD_FE.Panel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel1.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel1.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel1.Controls.Add(Me.objGridControlPD_F)
        Me.objSplitContainerPD_FE.Panel1.Text = "Panel1"
        '
        'objSplitContainerPD_FE.Panel2
        '
        Me.objSplitContainerPD_FE.Panel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel2.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel2.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel2.Controls.Add(Me.objGridControlPD_F_BU)
        Me.objSplitContainerPD_FE.Panel2.Text = "Panel2"
        Me.objSplitContainerPD_FE.Size = New System.Drawing.Size(974, 356)
        Me.objSplitContainerPD_FE.SplitterPosition = 210
        Me.objSplitContainerPD_FE.TabIndex = 2
        Me.objSplitContainerPD_FE.Text = "SplitContainerControl1"
        '
        'objGridControlPD_F
        '
        Me.objGridControlPD_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_F.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_F.MainView = Me.objGridViewPD_F
        Me.objGridControlPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objGridControlPD_F.Name = "objGridControlPD_F"
        Me.objGridControlPD_F.Size = New System.Drawing.Size(974, 210)
        Me.objGridControlPD_F.TabIndex = 1
    End Sub
#End Region

End Class
