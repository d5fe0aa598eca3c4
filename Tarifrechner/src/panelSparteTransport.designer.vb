Partial Class panelSparteTransport
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteTransport))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp02Beitrag = New Tarifrechner.genGroupBox
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.perRisikozuschlag = New Tarifrechner.genNumericEdit
        Me.lblRisikozuschlag = New Tarifrechner.genLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblZwischensumme1 = New Tarifrechner.genLabel
        Me.lblDauernachlass = New Tarifrechner.genLabel
        Me.curSondernachlass = New Tarifrechner.genNumericEdit
        Me.perDauernachlass = New Tarifrechner.genNumericEdit
        Me.curDauernachlass = New Tarifrechner.genNumericEdit
        Me.unitSondernachlass = New Tarifrechner.genLabel
        Me.unitDauernachlass = New Tarifrechner.genLabel
        Me.perSondernachlass = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.curNettobeitrag = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.lblSondernachlass = New Tarifrechner.genLabel
        Me.lblNettobeitrag = New Tarifrechner.genLabel
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.curBruttobeitrag = New Tarifrechner.genNumericEdit
        Me.lblBruttobeitrag = New Tarifrechner.genLabel
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.grpVersicherungsumfang = New Tarifrechner.genGroupBox
        Me.chkKlausel2 = New Tarifrechner.genCheckEdit
        Me.chkKlausel1 = New Tarifrechner.genCheckEdit
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.infoUSV04Umweltschadensversicherung = New System.Windows.Forms.PictureBox
        Me.lblTransport = New Tarifrechner.genLabel
        Me.info01Versicherungsumfang = New System.Windows.Forms.PictureBox
        Me.lblZwischensumme2 = New Tarifrechner.genLabel
        Me.bsTransport = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.curBeitrag = New Tarifrechner.genNumericEdit
        Me.curVSU = New Tarifrechner.genNumericEdit
        Me.lblVSU = New Tarifrechner.genLabel
        Me.lblBeitragssatz = New Tarifrechner.genLabel
        Me.lblBeitrag = New Tarifrechner.genLabel
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.lblDeckungsumfang = New Tarifrechner.genLabel
        Me.curMindestbeitrag = New Tarifrechner.genNumericEdit
        Me.sufBeitrag1 = New Tarifrechner.genLabelEUR
        Me.lblMindestbeitrag = New Tarifrechner.genLabel
        Me.optTransport = New DevExpress.XtraEditors.RadioGroup
        Me.unitBeitragssatz = New Tarifrechner.genLabel
        Me.curZwischensumme2 = New Tarifrechner.genNumericEdit
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Beitrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Beitrag.SuspendLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpVersicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVersicherungsumfang.SuspendLayout()
        CType(Me.chkKlausel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKlausel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTransport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTransport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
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
        'grp02Beitrag
        '
        Me.grp02Beitrag.AktivesPanel = True
        Me.grp02Beitrag.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02Beitrag.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02Beitrag.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Beitrag.Appearance.Options.UseBackColor = True
        Me.grp02Beitrag.Appearance.Options.UseBorderColor = True
        Me.grp02Beitrag.Appearance.Options.UseFont = True
        Me.grp02Beitrag.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Beitrag.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02Beitrag.AppearanceCaption.Options.UseFont = True
        Me.grp02Beitrag.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Beitrag.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Beitrag.Controls.Add(Me.GenLabel1)
        Me.grp02Beitrag.Controls.Add(Me.perRisikozuschlag)
        Me.grp02Beitrag.Controls.Add(Me.lblRisikozuschlag)
        Me.grp02Beitrag.Controls.Add(Me.PictureBox3)
        Me.grp02Beitrag.Controls.Add(Me.lblZwischensumme1)
        Me.grp02Beitrag.Controls.Add(Me.lblDauernachlass)
        Me.grp02Beitrag.Controls.Add(Me.curSondernachlass)
        Me.grp02Beitrag.Controls.Add(Me.perDauernachlass)
        Me.grp02Beitrag.Controls.Add(Me.curDauernachlass)
        Me.grp02Beitrag.Controls.Add(Me.unitSondernachlass)
        Me.grp02Beitrag.Controls.Add(Me.unitDauernachlass)
        Me.grp02Beitrag.Controls.Add(Me.perSondernachlass)
        Me.grp02Beitrag.Controls.Add(Me.GenLabelEUR6)
        Me.grp02Beitrag.Controls.Add(Me.curNettobeitrag)
        Me.grp02Beitrag.Controls.Add(Me.GenLabelEUR4)
        Me.grp02Beitrag.Controls.Add(Me.lblSondernachlass)
        Me.grp02Beitrag.Controls.Add(Me.lblNettobeitrag)
        Me.grp02Beitrag.Controls.Add(Me.GenLabelEUR3)
        Me.grp02Beitrag.Controls.Add(Me.curBruttobeitrag)
        Me.grp02Beitrag.Controls.Add(Me.lblBruttobeitrag)
        Me.grp02Beitrag.Controls.Add(Me.GenLabelEUR2)
        Me.grp02Beitrag.FireScrollEventOnMouseWheel = True
        Me.grp02Beitrag.Label = "Beitragsermittlung"
        Me.grp02Beitrag.Location = New System.Drawing.Point(0, 141)
        Me.grp02Beitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Beitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Beitrag.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Beitrag.Name = "grp02Beitrag"
        Me.grp02Beitrag.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Beitrag.Size = New System.Drawing.Size(944, 105)
        Me.grp02Beitrag.TabIndex = 1
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(354, 37)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel1.TabIndex = 5
        Me.GenLabel1.Text = "%"
        '
        'perRisikozuschlag
        '
        Me.perRisikozuschlag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.EditValue = ""
        Me.perRisikozuschlag.Fehlermeldung = Nothing
        Me.perRisikozuschlag.HideValueByDisabling = False
        Me.perRisikozuschlag.IsError = False
        Me.perRisikozuschlag.IsPflichtfeld = False
        Me.perRisikozuschlag.IsReadOnly = False
        Me.perRisikozuschlag.KillValueByDisabling = True
        Me.perRisikozuschlag.Location = New System.Drawing.Point(300, 32)
        Me.perRisikozuschlag.Margin = New System.Windows.Forms.Padding(4)
        Me.perRisikozuschlag.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perRisikozuschlag.Name = "perRisikozuschlag"
        Me.perRisikozuschlag.NullByDisabled = True
        Me.perRisikozuschlag.NumericFormat = "n1"
        Me.perRisikozuschlag.Precision = 1
        Me.perRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRisikozuschlag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AutoHeight = False
        Me.perRisikozuschlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perRisikozuschlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlag.Round1000 = False
        Me.perRisikozuschlag.ShowErrorMsg = True
        Me.perRisikozuschlag.ShowZeroValue = False
        Me.perRisikozuschlag.Size = New System.Drawing.Size(50, 25)
        Me.perRisikozuschlag.TabIndex = 4
        Me.perRisikozuschlag.Tag = "Save"
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(17, 37)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(4, 7, 4, 0)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(100, 14)
        Me.lblRisikozuschlag.TabIndex = 3
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'lblZwischensumme1
        '
        Me.lblZwischensumme1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZwischensumme1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZwischensumme1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblZwischensumme1.Location = New System.Drawing.Point(17, 122)
        Me.lblZwischensumme1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblZwischensumme1.Name = "lblZwischensumme1"
        Me.lblZwischensumme1.Size = New System.Drawing.Size(103, 14)
        Me.lblZwischensumme1.TabIndex = 6
        Me.lblZwischensumme1.Text = "Tarifabweichung"
        Me.lblZwischensumme1.Visible = False
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDauernachlass.Location = New System.Drawing.Point(17, 70)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 0)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(93, 14)
        Me.lblDauernachlass.TabIndex = 9
        Me.lblDauernachlass.Text = "Dauernachlass"
        '
        'curSondernachlass
        '
        Me.curSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSondernachlass.EditValue = ""
        Me.curSondernachlass.Fehlermeldung = Nothing
        Me.curSondernachlass.HideValueByDisabling = False
        Me.curSondernachlass.IsError = False
        Me.curSondernachlass.IsPflichtfeld = False
        Me.curSondernachlass.IsReadOnly = True
        Me.curSondernachlass.KillValueByDisabling = True
        Me.curSondernachlass.Location = New System.Drawing.Point(17, 142)
        Me.curSondernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
        Me.curSondernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSondernachlass.Name = "curSondernachlass"
        Me.curSondernachlass.NullByDisabled = True
        Me.curSondernachlass.NumericFormat = "n2"
        Me.curSondernachlass.Precision = 2
        Me.curSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSondernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.curSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSondernachlass.Properties.AutoHeight = False
        Me.curSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curSondernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curSondernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSondernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curSondernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSondernachlass.Properties.ReadOnly = True
        Me.curSondernachlass.Round1000 = False
        Me.curSondernachlass.ShowErrorMsg = True
        Me.curSondernachlass.ShowZeroValue = False
        Me.curSondernachlass.Size = New System.Drawing.Size(100, 25)
        Me.curSondernachlass.TabIndex = 7
        Me.curSondernachlass.TabStop = False
        Me.curSondernachlass.Visible = False
        '
        'perDauernachlass
        '
        Me.perDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.EditValue = ""
        Me.perDauernachlass.Fehlermeldung = Nothing
        Me.perDauernachlass.HideValueByDisabling = False
        Me.perDauernachlass.IsError = False
        Me.perDauernachlass.IsPflichtfeld = False
        Me.perDauernachlass.IsReadOnly = True
        Me.perDauernachlass.KillValueByDisabling = True
        Me.perDauernachlass.Location = New System.Drawing.Point(300, 65)
        Me.perDauernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perDauernachlass.Name = "perDauernachlass"
        Me.perDauernachlass.NullByDisabled = True
        Me.perDauernachlass.NumericFormat = "n0"
        Me.perDauernachlass.Precision = 0
        Me.perDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.perDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlass.Properties.AutoHeight = False
        Me.perDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perDauernachlass.Properties.ReadOnly = True
        Me.perDauernachlass.Round1000 = False
        Me.perDauernachlass.ShowErrorMsg = True
        Me.perDauernachlass.ShowZeroValue = False
        Me.perDauernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perDauernachlass.TabIndex = 10
        Me.perDauernachlass.TabStop = False
        '
        'curDauernachlass
        '
        Me.curDauernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDauernachlass.EditValue = ""
        Me.curDauernachlass.Fehlermeldung = Nothing
        Me.curDauernachlass.HideValueByDisabling = False
        Me.curDauernachlass.IsError = False
        Me.curDauernachlass.IsPflichtfeld = False
        Me.curDauernachlass.IsReadOnly = True
        Me.curDauernachlass.KillValueByDisabling = True
        Me.curDauernachlass.Location = New System.Drawing.Point(408, 65)
        Me.curDauernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
        Me.curDauernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curDauernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curDauernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curDauernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curDauernachlass.Name = "curDauernachlass"
        Me.curDauernachlass.NullByDisabled = True
        Me.curDauernachlass.NumericFormat = "n2"
        Me.curDauernachlass.Precision = 2
        Me.curDauernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curDauernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curDauernachlass.Properties.Appearance.Options.UseFont = True
        Me.curDauernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDauernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDauernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curDauernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curDauernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curDauernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curDauernachlass.Properties.AutoHeight = False
        Me.curDauernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curDauernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curDauernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curDauernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curDauernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curDauernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curDauernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curDauernachlass.Properties.ReadOnly = True
        Me.curDauernachlass.Round1000 = False
        Me.curDauernachlass.ShowErrorMsg = True
        Me.curDauernachlass.ShowZeroValue = False
        Me.curDauernachlass.Size = New System.Drawing.Size(90, 25)
        Me.curDauernachlass.TabIndex = 12
        Me.curDauernachlass.TabStop = False
        Me.curDauernachlass.Visible = False
        '
        'unitSondernachlass
        '
        Me.unitSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.unitSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitSondernachlass.Location = New System.Drawing.Point(551, 186)
        Me.unitSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitSondernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitSondernachlass.Name = "unitSondernachlass"
        Me.unitSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitSondernachlass.TabIndex = 2
        Me.unitSondernachlass.Text = "%"
        Me.unitSondernachlass.Visible = False
        '
        'unitDauernachlass
        '
        Me.unitDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.unitDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitDauernachlass.Location = New System.Drawing.Point(354, 70)
        Me.unitDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitDauernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitDauernachlass.Name = "unitDauernachlass"
        Me.unitDauernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitDauernachlass.TabIndex = 11
        Me.unitDauernachlass.Text = "%"
        '
        'perSondernachlass
        '
        Me.perSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.EditValue = ""
        Me.perSondernachlass.Fehlermeldung = Nothing
        Me.perSondernachlass.HideValueByDisabling = False
        Me.perSondernachlass.IsError = False
        Me.perSondernachlass.IsPflichtfeld = False
        Me.perSondernachlass.IsReadOnly = False
        Me.perSondernachlass.KillValueByDisabling = True
        Me.perSondernachlass.Location = New System.Drawing.Point(497, 181)
        Me.perSondernachlass.Margin = New System.Windows.Forms.Padding(4)
        Me.perSondernachlass.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSondernachlass.Name = "perSondernachlass"
        Me.perSondernachlass.NullByDisabled = True
        Me.perSondernachlass.NumericFormat = "n1"
        Me.perSondernachlass.Precision = 1
        Me.perSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSondernachlass.Properties.AutoHeight = False
        Me.perSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSondernachlass.Round1000 = False
        Me.perSondernachlass.ShowErrorMsg = True
        Me.perSondernachlass.ShowZeroValue = False
        Me.perSondernachlass.Size = New System.Drawing.Size(50, 25)
        Me.perSondernachlass.TabIndex = 1
        Me.perSondernachlass.Tag = "Save"
        Me.perSondernachlass.Visible = False
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR6.Location = New System.Drawing.Point(121, 147)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR6.TabIndex = 8
        Me.GenLabelEUR6.Text = "€"
        Me.GenLabelEUR6.Visible = False
        '
        'curNettobeitrag
        '
        Me.curNettobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.EditValue = ""
        Me.curNettobeitrag.Fehlermeldung = Nothing
        Me.curNettobeitrag.HideValueByDisabling = False
        Me.curNettobeitrag.IsError = False
        Me.curNettobeitrag.IsPflichtfeld = False
        Me.curNettobeitrag.IsReadOnly = True
        Me.curNettobeitrag.KillValueByDisabling = True
        Me.curNettobeitrag.Location = New System.Drawing.Point(815, 32)
        Me.curNettobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curNettobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNettobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNettobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNettobeitrag.Name = "curNettobeitrag"
        Me.curNettobeitrag.NullByDisabled = True
        Me.curNettobeitrag.NumericFormat = "n2"
        Me.curNettobeitrag.Precision = 2
        Me.curNettobeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNettobeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curNettobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettobeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseFont = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curNettobeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettobeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNettobeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNettobeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettobeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettobeitrag.Properties.AutoHeight = False
        Me.curNettobeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNettobeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curNettobeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNettobeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curNettobeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNettobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNettobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNettobeitrag.Properties.ReadOnly = True
        Me.curNettobeitrag.Round1000 = False
        Me.curNettobeitrag.ShowErrorMsg = True
        Me.curNettobeitrag.ShowZeroValue = False
        Me.curNettobeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curNettobeitrag.TabIndex = 15
        Me.curNettobeitrag.TabStop = False
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(909, 70)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 19
        Me.GenLabelEUR4.Text = "€"
        '
        'lblSondernachlass
        '
        Me.lblSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSondernachlass.Location = New System.Drawing.Point(214, 186)
        Me.lblSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSondernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 0)
        Me.lblSondernachlass.Name = "lblSondernachlass"
        Me.lblSondernachlass.Size = New System.Drawing.Size(100, 14)
        Me.lblSondernachlass.TabIndex = 0
        Me.lblSondernachlass.Text = "Sondernachlass"
        Me.lblSondernachlass.Visible = False
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNettobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNettobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblNettobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNettobeitrag.Location = New System.Drawing.Point(565, 37)
        Me.lblNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNettobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNettobeitrag.Name = "lblNettobeitrag"
        Me.lblNettobeitrag.Size = New System.Drawing.Size(120, 14)
        Me.lblNettobeitrag.TabIndex = 14
        Me.lblNettobeitrag.Text = "Jahresnettobeitrag"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(909, 37)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR3.TabIndex = 16
        Me.GenLabelEUR3.Text = "€"
        '
        'curBruttobeitrag
        '
        Me.curBruttobeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.EditValue = ""
        Me.curBruttobeitrag.Fehlermeldung = Nothing
        Me.curBruttobeitrag.HideValueByDisabling = False
        Me.curBruttobeitrag.IsError = False
        Me.curBruttobeitrag.IsPflichtfeld = False
        Me.curBruttobeitrag.IsReadOnly = True
        Me.curBruttobeitrag.KillValueByDisabling = True
        Me.curBruttobeitrag.Location = New System.Drawing.Point(815, 65)
        Me.curBruttobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curBruttobeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttobeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttobeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttobeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttobeitrag.Name = "curBruttobeitrag"
        Me.curBruttobeitrag.NullByDisabled = True
        Me.curBruttobeitrag.NumericFormat = "n2"
        Me.curBruttobeitrag.Precision = 2
        Me.curBruttobeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttobeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBruttobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttobeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttobeitrag.Properties.AutoHeight = False
        Me.curBruttobeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curBruttobeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBruttobeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttobeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttobeitrag.Properties.ReadOnly = True
        Me.curBruttobeitrag.Round1000 = False
        Me.curBruttobeitrag.ShowErrorMsg = True
        Me.curBruttobeitrag.ShowZeroValue = False
        Me.curBruttobeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curBruttobeitrag.TabIndex = 18
        Me.curBruttobeitrag.TabStop = False
        '
        'lblBruttobeitrag
        '
        Me.lblBruttobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBruttobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBruttobeitrag.Location = New System.Drawing.Point(565, 70)
        Me.lblBruttobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBruttobeitrag.Name = "lblBruttobeitrag"
        Me.lblBruttobeitrag.Size = New System.Drawing.Size(131, 14)
        Me.lblBruttobeitrag.TabIndex = 17
        Me.lblBruttobeitrag.Text = "Jahresbruttobeitrag"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(502, 70)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 13
        Me.GenLabelEUR2.Text = "€"
        Me.GenLabelEUR2.Visible = False
        '
        'grpVersicherungsumfang
        '
        Me.grpVersicherungsumfang.AktivesPanel = True
        Me.grpVersicherungsumfang.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpVersicherungsumfang.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpVersicherungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVersicherungsumfang.Appearance.Options.UseBackColor = True
        Me.grpVersicherungsumfang.Appearance.Options.UseBorderColor = True
        Me.grpVersicherungsumfang.Appearance.Options.UseFont = True
        Me.grpVersicherungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVersicherungsumfang.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpVersicherungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grpVersicherungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grpVersicherungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpVersicherungsumfang.Controls.Add(Me.chkKlausel2)
        Me.grpVersicherungsumfang.Controls.Add(Me.chkKlausel1)
        Me.grpVersicherungsumfang.Controls.Add(Me.GenLabel2)
        Me.grpVersicherungsumfang.Controls.Add(Me.PictureBox2)
        Me.grpVersicherungsumfang.Controls.Add(Me.infoUSV04Umweltschadensversicherung)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblTransport)
        Me.grpVersicherungsumfang.Controls.Add(Me.info01Versicherungsumfang)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblZwischensumme2)
        Me.grpVersicherungsumfang.Controls.Add(Me.bsTransport)
        Me.grpVersicherungsumfang.Controls.Add(Me.GenLabelEUR5)
        Me.grpVersicherungsumfang.Controls.Add(Me.curBeitrag)
        Me.grpVersicherungsumfang.Controls.Add(Me.curVSU)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblVSU)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblBeitragssatz)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblBeitrag)
        Me.grpVersicherungsumfang.Controls.Add(Me.GenLabelEUR1)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblDeckungsumfang)
        Me.grpVersicherungsumfang.Controls.Add(Me.curMindestbeitrag)
        Me.grpVersicherungsumfang.Controls.Add(Me.sufBeitrag1)
        Me.grpVersicherungsumfang.Controls.Add(Me.lblMindestbeitrag)
        Me.grpVersicherungsumfang.Controls.Add(Me.optTransport)
        Me.grpVersicherungsumfang.Controls.Add(Me.unitBeitragssatz)
        Me.grpVersicherungsumfang.Controls.Add(Me.curZwischensumme2)
        Me.grpVersicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.grpVersicherungsumfang.Label = "Versicherungsumfang"
        Me.grpVersicherungsumfang.Location = New System.Drawing.Point(0, 0)
        Me.grpVersicherungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpVersicherungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpVersicherungsumfang.Margin = New System.Windows.Forms.Padding(5)
        Me.grpVersicherungsumfang.Name = "grpVersicherungsumfang"
        Me.grpVersicherungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grpVersicherungsumfang.Size = New System.Drawing.Size(944, 130)
        Me.grpVersicherungsumfang.TabIndex = 0
        '
        'chkKlausel2
        '
        Me.chkKlausel2.EditValue = True
        Me.chkKlausel2.Fehlermeldung = Nothing
        Me.chkKlausel2.IsError = False
        Me.chkKlausel2.IsPflichtfeld = False
        Me.chkKlausel2.KillCheckByDisabling = False
        Me.chkKlausel2.Location = New System.Drawing.Point(477, 257)
        Me.chkKlausel2.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkKlausel2.Name = "chkKlausel2"
        Me.chkKlausel2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkKlausel2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel2.Properties.Appearance.Options.UseBackColor = True
        Me.chkKlausel2.Properties.Appearance.Options.UseFont = True
        Me.chkKlausel2.Properties.Appearance.Options.UseForeColor = True
        Me.chkKlausel2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkKlausel2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkKlausel2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkKlausel2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkKlausel2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkKlausel2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkKlausel2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkKlausel2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkKlausel2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkKlausel2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkKlausel2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel2.Properties.Caption = """Domizil-Klausel"""
        Me.chkKlausel2.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkKlausel2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkKlausel2.Size = New System.Drawing.Size(184, 19)
        Me.chkKlausel2.TabIndex = 5
        Me.chkKlausel2.Tag = "Save"
        Me.chkKlausel2.Visible = False
        '
        'chkKlausel1
        '
        Me.chkKlausel1.EditValue = True
        Me.chkKlausel1.Fehlermeldung = Nothing
        Me.chkKlausel1.IsError = False
        Me.chkKlausel1.IsPflichtfeld = False
        Me.chkKlausel1.KillCheckByDisabling = False
        Me.chkKlausel1.Location = New System.Drawing.Point(477, 232)
        Me.chkKlausel1.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkKlausel1.Name = "chkKlausel1"
        Me.chkKlausel1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkKlausel1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel1.Properties.Appearance.Options.UseBackColor = True
        Me.chkKlausel1.Properties.Appearance.Options.UseFont = True
        Me.chkKlausel1.Properties.Appearance.Options.UseForeColor = True
        Me.chkKlausel1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkKlausel1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkKlausel1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkKlausel1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkKlausel1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkKlausel1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkKlausel1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkKlausel1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkKlausel1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkKlausel1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkKlausel1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkKlausel1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkKlausel1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkKlausel1.Properties.Caption = """Nachtzeit-Klausel"""
        Me.chkKlausel1.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkKlausel1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkKlausel1.Size = New System.Drawing.Size(184, 19)
        Me.chkKlausel1.TabIndex = 4
        Me.chkKlausel1.Tag = "Save"
        Me.chkKlausel1.Visible = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(479, 208)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(4, 12, 4, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(108, 14)
        Me.GenLabel2.TabIndex = 3
        Me.GenLabel2.Text = "Komfortdeckung"
        Me.GenLabel2.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(128, 95)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 42
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'infoUSV04Umweltschadensversicherung
        '
        Me.infoUSV04Umweltschadensversicherung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoUSV04Umweltschadensversicherung.Image = CType(resources.GetObject("infoUSV04Umweltschadensversicherung.Image"), System.Drawing.Image)
        Me.infoUSV04Umweltschadensversicherung.Location = New System.Drawing.Point(923, 18)
        Me.infoUSV04Umweltschadensversicherung.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUSV04Umweltschadensversicherung.Name = "infoUSV04Umweltschadensversicherung"
        Me.infoUSV04Umweltschadensversicherung.Size = New System.Drawing.Size(14, 14)
        Me.infoUSV04Umweltschadensversicherung.TabIndex = 19
        Me.infoUSV04Umweltschadensversicherung.TabStop = False
        '
        'lblTransport
        '
        Me.lblTransport.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTransport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTransport.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTransport.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTransport.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTransport.Location = New System.Drawing.Point(428, 208)
        Me.lblTransport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTransport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.lblTransport.Name = "lblTransport"
        Me.lblTransport.Size = New System.Drawing.Size(214, 28)
        Me.lblTransport.TabIndex = 0
        Me.lblTransport.Text = "Art der versicherten Gegenstände " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entsprechend der Betriebsart"
        Me.lblTransport.Visible = False
        '
        'info01Versicherungsumfang
        '
        Me.info01Versicherungsumfang.Image = CType(resources.GetObject("info01Versicherungsumfang.Image"), System.Drawing.Image)
        Me.info01Versicherungsumfang.Location = New System.Drawing.Point(410, 39)
        Me.info01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Versicherungsumfang.Name = "info01Versicherungsumfang"
        Me.info01Versicherungsumfang.Size = New System.Drawing.Size(14, 14)
        Me.info01Versicherungsumfang.TabIndex = 41
        Me.info01Versicherungsumfang.TabStop = False
        '
        'lblZwischensumme2
        '
        Me.lblZwischensumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZwischensumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZwischensumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblZwischensumme2.Location = New System.Drawing.Point(675, 221)
        Me.lblZwischensumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblZwischensumme2.Name = "lblZwischensumme2"
        Me.lblZwischensumme2.Size = New System.Drawing.Size(104, 14)
        Me.lblZwischensumme2.TabIndex = 20
        Me.lblZwischensumme2.Text = "Zwischensumme"
        Me.lblZwischensumme2.Visible = False
        '
        'bsTransport
        '
        Me.bsTransport.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTransport.EditValue = ""
        Me.bsTransport.Fehlermeldung = Nothing
        Me.bsTransport.HideValueByDisabling = False
        Me.bsTransport.IsError = False
        Me.bsTransport.IsPflichtfeld = False
        Me.bsTransport.IsReadOnly = True
        Me.bsTransport.KillValueByDisabling = True
        Me.bsTransport.Location = New System.Drawing.Point(565, 90)
        Me.bsTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.bsTransport.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTransport.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTransport.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTransport.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTransport.Name = "bsTransport"
        Me.bsTransport.NullByDisabled = True
        Me.bsTransport.NumericFormat = "n3"
        Me.bsTransport.Precision = 3
        Me.bsTransport.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTransport.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.bsTransport.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTransport.Properties.Appearance.Options.UseFont = True
        Me.bsTransport.Properties.Appearance.Options.UseForeColor = True
        Me.bsTransport.Properties.Appearance.Options.UseTextOptions = True
        Me.bsTransport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsTransport.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTransport.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTransport.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTransport.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTransport.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTransport.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTransport.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTransport.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTransport.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTransport.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsTransport.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsTransport.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsTransport.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsTransport.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTransport.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsTransport.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsTransport.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsTransport.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsTransport.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsTransport.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsTransport.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTransport.Properties.AutoHeight = False
        Me.bsTransport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsTransport.Properties.DisplayFormat.FormatString = "c2"
        Me.bsTransport.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTransport.Properties.EditFormat.FormatString = "c2"
        Me.bsTransport.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTransport.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsTransport.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsTransport.Properties.ReadOnly = True
        Me.bsTransport.Round1000 = False
        Me.bsTransport.ShowErrorMsg = True
        Me.bsTransport.ShowZeroValue = False
        Me.bsTransport.Size = New System.Drawing.Size(80, 25)
        Me.bsTransport.TabIndex = 10
        Me.bsTransport.TabStop = False
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR5.Location = New System.Drawing.Point(774, 95)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 14
        Me.GenLabelEUR5.Text = "€"
        '
        'curBeitrag
        '
        Me.curBeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag.EditValue = ""
        Me.curBeitrag.Fehlermeldung = Nothing
        Me.curBeitrag.HideValueByDisabling = False
        Me.curBeitrag.IsError = False
        Me.curBeitrag.IsPflichtfeld = False
        Me.curBeitrag.IsReadOnly = True
        Me.curBeitrag.KillValueByDisabling = True
        Me.curBeitrag.Location = New System.Drawing.Point(675, 243)
        Me.curBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag.Name = "curBeitrag"
        Me.curBeitrag.NullByDisabled = True
        Me.curBeitrag.NumericFormat = "c2"
        Me.curBeitrag.Precision = 2
        Me.curBeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag.Properties.AutoHeight = False
        Me.curBeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curBeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curBeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag.Properties.ReadOnly = True
        Me.curBeitrag.Round1000 = False
        Me.curBeitrag.ShowErrorMsg = True
        Me.curBeitrag.ShowZeroValue = False
        Me.curBeitrag.Size = New System.Drawing.Size(120, 25)
        Me.curBeitrag.TabIndex = 11
        Me.curBeitrag.TabStop = False
        Me.curBeitrag.Visible = False
        '
        'curVSU
        '
        Me.curVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSU.EditValue = ""
        Me.curVSU.Fehlermeldung = Nothing
        Me.curVSU.HideValueByDisabling = False
        Me.curVSU.IsError = False
        Me.curVSU.IsPflichtfeld = False
        Me.curVSU.IsReadOnly = False
        Me.curVSU.KillValueByDisabling = True
        Me.curVSU.Location = New System.Drawing.Point(300, 90)
        Me.curVSU.Margin = New System.Windows.Forms.Padding(4)
        Me.curVSU.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.curVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSU.MsgOutOfRange = "Eingabe im Wertebereich {0} bis {1} erforderlich! Für eine Versicherungssumme über 1" & _
            "00.000 Euro in der Transportversicherung muss eine Anfrage bei der Direktion erfo" & _
            "lgen!"
        Me.curVSU.Name = "curVSU"
        Me.curVSU.NullByDisabled = True
        Me.curVSU.NumericFormat = "n0"
        Me.curVSU.Precision = 0
        Me.curVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.Appearance.Options.UseFont = True
        Me.curVSU.Properties.Appearance.Options.UseForeColor = True
        Me.curVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AutoHeight = False
        Me.curVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curVSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curVSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curVSU.Properties.EditFormat.FormatString = "c2"
        Me.curVSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curVSU.Round1000 = False
        Me.curVSU.ShowErrorMsg = True
        Me.curVSU.ShowZeroValue = False
        Me.curVSU.Size = New System.Drawing.Size(90, 25)
        Me.curVSU.TabIndex = 7
        Me.curVSU.Tag = "Save"
        '
        'lblVSU
        '
        Me.lblVSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVSU.Location = New System.Drawing.Point(17, 95)
        Me.lblVSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSU.Margin = New System.Windows.Forms.Padding(4)
        Me.lblVSU.Name = "lblVSU"
        Me.lblVSU.Size = New System.Drawing.Size(107, 14)
        Me.lblVSU.TabIndex = 6
        Me.lblVSU.Text = "Wert der Ladung"
        '
        'lblBeitragssatz
        '
        Me.lblBeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragssatz.Location = New System.Drawing.Point(565, 67)
        Me.lblBeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragssatz.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragssatz.Name = "lblBeitragssatz"
        Me.lblBeitragssatz.Size = New System.Drawing.Size(79, 14)
        Me.lblBeitragssatz.TabIndex = 9
        Me.lblBeitragssatz.Text = "Beitragssatz"
        '
        'lblBeitrag
        '
        Me.lblBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitrag.Location = New System.Drawing.Point(815, 67)
        Me.lblBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitrag.Name = "lblBeitrag"
        Me.lblBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblBeitrag.TabIndex = 15
        Me.lblBeitrag.Text = "Beitrag"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(909, 95)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 17
        Me.GenLabelEUR1.Text = "€"
        '
        'lblDeckungsumfang
        '
        Me.lblDeckungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblDeckungsumfang.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDeckungsumfang.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDeckungsumfang.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDeckungsumfang.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDeckungsumfang.Location = New System.Drawing.Point(17, 39)
        Me.lblDeckungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDeckungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDeckungsumfang.Margin = New System.Windows.Forms.Padding(4, 12, 4, 4)
        Me.lblDeckungsumfang.Name = "lblDeckungsumfang"
        Me.lblDeckungsumfang.Size = New System.Drawing.Size(389, 14)
        Me.lblDeckungsumfang.TabIndex = 2
        Me.lblDeckungsumfang.Text = "Komfortdeckung inkl. Erweiterte Domizil- und Nachtzeitklausel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'curMindestbeitrag
        '
        Me.curMindestbeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMindestbeitrag.EditValue = ""
        Me.curMindestbeitrag.Fehlermeldung = Nothing
        Me.curMindestbeitrag.HideValueByDisabling = False
        Me.curMindestbeitrag.IsError = False
        Me.curMindestbeitrag.IsPflichtfeld = False
        Me.curMindestbeitrag.IsReadOnly = True
        Me.curMindestbeitrag.KillValueByDisabling = True
        Me.curMindestbeitrag.Location = New System.Drawing.Point(690, 90)
        Me.curMindestbeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curMindestbeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curMindestbeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curMindestbeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curMindestbeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curMindestbeitrag.Name = "curMindestbeitrag"
        Me.curMindestbeitrag.NullByDisabled = True
        Me.curMindestbeitrag.NumericFormat = "n2"
        Me.curMindestbeitrag.Precision = 2
        Me.curMindestbeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curMindestbeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curMindestbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMindestbeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curMindestbeitrag.Properties.Appearance.Options.UseFont = True
        Me.curMindestbeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curMindestbeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curMindestbeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMindestbeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curMindestbeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curMindestbeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curMindestbeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMindestbeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMindestbeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMindestbeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMindestbeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curMindestbeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMindestbeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMindestbeitrag.Properties.AutoHeight = False
        Me.curMindestbeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMindestbeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curMindestbeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curMindestbeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curMindestbeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curMindestbeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMindestbeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMindestbeitrag.Properties.ReadOnly = True
        Me.curMindestbeitrag.Round1000 = False
        Me.curMindestbeitrag.ShowErrorMsg = True
        Me.curMindestbeitrag.ShowZeroValue = False
        Me.curMindestbeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curMindestbeitrag.TabIndex = 13
        Me.curMindestbeitrag.TabStop = False
        '
        'sufBeitrag1
        '
        Me.sufBeitrag1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBeitrag1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBeitrag1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufBeitrag1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufBeitrag1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufBeitrag1.Location = New System.Drawing.Point(394, 95)
        Me.sufBeitrag1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufBeitrag1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBeitrag1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBeitrag1.Name = "sufBeitrag1"
        Me.sufBeitrag1.Size = New System.Drawing.Size(8, 16)
        Me.sufBeitrag1.TabIndex = 8
        Me.sufBeitrag1.Text = "€"
        '
        'lblMindestbeitrag
        '
        Me.lblMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblMindestbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMindestbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMindestbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMindestbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMindestbeitrag.Location = New System.Drawing.Point(690, 67)
        Me.lblMindestbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMindestbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMindestbeitrag.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
        Me.lblMindestbeitrag.Name = "lblMindestbeitrag"
        Me.lblMindestbeitrag.Size = New System.Drawing.Size(94, 14)
        Me.lblMindestbeitrag.TabIndex = 12
        Me.lblMindestbeitrag.Text = "Mindestbeitrag"
        '
        'optTransport
        '
        Me.optTransport.Location = New System.Drawing.Point(451, 204)
        Me.optTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.optTransport.Name = "optTransport"
        Me.optTransport.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optTransport.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optTransport.Properties.Appearance.Options.UseBackColor = True
        Me.optTransport.Properties.Appearance.Options.UseFont = True
        Me.optTransport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optTransport.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(New Decimal(New Integer() {0, 0, 0, 0}), "Güter, Hilfsmittel, Werkzeuge"), New DevExpress.XtraEditors.Controls.RadioGroupItem(New Decimal(New Integer() {1, 0, 0, 0}), "Güter")})
        Me.optTransport.Size = New System.Drawing.Size(263, 64)
        Me.optTransport.TabIndex = 1
        Me.optTransport.Tag = "Save"
        Me.optTransport.Visible = False
        '
        'unitBeitragssatz
        '
        Me.unitBeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.unitBeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitBeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitBeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitBeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitBeitragssatz.Location = New System.Drawing.Point(649, 95)
        Me.unitBeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitBeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitBeitragssatz.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitBeitragssatz.Name = "unitBeitragssatz"
        Me.unitBeitragssatz.Size = New System.Drawing.Size(20, 16)
        Me.unitBeitragssatz.TabIndex = 11
        Me.unitBeitragssatz.Text = "‰"
        '
        'curZwischensumme2
        '
        Me.curZwischensumme2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.EditValue = ""
        Me.curZwischensumme2.Fehlermeldung = Nothing
        Me.curZwischensumme2.HideValueByDisabling = False
        Me.curZwischensumme2.IsError = False
        Me.curZwischensumme2.IsPflichtfeld = False
        Me.curZwischensumme2.IsReadOnly = True
        Me.curZwischensumme2.KillValueByDisabling = True
        Me.curZwischensumme2.Location = New System.Drawing.Point(815, 90)
        Me.curZwischensumme2.Margin = New System.Windows.Forms.Padding(4)
        Me.curZwischensumme2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme2.Name = "curZwischensumme2"
        Me.curZwischensumme2.NullByDisabled = True
        Me.curZwischensumme2.NumericFormat = "n2"
        Me.curZwischensumme2.Precision = 2
        Me.curZwischensumme2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme2.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curZwischensumme2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.Appearance.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme2.Properties.AutoHeight = False
        Me.curZwischensumme2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme2.Properties.DisplayFormat.FormatString = "c2"
        Me.curZwischensumme2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme2.Properties.EditFormat.FormatString = "c2"
        Me.curZwischensumme2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme2.Properties.ReadOnly = True
        Me.curZwischensumme2.Round1000 = False
        Me.curZwischensumme2.ShowErrorMsg = True
        Me.curZwischensumme2.ShowZeroValue = False
        Me.curZwischensumme2.Size = New System.Drawing.Size(90, 25)
        Me.curZwischensumme2.TabIndex = 16
        Me.curZwischensumme2.TabStop = False
        '
        'panelSparteTransport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpVersicherungsumfang)
        Me.Controls.Add(Me.grp02Beitrag)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "panelSparteTransport"
        Me.Size = New System.Drawing.Size(944, 246)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Beitrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Beitrag.ResumeLayout(False)
        Me.grp02Beitrag.PerformLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpVersicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVersicherungsumfang.ResumeLayout(False)
        Me.grpVersicherungsumfang.PerformLayout()
        CType(Me.chkKlausel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKlausel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTransport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTransport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

   
End Class
