Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragInhalt))
        '
        'cmdLoad
        '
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
        Me.cmdPrintAll.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.cmdEditAnschreiben.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.cmdResetInput.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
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
        Me.cmdTarif.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdTarif.Enabled = False
        Me.cmdTarif.Id = 26
        Me.cmdTarif.LargeGlyph = CType(resources.GetObject("cmdTarif.LargeGlyph"), System.Drawing.Image)
        Me.cmdTarif.Name = "cmdTarif"
        Me.cmdTarif.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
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
        Me.cmdAntrag.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdAntrag.Id = 4
        Me.cmdAntrag.Name = "cmdAntrag"
        '
        'cmdAngebot
        '
        Me.cmdAngebot.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAngebot.Appearance.Options.UseForeColor = True
        Me.cmdAngebot.Caption = "Vorschlag"
        Me.cmdAngebot.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdAngebot.Id = 6
        Me.cmdAngebot.Name = "cmdAngebot"
        '
        'cmdModellrechnung
        '
        Me.cmdModellrechnung.Caption = "&Modellrechnung"
        Me.cmdModellrechnung.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdModellrechnung.Id = 7
        Me.cmdModellrechnung.LargeGlyph = CType(resources.GetObject("cmdModellrechnung.LargeGlyph"), System.Drawing.Image)
        Me.cmdModellrechnung.Name = "cmdModellrechnung"
        Me.cmdModellrechnung.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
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
        Me.cmdAnlagen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdAnlagen.Id = 16
        Me.cmdAnlagen.LargeGlyph = CType(resources.GetObject("cmdAnlagen.LargeGlyph"), System.Drawing.Image)
        Me.cmdAnlagen.Name = "cmdAnlagen"
        Me.cmdAnlagen.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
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
        Me.cmdFragebögen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdFragebögen.Id = 19
        Me.cmdFragebögen.Name = "cmdFragebögen"
        Me.cmdFragebögen.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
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
        Me.cmdRechenweg2.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.cmdRechenweg2.Id = 27
        Me.cmdRechenweg2.Name = "cmdRechenweg2"
        '
        'chkCalc_GL
        '
        Me.chkCalc_GL.Fehlermeldung = Nothing
        Me.chkCalc_GL.IsError = False
        Me.chkCalc_GL.IsPflichtfeld = False
        Me.chkCalc_GL.KillCheckByDisabling = False
        Me.chkCalc_GL.Location = New System.Drawing.Point(241, 133)
        Me.chkCalc_GL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_GL.Name = "chkCalc_GL"
        Me.chkCalc_GL.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GL.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_GL.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_GL.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_GL.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_GL.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_GL.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_GL.Properties.Caption = "GL"
        Me.chkCalc_GL.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_GL.Size = New System.Drawing.Size(50, 19)
        Me.chkCalc_GL.TabIndex = 23
        Me.chkCalc_GL.Tag = "Save"
        Me.chkCalc_GL.ToolTip = "Glasversicherung"
        '
        'lblCalcRisikoPLZ
        '
        Me.lblCalcRisikoPLZ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcRisikoPLZ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcRisikoPLZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcRisikoPLZ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcRisikoPLZ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcRisikoPLZ.Location = New System.Drawing.Point(17, 101)
        Me.lblCalcRisikoPLZ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcRisikoPLZ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcRisikoPLZ.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblCalcRisikoPLZ.Name = "lblCalcRisikoPLZ"
        Me.lblCalcRisikoPLZ.Size = New System.Drawing.Size(92, 16)
        Me.lblCalcRisikoPLZ.TabIndex = 9
        Me.lblCalcRisikoPLZ.Text = "Risiko PLZ"
        '
        'cmbRKZ
        '
        Me.cmbRKZ.EditValue = ""
        Me.cmbRKZ.Fehlermeldung = Nothing
        Me.cmbRKZ.HideValueByDisabling = False
        Me.cmbRKZ.IsError = False
        Me.cmbRKZ.IsPflichtfeld = False
        Me.cmbRKZ.IsReadOnly = True
        Me.cmbRKZ.KillValueByDisabling = False
        Me.cmbRKZ.Location = New System.Drawing.Point(115, 63)
        Me.cmbRKZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbRKZ.MenuManager = Me.BarManager1
        Me.cmbRKZ.Name = "cmbRKZ"
        Me.cmbRKZ.Properties.AllowFocused = False
        Me.cmbRKZ.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbRKZ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.Appearance.Options.UseBackColor = True
        Me.cmbRKZ.Properties.Appearance.Options.UseFont = True
        Me.cmbRKZ.Properties.Appearance.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbRKZ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbRKZ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbRKZ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbRKZ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbRKZ.Properties.AutoHeight = False
        Me.cmbRKZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmbRKZ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbRKZ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbRKZ.Properties.ReadOnly = True
        Me.cmbRKZ.Size = New System.Drawing.Size(55, 25)
        Me.cmbRKZ.TabIndex = 3
        Me.cmbRKZ.TabStop = False
        Me.cmbRKZ.Tag = "Save"
        Me.cmbRKZ.ToolTip = "Risikokennziffer"
        '
        'txtRisikozone
        '
        Me.txtRisikozone.Fehlermeldung = Nothing
        Me.txtRisikozone.HideValueByDisabling = False
        Me.txtRisikozone.IsError = False
        Me.txtRisikozone.IsPflichtfeld = False
        Me.txtRisikozone.IsReadOnly = True
        Me.txtRisikozone.KillValueByDisabling = False
        Me.txtRisikozone.Location = New System.Drawing.Point(245, 96)
        Me.txtRisikozone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRisikozone.Name = "txtRisikozone"
        Me.txtRisikozone.Properties.AllowFocused = False
        Me.txtRisikozone.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisikozone.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.Appearance.Options.UseBackColor = True
        Me.txtRisikozone.Properties.Appearance.Options.UseFont = True
        Me.txtRisikozone.Properties.Appearance.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikozone.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRisikozone.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikozone.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikozone.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikozone.Properties.AutoHeight = False
        Me.txtRisikozone.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRisikozone.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtRisikozone.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRisikozone.Properties.ReadOnly = True
        Me.txtRisikozone.Size = New System.Drawing.Size(33, 25)
        Me.txtRisikozone.TabIndex = 12
        Me.txtRisikozone.TabStop = False
        '
        'lblRisikozone
        '
        Me.lblRisikozone.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozone.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozone.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRisikozone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikozone.Location = New System.Drawing.Point(178, 101)
        Me.lblRisikozone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozone.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozone.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRisikozone.Name = "lblRisikozone"
        Me.lblRisikozone.Size = New System.Drawing.Size(54, 14)
        Me.lblRisikozone.TabIndex = 11
        Me.lblRisikozone.Text = "ED-Zone"
        '
        'lblSicherheitsklasse
        '
        Me.lblSicherheitsklasse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSicherheitsklasse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSicherheitsklasse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSicherheitsklasse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSicherheitsklasse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSicherheitsklasse.Location = New System.Drawing.Point(316, 101)
        Me.lblSicherheitsklasse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSicherheitsklasse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSicherheitsklasse.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblSicherheitsklasse.Name = "lblSicherheitsklasse"
        Me.lblSicherheitsklasse.Size = New System.Drawing.Size(16, 14)
        Me.lblSicherheitsklasse.TabIndex = 13
        Me.lblSicherheitsklasse.Text = "SK"
        Me.lblSicherheitsklasse.ToolTip = "Sicherungsklasse"
        '
        'lblBetriebsart
        '
        Me.lblBetriebsart.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsart.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsart.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsart.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBetriebsart.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBetriebsart.Location = New System.Drawing.Point(17, 37)
        Me.lblBetriebsart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsart.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsart.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblBetriebsart.Name = "lblBetriebsart"
        Me.lblBetriebsart.Size = New System.Drawing.Size(92, 16)
        Me.lblBetriebsart.TabIndex = 0
        Me.lblBetriebsart.Text = "Betriebsart"
        '
        'lblNavigator
        '
        Me.lblNavigator.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNavigator.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNavigator.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNavigator.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblNavigator.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNavigator.Location = New System.Drawing.Point(178, 68)
        Me.lblNavigator.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNavigator.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNavigator.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblNavigator.Name = "lblNavigator"
        Me.lblNavigator.Size = New System.Drawing.Size(61, 14)
        Me.lblNavigator.TabIndex = 4
        Me.lblNavigator.Text = "Navigator"
        '
        'txtSicherheitsklasse
        '
        Me.txtSicherheitsklasse.Fehlermeldung = Nothing
        Me.txtSicherheitsklasse.HideValueByDisabling = False
        Me.txtSicherheitsklasse.IsError = False
        Me.txtSicherheitsklasse.IsPflichtfeld = False
        Me.txtSicherheitsklasse.IsReadOnly = True
        Me.txtSicherheitsklasse.KillValueByDisabling = False
        Me.txtSicherheitsklasse.Location = New System.Drawing.Point(355, 95)
        Me.txtSicherheitsklasse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSicherheitsklasse.Name = "txtSicherheitsklasse"
        Me.txtSicherheitsklasse.Properties.AllowFocused = False
        Me.txtSicherheitsklasse.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSicherheitsklasse.Properties.AutoHeight = False
        Me.txtSicherheitsklasse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSicherheitsklasse.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSicherheitsklasse.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSicherheitsklasse.Properties.MaxLength = 1
        Me.txtSicherheitsklasse.Properties.ReadOnly = True
        Me.txtSicherheitsklasse.Size = New System.Drawing.Size(33, 25)
        Me.txtSicherheitsklasse.TabIndex = 14
        Me.txtSicherheitsklasse.TabStop = False
        Me.txtSicherheitsklasse.ToolTip = "Sicherungsklasse"
        '
        'lblRKZ
        '
        Me.lblRKZ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRKZ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRKZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRKZ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRKZ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRKZ.Location = New System.Drawing.Point(17, 68)
        Me.lblRKZ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRKZ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRKZ.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRKZ.Name = "lblRKZ"
        Me.lblRKZ.Size = New System.Drawing.Size(92, 16)
        Me.lblRKZ.TabIndex = 2
        Me.lblRKZ.Text = "RKZ"
        Me.lblRKZ.ToolTip = "Risikokennziffer"
        '
        'lblRisikogruppe
        '
        Me.lblRisikogruppe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikogruppe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikogruppe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikogruppe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRisikogruppe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisikogruppe.Location = New System.Drawing.Point(436, 100)
        Me.lblRisikogruppe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikogruppe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikogruppe.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRisikogruppe.Name = "lblRisikogruppe"
        Me.lblRisikogruppe.Size = New System.Drawing.Size(81, 14)
        Me.lblRisikogruppe.TabIndex = 15
        Me.lblRisikogruppe.Text = "Risikogruppe"
        Me.lblRisikogruppe.ToolTip = "Risikogruppe Einbruchdiebstahl"
        '
        'txtCalcRisikoPLZ
        '
        Me.txtCalcRisikoPLZ.EditValue = ""
        Me.txtCalcRisikoPLZ.Fehlermeldung = Nothing
        Me.txtCalcRisikoPLZ.HideValueByDisabling = True
        Me.txtCalcRisikoPLZ.IsError = False
        Me.txtCalcRisikoPLZ.IsPflichtfeld = False
        Me.txtCalcRisikoPLZ.IsReadOnly = False
        Me.txtCalcRisikoPLZ.KillValueByDisabling = False
    End Sub

End Class
