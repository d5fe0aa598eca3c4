Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationBetrieb))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp01Daten = New Tarifrechner.genGroupBox()
        Me.txtGruppenBezeichnungAbweichend = New Tarifrechner.genTextEdit()
        Me.GenLabel2 = New Tarifrechner.genLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.optGUB01_01b = New Tarifrechner.genOptionBox()
        Me.GenLabel1 = New Tarifrechner.genLabel()
        Me.optGUB01_02 = New Tarifrechner.genOptionBox()
        Me.lblGUB01_02 = New Tarifrechner.genLabel()
        Me.optGUB01_01 = New Tarifrechner.genOptionBox()
        Me.lblGUB01_01 = New Tarifrechner.genLabel()
        Me.info01Daten = New System.Windows.Forms.PictureBox()
        Me.optGUB01_03 = New Tarifrechner.genOptionBox()
        Me.infoGUB01_02 = New System.Windows.Forms.PictureBox()
        Me.lblGUB01_03 = New Tarifrechner.genLabel()
        Me.grp05ErweiterterLeistungsumfang = New Tarifrechner.genGroupBox()
        Me.optGUB05_05a = New Tarifrechner.genOptionBox()
        Me.optGUB05_05 = New Tarifrechner.genOptionBox()
        Me.infoGUB05_05 = New System.Windows.Forms.PictureBox()
        Me.lblGUB05_05 = New Tarifrechner.genLabel()
        Me.infoGUB05_04 = New System.Windows.Forms.PictureBox()
        Me.sufGUB05_04 = New Tarifrechner.genLabelEUR()
        Me.lblGUB05_04 = New Tarifrechner.genLabel()
        Me.curGUB05_04 = New Tarifrechner.genNumericEdit()
        Me.optGUB05_02 = New Tarifrechner.genOptionBox()
        Me.lblGUB05_02 = New Tarifrechner.genLabel()
        Me.optGUB05_01 = New Tarifrechner.genOptionBox()
        Me.infoGUB05_02 = New System.Windows.Forms.PictureBox()
        Me.lblGUB05_01 = New Tarifrechner.genLabel()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.optGUB05_03 = New Tarifrechner.genOptionBox()
        Me.infoGUB05_03 = New System.Windows.Forms.PictureBox()
        Me.lblGUB05_03 = New Tarifrechner.genLabel()
        Me.lblGUB05_05a = New Tarifrechner.genLabel()
        Me.grp04Leistungsumfang = New Tarifrechner.genGroupBox()
        Me.cmbGUBTagegeldAb = New Tarifrechner.genComboBox()
        Me.infoGUBKosmOperationen = New System.Windows.Forms.PictureBox()
        Me.sufGUBKosmOperationen = New Tarifrechner.genLabelEUR()
        Me.curGUBKosmOperationen = New Tarifrechner.genNumericEdit()
        Me.lblGUBKosmOperationen = New Tarifrechner.genLabel()
        Me.optGUBPartnerrente = New Tarifrechner.genOptionBox()
        Me.infoGUBPartnerrente = New System.Windows.Forms.PictureBox()
        Me.lblGUBPartnerrente = New Tarifrechner.genLabel()
        Me.infoGUBTagegeld = New System.Windows.Forms.PictureBox()
        Me.sufGUBTagegeld = New Tarifrechner.genLabelEUR()
        Me.lblGUBTagegeldAb = New Tarifrechner.genLabel()
        Me.curGUBTagegeld = New Tarifrechner.genNumericEdit()
        Me.lblGUBTagegeld = New Tarifrechner.genLabel()
        Me.infoGUBUnfallrente = New System.Windows.Forms.PictureBox()
        Me.infoGUBUnfalltod = New System.Windows.Forms.PictureBox()
        Me.sufGUBUnfalltod = New Tarifrechner.genLabelEUR()
        Me.sufGUBUnfallrente = New Tarifrechner.genLabelEUR()
        Me.lblGUBUnfalltod = New Tarifrechner.genLabel()
        Me.curGUBUnfallrente = New Tarifrechner.genNumericEdit()
        Me.curGUBUnfalltod = New Tarifrechner.genNumericEdit()
        Me.lblGUBUnfallrente = New Tarifrechner.genLabel()
        Me.infoGUBKrankenhaustagegeld = New System.Windows.Forms.PictureBox()
        Me.infoGUBÜbergangsleistung = New System.Windows.Forms.PictureBox()
        Me.sufGUBÜbergangsleistung = New Tarifrechner.genLabelEUR()
        Me.sufGUBKrankenhaustagegeld = New Tarifrechner.genLabelEUR()
        Me.lblGUBÜbergangsleistung = New Tarifrechner.genLabel()
        Me.curGUBKrankenhaustagegeld = New Tarifrechner.genNumericEdit()
        Me.curGUBÜbergangsleistung = New Tarifrechner.genNumericEdit()
        Me.lblGUBKrankenhaustagegeld = New Tarifrechner.genLabel()
        Me.grp03Invalidität = New Tarifrechner.genGroupBox()
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        Me.GenLabel3 = New Tarifrechner.genLabel()
        Me.curGUBInvaliditätBei100Prozent = New Tarifrechner.genNumericEdit()
        Me.infoGUBProgressionsstaffel = New System.Windows.Forms.PictureBox()
        Me.cmbGUBProgressionsstaffel = New Tarifrechner.genComboBox()
        Me.lblGUBProgression = New Tarifrechner.genLabel()
        Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox()
        Me.sufCalc_GG_VSU1 = New Tarifrechner.genLabelEUR()
        Me.lblGUBInvaliditätGrundsumme = New Tarifrechner.genLabel()
        Me.curGUBInvaliditätGrundsumme = New Tarifrechner.genNumericEdit()
        Me.info03Invalidität = New System.Windows.Forms.PictureBox()
        Me.optGUBGliedertaxe = New Tarifrechner.genOptionBox()
        Me.infoGUBGliedertaxe = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblGUBGliedertaxe = New Tarifrechner.genLabel()
        Me.optGUBProgression = New Tarifrechner.genOptionBox()
        Me.grp02Deckungsumfang = New Tarifrechner.genGroupBox()
        Me.optGUBDeckungsumfang = New Tarifrechner.genOptionBox()
        Me.lblGUBDeckungsumfang = New Tarifrechner.genLabel()
        Me.info02Deckungsumfang = New System.Windows.Forms.PictureBox()
        CType(Me.grp01Daten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Daten.SuspendLayout()
        CType(Me.txtGruppenBezeichnungAbweichend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_01b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Daten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05ErweiterterLeistungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05ErweiterterLeistungsumfang.SuspendLayout()
        CType(Me.optGUB05_05a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB05_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUB05_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB05_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB05_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB05_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Leistungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Leistungsumfang.SuspendLayout()
        CType(Me.cmbGUBTagegeldAb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBKosmOperationen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBKosmOperationen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUBPartnerrente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBPartnerrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBTagegeld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBTagegeld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBUnfallrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBUnfalltod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBUnfallrente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBUnfalltod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBKrankenhaustagegeld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBÜbergangsleistung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBKrankenhaustagegeld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBÜbergangsleistung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Invalidität, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Invalidität.SuspendLayout()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBProgressionsstaffel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGUBProgressionsstaffel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBInvaliditätGrundsumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUBGliedertaxe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBGliedertaxe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUBProgression.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Deckungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Deckungsumfang.SuspendLayout()
        CType(Me.optGUBDeckungsumfang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info02Deckungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objToolTipController
        '
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'grp01Daten
        '
        Me.grp01Daten.AktivesPanel = False
        Me.grp01Daten.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp01Daten.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp01Daten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Daten.Appearance.Options.UseBackColor = True
        Me.grp01Daten.Appearance.Options.UseBorderColor = True
        Me.grp01Daten.Appearance.Options.UseFont = True
        Me.grp01Daten.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Daten.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp01Daten.AppearanceCaption.Options.UseFont = True
        Me.grp01Daten.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Daten.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Daten.Controls.Add(Me.txtGruppenBezeichnungAbweichend)
        Me.grp01Daten.Controls.Add(Me.GenLabel2)
        Me.grp01Daten.Controls.Add(Me.PictureBox1)
        Me.grp01Daten.Controls.Add(Me.optGUB01_01b)
        Me.grp01Daten.Controls.Add(Me.GenLabel1)
        Me.grp01Daten.Controls.Add(Me.optGUB01_02)
        Me.grp01Daten.Controls.Add(Me.lblGUB01_02)
        Me.grp01Daten.Controls.Add(Me.optGUB01_01)
        Me.grp01Daten.Controls.Add(Me.lblGUB01_01)
        Me.grp01Daten.Controls.Add(Me.info01Daten)
        Me.grp01Daten.Controls.Add(Me.optGUB01_03)
        Me.grp01Daten.Controls.Add(Me.infoGUB01_02)
        Me.grp01Daten.Controls.Add(Me.lblGUB01_03)
        Me.grp01Daten.FireScrollEventOnMouseWheel = True
        Me.grp01Daten.Label = "Daten der zu versichernden Person oder Gruppe"
        Me.grp01Daten.Location = New System.Drawing.Point(0, 0)
        Me.grp01Daten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Daten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Daten.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Daten.Name = "grp01Daten"
        Me.grp01Daten.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Daten.Size = New System.Drawing.Size(910, 344)
        Me.grp01Daten.TabIndex = 0
        Me.grp01Daten.UseDisabledStatePainter = False
        '
        'txtGruppenBezeichnungAbweichend
        '
        Me.txtGruppenBezeichnungAbweichend.EditValue = ""
        Me.txtGruppenBezeichnungAbweichend.Fehlermeldung = Nothing
        Me.txtGruppenBezeichnungAbweichend.HideValueByDisabling = True
        Me.txtGruppenBezeichnungAbweichend.IsError = False
        Me.txtGruppenBezeichnungAbweichend.IsPflichtfeld = False
        Me.txtGruppenBezeichnungAbweichend.IsReadOnly = False
        Me.txtGruppenBezeichnungAbweichend.KillValueByDisabling = False
        Me.txtGruppenBezeichnungAbweichend.Location = New System.Drawing.Point(340, 309)
        Me.txtGruppenBezeichnungAbweichend.Margin = New System.Windows.Forms.Padding(4, 4, 4, 3)
        Me.txtGruppenBezeichnungAbweichend.Name = "txtGruppenBezeichnungAbweichend"
        Me.txtGruppenBezeichnungAbweichend.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGruppenBezeichnungAbweichend.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGruppenBezeichnungAbweichend.Properties.Appearance.Options.UseFont = True
        Me.txtGruppenBezeichnungAbweichend.Properties.Appearance.Options.UseForeColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGruppenBezeichnungAbweichend.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGruppenBezeichnungAbweichend.Properties.AutoHeight = False
        Me.txtGruppenBezeichnungAbweichend.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtGruppenBezeichnungAbweichend.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtGruppenBezeichnungAbweichend.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGruppenBezeichnungAbweichend.Properties.MaxLength = 80
        Me.txtGruppenBezeichnungAbweichend.Size = New System.Drawing.Size(559, 25)
        Me.txtGruppenBezeichnungAbweichend.TabIndex = 9
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel2.Location = New System.Drawing.Point(12, 314)
        Me.GenLabel2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(243, 14)
        Me.GenLabel2.TabIndex = 8
        Me.GenLabel2.Text = "Abweichende Bezeichnung der Gruppe"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(323, 38)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 467
        Me.PictureBox1.TabStop = False
        '
        'optGUB01_01b
        '
        Me.optGUB01_01b.Enabled = False
        Me.optGUB01_01b.Location = New System.Drawing.Point(340, 73)
        Me.optGUB01_01b.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB01_01b.Name = "optGUB01_01b"
        Me.optGUB01_01b.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB01_01b.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01b.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01b.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB01_01b.Properties.Appearance.Options.UseFont = True
        Me.optGUB01_01b.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB01_01b.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB01_01b.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01b.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01b.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01b.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB01_01b.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB01_01b.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB01_01b.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01b.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01b.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01b.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB01_01b.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB01_01b.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB01_01b.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01b.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01b.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01b.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB01_01b.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB01_01b.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB01_01b.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01b.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB01_01b.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja, die Erfassung erfolgt auf der Registerkarte ""Antragsfragen""."), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein, eine separate Aufstellung folgt.")})
        Me.optGUB01_01b.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_01b.Size = New System.Drawing.Size(438, 62)
        Me.optGUB01_01b.TabIndex = 3
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel1.Location = New System.Drawing.Point(12, 81)
        Me.GenLabel1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(320, 33)
        Me.GenLabel1.TabIndex = 2
        Me.GenLabel1.Text = "Möchten Sie die Namensliste elektronisch mit diesem Vorgang erfassen?"
        '
        'optGUB01_02
        '
        Me.optGUB01_02.Enabled = False
        Me.optGUB01_02.Location = New System.Drawing.Point(340, 147)
        Me.optGUB01_02.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB01_02.Name = "optGUB01_02"
        Me.optGUB01_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB01_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_02.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB01_02.Properties.Appearance.Options.UseFont = True
        Me.optGUB01_02.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB01_02.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB01_02.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB01_02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB01_02.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB01_02.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_02.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB01_02.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB01_02.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB01_02.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_02.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB01_02.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB01_02.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB01_02.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB01_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB01_02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_02.Size = New System.Drawing.Size(120, 25)
        Me.optGUB01_02.TabIndex = 5
        '
        'lblGUB01_02
        '
        Me.lblGUB01_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB01_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB01_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB01_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB01_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB01_02.Location = New System.Drawing.Point(12, 151)
        Me.lblGUB01_02.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB01_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB01_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB01_02.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB01_02.Name = "lblGUB01_02"
        Me.lblGUB01_02.Size = New System.Drawing.Size(306, 65)
        Me.lblGUB01_02.TabIndex = 4
        Me.lblGUB01_02.Text = "Sind Ihnen erhebliche Krankheiten oder Gebrechen der zu versichernden Person beka" & _
            "nnt?"
        '
        'optGUB01_01
        '
        Me.optGUB01_01.Location = New System.Drawing.Point(340, 33)
        Me.optGUB01_01.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB01_01.Name = "optGUB01_01"
        Me.optGUB01_01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB01_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB01_01.Properties.Appearance.Options.UseFont = True
        Me.optGUB01_01.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB01_01.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB01_01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB01_01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB01_01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB01_01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB01_01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB01_01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB01_01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB01_01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB01_01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB01_01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB01_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB01_01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_01.Size = New System.Drawing.Size(120, 25)
        Me.optGUB01_01.TabIndex = 1
        '
        'lblGUB01_01
        '
        Me.lblGUB01_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB01_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB01_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB01_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB01_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB01_01.Location = New System.Drawing.Point(12, 37)
        Me.lblGUB01_01.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB01_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB01_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB01_01.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB01_01.Name = "lblGUB01_01"
        Me.lblGUB01_01.Size = New System.Drawing.Size(320, 33)
        Me.lblGUB01_01.TabIndex = 0
        Me.lblGUB01_01.Text = "Möchten Sie die Gruppenmitglieder namentlich " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erfassen?"
        '
        'info01Daten
        '
        Me.info01Daten.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info01Daten.Image = CType(resources.GetObject("info01Daten.Image"), System.Drawing.Image)
        Me.info01Daten.Location = New System.Drawing.Point(885, 25)
        Me.info01Daten.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Daten.Name = "info01Daten"
        Me.info01Daten.Size = New System.Drawing.Size(14, 14)
        Me.info01Daten.TabIndex = 466
        Me.info01Daten.TabStop = False
        '
        'optGUB01_03
        '
        Me.optGUB01_03.Location = New System.Drawing.Point(340, 223)
        Me.optGUB01_03.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUB01_03.Name = "optGUB01_03"
        Me.optGUB01_03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUB01_03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_03.Properties.Appearance.Options.UseBackColor = True
        Me.optGUB01_03.Properties.Appearance.Options.UseFont = True
        Me.optGUB01_03.Properties.Appearance.Options.UseForeColor = True
        Me.optGUB01_03.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUB01_03.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUB01_03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUB01_03.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUB01_03.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_03.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_03.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUB01_03.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUB01_03.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUB01_03.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUB01_03.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUB01_03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUB01_03.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUB01_03.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUB01_03.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUB01_03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUB01_03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optGUB01_03.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_03.Size = New System.Drawing.Size(120, 25)
        Me.optGUB01_03.TabIndex = 7
        '
        'infoGUB01_02
        '
        Me.infoGUB01_02.Image = CType(resources.GetObject("infoGUB01_02.Image"), System.Drawing.Image)
        Me.infoGUB01_02.Location = New System.Drawing.Point(323, 152)
        Me.infoGUB01_02.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUB01_02.Name = "infoGUB01_02"
        Me.infoGUB01_02.Size = New System.Drawing.Size(14, 14)
        Me.infoGUB01_02.TabIndex = 456
        Me.infoGUB01_02.TabStop = False
        '
        'lblGUB01_03
        '
        Me.lblGUB01_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUB01_03.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUB01_03.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUB01_03.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUB01_03.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUB01_03.Location = New System.Drawing.Point(12, 227)
        Me.lblGUB01_03.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUB01_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUB01_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUB01_03.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUB01_03.Name = "lblGUB01_03"
        Me.lblGUB01_03.Size = New System.Drawing.Size(306, 76)
        Me.lblGUB01_03.TabIndex = 6
        Me.lblGUB01_03.Text = "Haben die zu versichernden Personen, auch minderjährige, ihren ständigen Wohnsitz" & _
            " in der Bundesrepublik Deutschland und sind Angestellte (Arbeitnehmer oder Arbei" & _
            "ter) des Betriebes?"
        '
        'grp05ErweiterterLeistungsumfang
        '
        Me.grp05ErweiterterLeistungsumfang.AktivesPanel = False
        Me.grp05ErweiterterLeistungsumfang.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp05ErweiterterLeistungsumfang.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp05ErweiterterLeistungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05ErweiterterLeistungsumfang.Appearance.Options.UseBackColor = True
        Me.grp05ErweiterterLeistungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp05ErweiterterLeistungsumfang.Appearance.Options.UseFont = True
        Me.grp05ErweiterterLeistungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05ErweiterterLeistungsumfang.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp05ErweiterterLeistungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp05ErweiterterLeistungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp05ErweiterterLeistungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.optGUB05_05a)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.optGUB05_05)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.infoGUB05_05)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_05)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.infoGUB05_04)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.sufGUB05_04)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_04)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.curGUB05_04)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.optGUB05_02)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_02)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.optGUB05_01)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.infoGUB05_02)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_01)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.PictureBox17)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.optGUB05_03)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.infoGUB05_03)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_03)
        Me.grp05ErweiterterLeistungsumfang.Controls.Add(Me.lblGUB05_05a)
        Me.grp05ErweiterterLeistungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp05ErweiterterLeistungsumfang.Label = "Erweiterter Leistungsumfang" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp05ErweiterterLeistungsumfang.Location = New System.Drawing.Point(0, 997)
        Me.grp05ErweiterterLeistungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05ErweiterterLeistungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

End Class
