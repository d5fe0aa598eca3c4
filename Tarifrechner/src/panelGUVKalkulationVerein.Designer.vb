Partial Class panelGUVKalkulationVerein
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGUVKalkulationVerein))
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
        Me.infoGUB01_02 = New System.Windows.Forms.PictureBox()
        Me.grp04Leistungsumfang = New Tarifrechner.genGroupBox()
        Me.infoGUBUnfalltod = New System.Windows.Forms.PictureBox()
        Me.sufGUBUnfalltod = New Tarifrechner.genLabelEUR()
        Me.lblGUBUnfalltod = New Tarifrechner.genLabel()
        Me.curGUBUnfalltod = New Tarifrechner.genNumericEdit()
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
        Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox()
        Me.infoGUBProgressionsstaffel = New System.Windows.Forms.PictureBox()
        Me.cmbGUBProgressionsstaffel = New Tarifrechner.genComboBox()
        Me.optGUBProgression = New Tarifrechner.genOptionBox()
        Me.lblGUBProgression = New Tarifrechner.genLabel()
        Me.sufCalc_GG_VSU1 = New Tarifrechner.genLabelEUR()
        Me.lblGUBInvaliditätGrundsumme = New Tarifrechner.genLabel()
        Me.curGUBInvaliditätGrundsumme = New Tarifrechner.genNumericEdit()
        Me.info03Invalidität = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        CType(Me.grp01Daten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Daten.SuspendLayout()
        CType(Me.txtGruppenBezeichnungAbweichend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_01b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUB01_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Daten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUB01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Leistungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Leistungsumfang.SuspendLayout()
        CType(Me.infoGUBUnfalltod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBUnfalltod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBKrankenhaustagegeld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBÜbergangsleistung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBKrankenhaustagegeld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBÜbergangsleistung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Invalidität, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Invalidität.SuspendLayout()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoGUBProgressionsstaffel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGUBProgressionsstaffel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGUBProgression.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBInvaliditätGrundsumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.objToolTipController.AppearanceTitle.ForeColor = globalLayout.SELECTED_COLOR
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
        Me.grp01Daten.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01Daten.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01Daten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Daten.Appearance.Options.UseBackColor = True
        Me.grp01Daten.Appearance.Options.UseBorderColor = True
        Me.grp01Daten.Appearance.Options.UseFont = True
        Me.grp01Daten.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Daten.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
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
        Me.grp01Daten.Controls.Add(Me.infoGUB01_02)
        Me.grp01Daten.FireScrollEventOnMouseWheel = True
        Me.grp01Daten.Label = "Daten der zu versichernden Person oder Gruppe"
        Me.grp01Daten.Location = New System.Drawing.Point(0, 0)
        Me.grp01Daten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Daten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Daten.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Daten.Name = "grp01Daten"
        Me.grp01Daten.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Daten.Size = New System.Drawing.Size(910, 256)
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
        Me.txtGruppenBezeichnungAbweichend.Location = New System.Drawing.Point(340, 222)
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
        Me.txtGruppenBezeichnungAbweichend.TabIndex = 7
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel2.Location = New System.Drawing.Point(12, 227)
        Me.GenLabel2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(243, 14)
        Me.GenLabel2.TabIndex = 6
        Me.GenLabel2.Text = "Abweichende Bezeichnung der Gruppe"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(323, 38)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 468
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
        Me.optGUB01_01b.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(True, Object), "Ja, die Erfassung erfolgt auf der Registerkarte ""Antragsfragen""."), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(False, Object), "Nein, eine separate Aufstellung folgt.")})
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
        Me.optGUB01_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(True, Object), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(False, Object), "Nein")})
        Me.optGUB01_02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_02.Size = New System.Drawing.Size(100, 25)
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
        Me.lblGUB01_02.Text = "Sind Ihnen erhebliche Krankheiten oder Gebrechen der zu versichernden Person bekan" & _
            "nt?"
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
        Me.optGUB01_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(True, Object), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(False, Object), "Nein")})
        Me.optGUB01_01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUB01_01.Size = New System.Drawing.Size(100, 25)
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
        'grp04Leistungsumfang
        '
        Me.grp04Leistungsumfang.AktivesPanel = False
        Me.grp04Leistungsumfang.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Leistungsumfang.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Leistungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Leistungsumfang.Appearance.Options.UseBackColor = True
        Me.grp04Leistungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp04Leistungsumfang.Appearance.Options.UseFont = True
        Me.grp04Leistungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Leistungsumfang.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Leistungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp04Leistungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Leistungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBUnfalltod)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.infoGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.sufGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.Controls.Add(Me.curGUBÜbergangsleistung)
        Me.grp04Leistungsumfang.Controls.Add(Me.lblGUBKrankenhaustagegeld)
        Me.grp04Leistungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp04Leistungsumfang.Label = "Leistungsumfang"
        Me.grp04Leistungsumfang.Location = New System.Drawing.Point(0, 460)
        Me.grp04Leistungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Leistungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Leistungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Leistungsumfang.Name = "grp04Leistungsumfang"
        Me.grp04Leistungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Leistungsumfang.Size = New System.Drawing.Size(910, 136)
        Me.grp04Leistungsumfang.TabIndex = 2
        Me.grp04Leistungsumfang.UseDisabledStatePainter = False
        '
        'infoGUBUnfalltod
        '
        Me.infoGUBUnfalltod.Image = CType(resources.GetObject("infoGUBUnfalltod.Image"), System.Drawing.Image)
        Me.infoGUBUnfalltod.Location = New System.Drawing.Point(80, 37)
        Me.infoGUBUnfalltod.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBUnfalltod.Name = "infoGUBUnfalltod"
        Me.infoGUBUnfalltod.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBUnfalltod.TabIndex = 473
        Me.infoGUBUnfalltod.TabStop = False
        Me.infoGUBUnfalltod.Visible = False
        '
        'sufGUBUnfalltod
        '
        Me.sufGUBUnfalltod.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBUnfalltod.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBUnfalltod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBUnfalltod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufGUBUnfalltod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUBUnfalltod.Location = New System.Drawing.Point(435, 37)
        Me.sufGUBUnfalltod.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBUnfalltod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBUnfalltod.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBUnfalltod.Name = "sufGUBUnfalltod"
        Me.sufGUBUnfalltod.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBUnfalltod.TabIndex = 2
        Me.sufGUBUnfalltod.Text = "€"
        '
        'lblGUBUnfalltod
        '
        Me.lblGUBUnfalltod.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBUnfalltod.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBUnfalltod.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBUnfalltod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBUnfalltod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBUnfalltod.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBUnfalltod.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBUnfalltod.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBUnfalltod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBUnfalltod.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBUnfalltod.Name = "lblGUBUnfalltod"
        Me.lblGUBUnfalltod.Size = New System.Drawing.Size(63, 14)
        Me.lblGUBUnfalltod.TabIndex = 0
        Me.lblGUBUnfalltod.Text = "Unfall-Tod"
        '
        'curGUBUnfalltod
        '
        Me.curGUBUnfalltod.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfalltod.EditValue = ""
        Me.curGUBUnfalltod.Fehlermeldung = Nothing
        Me.curGUBUnfalltod.HideValueByDisabling = True
        Me.curGUBUnfalltod.IsError = False
        Me.curGUBUnfalltod.IsPflichtfeld = False
        Me.curGUBUnfalltod.IsReadOnly = False
        Me.curGUBUnfalltod.KillValueByDisabling = False
        Me.curGUBUnfalltod.Location = New System.Drawing.Point(340, 32)
        Me.curGUBUnfalltod.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBUnfalltod.MaxValue = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.curGUBUnfalltod.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBUnfalltod.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBUnfalltod.MsgOutOfRange = "Die Höchstversicherungssumme 'Unfall-Tod' beträgt {1:n0} EUR. Bitte ändern Sie" & _
            " den Eintrag entsprechend."
        Me.curGUBUnfalltod.Name = "curGUBUnfalltod"
        Me.curGUBUnfalltod.NullByDisabled = True
        Me.curGUBUnfalltod.NumericFormat = "n0"
        Me.curGUBUnfalltod.Precision = 0
        Me.curGUBUnfalltod.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBUnfalltod.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBUnfalltod.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBUnfalltod.Properties.AutoHeight = False
        Me.curGUBUnfalltod.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBUnfalltod.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBUnfalltod.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBUnfalltod.Properties.EditFormat.FormatString = "c2"
        Me.curGUBUnfalltod.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBUnfalltod.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBUnfalltod.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBUnfalltod.Properties.ValidateOnEnterKey = True
        Me.curGUBUnfalltod.Round1000 = False
        Me.curGUBUnfalltod.ShowErrorMsg = True
        Me.curGUBUnfalltod.ShowZeroValue = False
        Me.curGUBUnfalltod.Size = New System.Drawing.Size(90, 25)
        Me.curGUBUnfalltod.TabIndex = 1
        Me.curGUBUnfalltod.Tag = "Save"
        '
        'infoGUBKrankenhaustagegeld
        '
        Me.infoGUBKrankenhaustagegeld.Image = CType(resources.GetObject("infoGUBKrankenhaustagegeld.Image"), System.Drawing.Image)
        Me.infoGUBKrankenhaustagegeld.Location = New System.Drawing.Point(259, 101)
        Me.infoGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBKrankenhaustagegeld.Name = "infoGUBKrankenhaustagegeld"
        Me.infoGUBKrankenhaustagegeld.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBKrankenhaustagegeld.TabIndex = 456
        Me.infoGUBKrankenhaustagegeld.TabStop = False
        '
        'infoGUBÜbergangsleistung
        '
        Me.infoGUBÜbergangsleistung.Image = CType(resources.GetObject("infoGUBÜbergangsleistung.Image"), System.Drawing.Image)
        Me.infoGUBÜbergangsleistung.Location = New System.Drawing.Point(136, 69)
        Me.infoGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBÜbergangsleistung.Name = "infoGUBÜbergangsleistung"
        Me.infoGUBÜbergangsleistung.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBÜbergangsleistung.TabIndex = 455
        Me.infoGUBÜbergangsleistung.TabStop = False
        Me.infoGUBÜbergangsleistung.Visible = False
        '
        'sufGUBÜbergangsleistung
        '
        Me.sufGUBÜbergangsleistung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBÜbergangsleistung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBÜbergangsleistung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBÜbergangsleistung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufGUBÜbergangsleistung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUBÜbergangsleistung.Location = New System.Drawing.Point(435, 69)
        Me.sufGUBÜbergangsleistung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBÜbergangsleistung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBÜbergangsleistung.Name = "sufGUBÜbergangsleistung"
        Me.sufGUBÜbergangsleistung.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBÜbergangsleistung.TabIndex = 10
        Me.sufGUBÜbergangsleistung.Text = "€"
        '
        'sufGUBKrankenhaustagegeld
        '
        Me.sufGUBKrankenhaustagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufGUBKrankenhaustagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufGUBKrankenhaustagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufGUBKrankenhaustagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufGUBKrankenhaustagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufGUBKrankenhaustagegeld.Location = New System.Drawing.Point(435, 101)
        Me.sufGUBKrankenhaustagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufGUBKrankenhaustagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufGUBKrankenhaustagegeld.Name = "sufGUBKrankenhaustagegeld"
        Me.sufGUBKrankenhaustagegeld.Size = New System.Drawing.Size(8, 14)
        Me.sufGUBKrankenhaustagegeld.TabIndex = 13
        Me.sufGUBKrankenhaustagegeld.Text = "€"
        '
        'lblGUBÜbergangsleistung
        '
        Me.lblGUBÜbergangsleistung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBÜbergangsleistung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBÜbergangsleistung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBÜbergangsleistung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBÜbergangsleistung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBÜbergangsleistung.Location = New System.Drawing.Point(12, 69)
        Me.lblGUBÜbergangsleistung.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBÜbergangsleistung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBÜbergangsleistung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBÜbergangsleistung.Name = "lblGUBÜbergangsleistung"
        Me.lblGUBÜbergangsleistung.Size = New System.Drawing.Size(119, 14)
        Me.lblGUBÜbergangsleistung.TabIndex = 8
        Me.lblGUBÜbergangsleistung.Text = "Übergangsleistung"
        '
        'curGUBKrankenhaustagegeld
        '
        Me.curGUBKrankenhaustagegeld.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.EditValue = ""
        Me.curGUBKrankenhaustagegeld.Fehlermeldung = Nothing
        Me.curGUBKrankenhaustagegeld.HideValueByDisabling = True
        Me.curGUBKrankenhaustagegeld.IsError = False
        Me.curGUBKrankenhaustagegeld.IsPflichtfeld = False
        Me.curGUBKrankenhaustagegeld.IsReadOnly = False
        Me.curGUBKrankenhaustagegeld.KillValueByDisabling = False
        Me.curGUBKrankenhaustagegeld.Location = New System.Drawing.Point(340, 96)
        Me.curGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBKrankenhaustagegeld.MaxValue = New Decimal(New Integer() {250, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBKrankenhaustagegeld.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBKrankenhaustagegeld.MsgOutOfRange = "Die Höchstversicherungssumme 'Krankenhaustagegeld' beträgt {1:n0} EUR. Bitte ändern" & _
            " Sie den Eintrag entsprechend."
        Me.curGUBKrankenhaustagegeld.Name = "curGUBKrankenhaustagegeld"
        Me.curGUBKrankenhaustagegeld.NullByDisabled = True
        Me.curGUBKrankenhaustagegeld.NumericFormat = "n0"
        Me.curGUBKrankenhaustagegeld.Precision = 0
        Me.curGUBKrankenhaustagegeld.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBKrankenhaustagegeld.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBKrankenhaustagegeld.Properties.AutoHeight = False
        Me.curGUBKrankenhaustagegeld.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBKrankenhaustagegeld.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBKrankenhaustagegeld.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBKrankenhaustagegeld.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBKrankenhaustagegeld.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBKrankenhaustagegeld.Round1000 = False
        Me.curGUBKrankenhaustagegeld.ShowErrorMsg = True
        Me.curGUBKrankenhaustagegeld.ShowZeroValue = False
        Me.curGUBKrankenhaustagegeld.Size = New System.Drawing.Size(90, 25)
        Me.curGUBKrankenhaustagegeld.TabIndex = 12
        Me.curGUBKrankenhaustagegeld.Tag = "Save"
        '
        'curGUBÜbergangsleistung
        '
        Me.curGUBÜbergangsleistung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBÜbergangsleistung.EditValue = ""
        Me.curGUBÜbergangsleistung.Fehlermeldung = Nothing
        Me.curGUBÜbergangsleistung.HideValueByDisabling = True
        Me.curGUBÜbergangsleistung.IsError = False
        Me.curGUBÜbergangsleistung.IsPflichtfeld = False
        Me.curGUBÜbergangsleistung.IsReadOnly = False
        Me.curGUBÜbergangsleistung.KillValueByDisabling = False
        Me.curGUBÜbergangsleistung.Location = New System.Drawing.Point(340, 64)
        Me.curGUBÜbergangsleistung.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBÜbergangsleistung.MaxValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.curGUBÜbergangsleistung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBÜbergangsleistung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBÜbergangsleistung.MsgOutOfRange = "Die Höchstversicherungssumme 'Übergangsleistung' beträgt {1:n0} EUR. Bitte ändern " & _
            "Sie den Eintrag entsprechend."
        Me.curGUBÜbergangsleistung.Name = "curGUBÜbergangsleistung"
        Me.curGUBÜbergangsleistung.NullByDisabled = True
        Me.curGUBÜbergangsleistung.NumericFormat = "n0"
        Me.curGUBÜbergangsleistung.Precision = 0
        Me.curGUBÜbergangsleistung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBÜbergangsleistung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBÜbergangsleistung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBÜbergangsleistung.Properties.AutoHeight = False
        Me.curGUBÜbergangsleistung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBÜbergangsleistung.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBÜbergangsleistung.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBÜbergangsleistung.Properties.EditFormat.FormatString = "c2"
        Me.curGUBÜbergangsleistung.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBÜbergangsleistung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBÜbergangsleistung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBÜbergangsleistung.Properties.ValidateOnEnterKey = True
        Me.curGUBÜbergangsleistung.Round1000 = False
        Me.curGUBÜbergangsleistung.ShowErrorMsg = True
        Me.curGUBÜbergangsleistung.ShowZeroValue = False
        Me.curGUBÜbergangsleistung.Size = New System.Drawing.Size(90, 25)
        Me.curGUBÜbergangsleistung.TabIndex = 9
        Me.curGUBÜbergangsleistung.Tag = "Save"
        '
        'lblGUBKrankenhaustagegeld
        '
        Me.lblGUBKrankenhaustagegeld.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBKrankenhaustagegeld.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBKrankenhaustagegeld.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBKrankenhaustagegeld.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBKrankenhaustagegeld.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBKrankenhaustagegeld.Location = New System.Drawing.Point(12, 101)
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBKrankenhaustagegeld.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBKrankenhaustagegeld.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBKrankenhaustagegeld.Name = "lblGUBKrankenhaustagegeld"
        Me.lblGUBKrankenhaustagegeld.Size = New System.Drawing.Size(242, 14)
        Me.lblGUBKrankenhaustagegeld.TabIndex = 11
        Me.lblGUBKrankenhaustagegeld.Text = "Krankenhaustage- mit Genesungsgeld"
        '
        'grp03Invalidität
        '
        Me.grp03Invalidität.AktivesPanel = False
        Me.grp03Invalidität.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Invalidität.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03Invalidität.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Invalidität.Appearance.Options.UseBackColor = True
        Me.grp03Invalidität.Appearance.Options.UseBorderColor = True
        Me.grp03Invalidität.Appearance.Options.UseFont = True
        Me.grp03Invalidität.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03Invalidität.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Invalidität.AppearanceCaption.Options.UseFont = True
        Me.grp03Invalidität.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Invalidität.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Invalidität.Controls.Add(Me.GenLabelEUR1)
        Me.grp03Invalidität.Controls.Add(Me.GenLabel3)
        Me.grp03Invalidität.Controls.Add(Me.curGUBInvaliditätBei100Prozent)
        Me.grp03Invalidität.Controls.Add(Me.infoCalc_GG_VSU1)
        Me.grp03Invalidität.Controls.Add(Me.infoGUBProgressionsstaffel)
        Me.grp03Invalidität.Controls.Add(Me.cmbGUBProgressionsstaffel)
        Me.grp03Invalidität.Controls.Add(Me.optGUBProgression)
        Me.grp03Invalidität.Controls.Add(Me.lblGUBProgression)
        Me.grp03Invalidität.Controls.Add(Me.sufCalc_GG_VSU1)
        Me.grp03Invalidität.Controls.Add(Me.lblGUBInvaliditätGrundsumme)
        Me.grp03Invalidität.Controls.Add(Me.curGUBInvaliditätGrundsumme)
        Me.grp03Invalidität.Controls.Add(Me.info03Invalidität)
        Me.grp03Invalidität.Controls.Add(Me.PictureBox5)
        Me.grp03Invalidität.FireScrollEventOnMouseWheel = True
        Me.grp03Invalidität.Label = "Invalidität"
        Me.grp03Invalidität.Location = New System.Drawing.Point(0, 266)
        Me.grp03Invalidität.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Invalidität.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Invalidität.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Invalidität.Name = "grp03Invalidität"
        Me.grp03Invalidität.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Invalidität.Size = New System.Drawing.Size(910, 184)
        Me.grp03Invalidität.TabIndex = 1
        Me.grp03Invalidität.UseDisabledStatePainter = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(435, 150)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 482
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 150)
        Me.GenLabel3.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(246, 14)
        Me.GenLabel3.TabIndex = 480
        Me.GenLabel3.Text = "Invaliditätssumme bei 100% Invalidität"
        '
        'curGUBInvaliditätBei100Prozent
        '
        Me.curGUBInvaliditätBei100Prozent.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.EditValue = ""
        Me.curGUBInvaliditätBei100Prozent.Fehlermeldung = Nothing
        Me.curGUBInvaliditätBei100Prozent.HideValueByDisabling = True
        Me.curGUBInvaliditätBei100Prozent.IsError = False
        Me.curGUBInvaliditätBei100Prozent.IsPflichtfeld = False
        Me.curGUBInvaliditätBei100Prozent.IsReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.KillValueByDisabling = False
        Me.curGUBInvaliditätBei100Prozent.Location = New System.Drawing.Point(340, 145)
        Me.curGUBInvaliditätBei100Prozent.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBInvaliditätBei100Prozent.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBInvaliditätBei100Prozent.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistu" & _
            "ng beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUBInvaliditätBei100Prozent.Name = "curGUBInvaliditätBei100Prozent"
        Me.curGUBInvaliditätBei100Prozent.NullByDisabled = True
        Me.curGUBInvaliditätBei100Prozent.NumericFormat = "n0"
        Me.curGUBInvaliditätBei100Prozent.Precision = 0
        Me.curGUBInvaliditätBei100Prozent.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AutoHeight = False
        Me.curGUBInvaliditätBei100Prozent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBInvaliditätBei100Prozent.Properties.ReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.Properties.ValidateOnEnterKey = True
        Me.curGUBInvaliditätBei100Prozent.Round1000 = False
        Me.curGUBInvaliditätBei100Prozent.ShowErrorMsg = True
        Me.curGUBInvaliditätBei100Prozent.ShowZeroValue = False
        Me.curGUBInvaliditätBei100Prozent.Size = New System.Drawing.Size(90, 25)
        Me.curGUBInvaliditätBei100Prozent.TabIndex = 481
        Me.curGUBInvaliditätBei100Prozent.TabStop = False
        Me.curGUBInvaliditätBei100Prozent.Tag = "Save"
        '
        'infoCalc_GG_VSU1
        '
        Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(573, 121)
        Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
        Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU1.TabIndex = 470
        Me.infoCalc_GG_VSU1.TabStop = False
        '
        'infoGUBProgressionsstaffel
        '
        Me.infoGUBProgressionsstaffel.Image = CType(resources.GetObject("infoGUBProgressionsstaffel.Image"), System.Drawing.Image)
        Me.infoGUBProgressionsstaffel.Location = New System.Drawing.Point(691, 75)
        Me.infoGUBProgressionsstaffel.Margin = New System.Windows.Forms.Padding(0)
        Me.infoGUBProgressionsstaffel.Name = "infoGUBProgressionsstaffel"
        Me.infoGUBProgressionsstaffel.Size = New System.Drawing.Size(14, 14)
        Me.infoGUBProgressionsstaffel.TabIndex = 479
        Me.infoGUBProgressionsstaffel.TabStop = False
        '
        'cmbGUBProgressionsstaffel
        '
        Me.cmbGUBProgressionsstaffel.EditValue = "225%"
        Me.cmbGUBProgressionsstaffel.Enabled = False
        Me.cmbGUBProgressionsstaffel.Fehlermeldung = Nothing
        Me.cmbGUBProgressionsstaffel.IsError = False
        Me.cmbGUBProgressionsstaffel.IsPflichtfeld = False
        Me.cmbGUBProgressionsstaffel.IsReadOnly = False
        Me.cmbGUBProgressionsstaffel.Location = New System.Drawing.Point(586, 70)
        Me.cmbGUBProgressionsstaffel.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbGUBProgressionsstaffel.Name = "cmbGUBProgressionsstaffel"
        Me.cmbGUBProgressionsstaffel.OnlyListentries = True
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbGUBProgressionsstaffel.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGUBProgressionsstaffel.Properties.AutoHeight = False
        Me.cmbGUBProgressionsstaffel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbGUBProgressionsstaffel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGUBProgressionsstaffel.Properties.Items.AddRange(New Object() {"225%", "350%"})
        Me.cmbGUBProgressionsstaffel.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbGUBProgressionsstaffel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGUBProgressionsstaffel.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbGUBProgressionsstaffel.ShowErrorMsg = True
        Me.cmbGUBProgressionsstaffel.Size = New System.Drawing.Size(100, 25)
        Me.cmbGUBProgressionsstaffel.TabIndex = 5
        Me.cmbGUBProgressionsstaffel.Tag = "Save"
        '
        'optGUBProgression
        '
        Me.optGUBProgression.EditValue = CType(1, Short)
        Me.optGUBProgression.Location = New System.Drawing.Point(340, 69)
        Me.optGUBProgression.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optGUBProgression.Name = "optGUBProgression"
        Me.optGUBProgression.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optGUBProgression.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.Appearance.Options.UseBackColor = True
        Me.optGUBProgression.Properties.Appearance.Options.UseFont = True
        Me.optGUBProgression.Properties.Appearance.Options.UseForeColor = True
        Me.optGUBProgression.Properties.Appearance.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optGUBProgression.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optGUBProgression.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optGUBProgression.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optGUBProgression.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Object), "mit progressiver Invaliditätsstaffel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Object), "ohne Progression"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Object), "nach Mehrleistungsmodell 70/90")})
        Me.optGUBProgression.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optGUBProgression.Size = New System.Drawing.Size(319, 75)
        Me.optGUBProgression.TabIndex = 4
        '
        'lblGUBProgression
        '
        Me.lblGUBProgression.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBProgression.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBProgression.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBProgression.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBProgression.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGUBProgression.Location = New System.Drawing.Point(12, 75)
        Me.lblGUBProgression.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBProgression.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBProgression.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBProgression.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblGUBProgression.Name = "lblGUBProgression"
        Me.lblGUBProgression.Size = New System.Drawing.Size(320, 33)
        Me.lblGUBProgression.TabIndex = 3
        Me.lblGUBProgression.Text = "Invaliditätsleistung"
        '
        'sufCalc_GG_VSU1
        '
        Me.sufCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufCalc_GG_VSU1.Location = New System.Drawing.Point(435, 37)
        Me.sufCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufCalc_GG_VSU1.Name = "sufCalc_GG_VSU1"
        Me.sufCalc_GG_VSU1.Size = New System.Drawing.Size(8, 14)
        Me.sufCalc_GG_VSU1.TabIndex = 2
        Me.sufCalc_GG_VSU1.Text = "€"
        '
        'lblGUBInvaliditätGrundsumme
        '
        Me.lblGUBInvaliditätGrundsumme.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGUBInvaliditätGrundsumme.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGUBInvaliditätGrundsumme.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGUBInvaliditätGrundsumme.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(12, 37)
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGUBInvaliditätGrundsumme.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblGUBInvaliditätGrundsumme.Name = "lblGUBInvaliditätGrundsumme"
        Me.lblGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(152, 14)
        Me.lblGUBInvaliditätGrundsumme.TabIndex = 0
        Me.lblGUBInvaliditätGrundsumme.Text = "Invaliditätsgrundsumme"
        '
        'curGUBInvaliditätGrundsumme
        '
        Me.curGUBInvaliditätGrundsumme.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.EditValue = ""
        Me.curGUBInvaliditätGrundsumme.Fehlermeldung = Nothing
        Me.curGUBInvaliditätGrundsumme.HideValueByDisabling = True
        Me.curGUBInvaliditätGrundsumme.IsError = False
        Me.curGUBInvaliditätGrundsumme.IsPflichtfeld = False
        Me.curGUBInvaliditätGrundsumme.IsReadOnly = False
        Me.curGUBInvaliditätGrundsumme.KillValueByDisabling = False
        Me.curGUBInvaliditätGrundsumme.Location = New System.Drawing.Point(340, 32)
        Me.curGUBInvaliditätGrundsumme.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBInvaliditätGrundsumme.MaxValue = New Decimal(New Integer() {400000, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätGrundsumme.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBInvaliditätGrundsumme.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistu" & _
            "ng beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUBInvaliditätGrundsumme.Name = "curGUBInvaliditätGrundsumme"
        Me.curGUBInvaliditätGrundsumme.NullByDisabled = True
        Me.curGUBInvaliditätGrundsumme.NumericFormat = "n0"
        Me.curGUBInvaliditätGrundsumme.Precision = 0
        Me.curGUBInvaliditätGrundsumme.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätGrundsumme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätGrundsumme.Properties.AutoHeight = False
        Me.curGUBInvaliditätGrundsumme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGUBInvaliditätGrundsumme.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBInvaliditätGrundsumme.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätGrundsumme.Properties.EditFormat.FormatString = "c2"
        Me.curGUBInvaliditätGrundsumme.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätGrundsumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBInvaliditätGrundsumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBInvaliditätGrundsumme.Properties.ValidateOnEnterKey = True
        Me.curGUBInvaliditätGrundsumme.Round1000 = False
        Me.curGUBInvaliditätGrundsumme.ShowErrorMsg = True
        Me.curGUBInvaliditätGrundsumme.ShowZeroValue = False
        Me.curGUBInvaliditätGrundsumme.Size = New System.Drawing.Size(90, 25)
        Me.curGUBInvaliditätGrundsumme.TabIndex = 1
        Me.curGUBInvaliditätGrundsumme.Tag = "Save"
        '
        'info03Invalidität
        '
        Me.info03Invalidität.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03Invalidität.Image = CType(resources.GetObject("info03Invalidität.Image"), System.Drawing.Image)
        Me.info03Invalidität.Location = New System.Drawing.Point(885, 25)
        Me.info03Invalidität.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Invalidität.Name = "info03Invalidität"
        Me.info03Invalidität.Size = New System.Drawing.Size(14, 14)
        Me.info03Invalidität.TabIndex = 466
        Me.info03Invalidität.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(573, 121)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 455
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'panelGUVKalkulationVerein
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp01Daten)
        Me.Controls.Add(Me.grp04Leistungsumfang)
        Me.Controls.Add(Me.grp03Invalidität)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGUVKalkulationVerein"
        Me.Size = New System.Drawing.Size(915, 601)
        CType(Me.grp01Daten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Daten.ResumeLayout(False)
        Me.grp01Daten.PerformLayout()
        CType(Me.txtGruppenBezeichnungAbweichend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_01b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUB01_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info01Daten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUB01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Leistungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Leistungsumfang.ResumeLayout(False)
        Me.grp04Leistungsumfang.PerformLayout()
        CType(Me.infoGUBUnfalltod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBUnfalltod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBKrankenhaustagegeld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBÜbergangsleistung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBKrankenhaustagegeld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBÜbergangsleistung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Invalidität, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Invalidität.ResumeLayout(False)
        Me.grp03Invalidität.PerformLayout()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoGUBProgressionsstaffel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGUBProgressionsstaffel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optGUBProgression.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curGUBInvaliditätGrundsumme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03Invalidität, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
