Partial Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelUmwelthaftpflicht))
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.infoAusschluss03 = New System.Windows.Forms.PictureBox()
        Me.infoAusschluss02 = New System.Windows.Forms.PictureBox()
        Me.infoAusschluss01 = New System.Windows.Forms.PictureBox()
        Me.infoUHVSchaden01 = New System.Windows.Forms.PictureBox()
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpUSV05Klauseln = New Tarifrechner.genGroupBox()
        Me.infoUmweltKlausel04 = New System.Windows.Forms.PictureBox()
        Me.chkUmweltKlausel04 = New Tarifrechner.genCheckEdit()
        Me.infoUmweltKlausel03 = New System.Windows.Forms.PictureBox()
        Me.chkUmweltKlausel03 = New Tarifrechner.genCheckEdit()
        Me.infoUmweltKlausel02 = New System.Windows.Forms.PictureBox()
        Me.chkUmweltKlausel02 = New Tarifrechner.genCheckEdit()
        Me.infoUmweltKlausel01 = New System.Windows.Forms.PictureBox()
        Me.chkUmweltKlausel01 = New Tarifrechner.genCheckEdit()
        Me.optAltlastenausschluss = New DevExpress.XtraEditors.RadioGroup()
        Me.chkAltlastenausschluss = New Tarifrechner.genCheckEdit()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grpUSV04Umweltschadensversicherung = New Tarifrechner.genGroupBox()
        Me.infoUHVSchaden02 = New System.Windows.Forms.PictureBox()
        Me.chkUHVSchaden02 = New Tarifrechner.genCheckEdit()
        Me.chkUHVSchaden01 = New Tarifrechner.genCheckEdit()
        Me.infoUSV04Umweltschadensversicherung = New System.Windows.Forms.PictureBox()
        Me.grpUSV03SonstUmweltrisiken = New Tarifrechner.genGroupBox()
        Me.suffixUHVSonstBeitrag01 = New Tarifrechner.genLabelEUR()
        Me.lblUHVSonstBeitrag01 = New Tarifrechner.genLabel()
        Me.curUHVSonstBeitrag01 = New Tarifrechner.genNumericEdit()
        Me.cmdAddUHVSonst01 = New Tarifrechner.genCommandPrioA()
        Me.infoUHVSonst01 = New System.Windows.Forms.PictureBox()
        Me.chkUHVSonst01 = New Tarifrechner.genCheckEdit()
        Me.infoUSV03SonstUmweltrisiken = New System.Windows.Forms.PictureBox()
        Me.objDetailUHVUSVSonstigeTankanlagen1 = New Tarifrechner.ucDetailUHVUSVSonstigeTankanlagen()
        Me.grpUSV02Anlagen = New Tarifrechner.genGroupBox()
        Me.infoUHVWasserBeitrag02 = New System.Windows.Forms.PictureBox()
        Me.infoUHVWasserBeitrag01 = New System.Windows.Forms.PictureBox()
        Me.infoUHVWasserBeitrag03 = New System.Windows.Forms.PictureBox()
        Me.cmdAddRisiko873100 = New Tarifrechner.genCommandPrioA()
        Me.objUHVWasser06 = New Tarifrechner.ucHaftZusatzwagnis()
        Me.objUHVWasser04 = New Tarifrechner.ucHaftZusatzwagnis()
        Me.objUHVWasser05 = New Tarifrechner.ucHaftZusatzwagnis()
        Me.chkRisiko873100 = New Tarifrechner.genCheckEdit()
        Me.suffixUHVWasserBeitrag03 = New Tarifrechner.genLabelEUR()
        Me.lblUHVWasserBeitrag03 = New Tarifrechner.genLabel()
        Me.objRisiko873100 = New Tarifrechner.ucDetailUHVUSVPflanzenoele()
        Me.curRisiko873100Beitrag = New Tarifrechner.genNumericEdit()
        Me.lblUHVWasser01 = New Tarifrechner.genLabel()
        Me.chkRisiko873200 = New Tarifrechner.genCheckEdit()
        Me.cmdAddUHVWasser01 = New Tarifrechner.genCommandPrioA()
        Me.infoUSV02Anlagen = New System.Windows.Forms.PictureBox()
        Me.chkUHVWasser01 = New Tarifrechner.genCheckEdit()
        Me.suffixUHVWasserBeitrag02 = New Tarifrechner.genLabelEUR()
        Me.objDetailUHVUSVSonstigeUmweltrisiken1 = New Tarifrechner.ucDetailUHVUSVSonstigeUmweltrisiken()
        Me.curRisiko873200Beitrag = New Tarifrechner.genNumericEdit()
        Me.suffixUHVWasserBeitrag01 = New Tarifrechner.genLabelEUR()
        Me.lblUHVWasserBeitrag02 = New Tarifrechner.genLabel()
        Me.lblUHVWasserBeitrag01 = New Tarifrechner.genLabel()
        Me.cmbRisiko873200 = New Tarifrechner.genComboBox()
        Me.curUHVWasserBeitrag01 = New Tarifrechner.genNumericEdit()
        Me.grpUSV01Versicherungsumfang = New Tarifrechner.genGroupBox()
        Me.info01Versicherungsumfang = New System.Windows.Forms.PictureBox()
        Me.sufVertragsmaximierung = New Tarifrechner.genLabelEUR()
        Me.cmbVersicherungssumme = New Tarifrechner.genComboBox()
        Me.cmbPauschal = New Tarifrechner.genComboBox()
        Me.lblPauschal = New Tarifrechner.genLabel()
        Me.lblVersicherungssumme = New Tarifrechner.genLabel()
        Me.curVSUPersonenschäden = New Tarifrechner.genNumericEdit()
        Me.intVertragsmaximierung = New Tarifrechner.genNumericEdit()
        Me.lblVertragsmaximierung = New Tarifrechner.genLabel()
        Me.lblVSUPersonenschäden = New Tarifrechner.genLabel()
        Me.sufVSUPersonenschäden = New Tarifrechner.genLabelEUR()
        Me.curPersonenmaximierung = New Tarifrechner.genNumericEdit()
        Me.sufVSUVermögensschäden = New Tarifrechner.genLabelEUR()
        Me.sufPersonenmaximierung = New Tarifrechner.genLabelEUR()
        Me.sufVSUSachschäden = New Tarifrechner.genLabelEUR()
        Me.lblPersonenmaximierung = New Tarifrechner.genLabel()
        Me.curVSUVermögensschäden = New Tarifrechner.genNumericEdit()
        Me.lblVSUVermögensschäden = New Tarifrechner.genLabel()
        Me.curVSUSachschäden = New Tarifrechner.genNumericEdit()
        Me.lblVSUSachschäden = New Tarifrechner.genLabel()
        CType(Me.infoAusschluss03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoAusschluss02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoAusschluss01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUHVSchaden01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUSV05Klauseln, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSV05Klauseln.SuspendLayout()
        CType(Me.infoUmweltKlausel04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUmweltKlausel04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUmweltKlausel03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUmweltKlausel03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUmweltKlausel02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUmweltKlausel02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUmweltKlausel01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUmweltKlausel01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optAltlastenausschluss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAltlastenausschluss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSV04Umweltschadensversicherung.SuspendLayout()
        CType(Me.infoUHVSchaden02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUHVSchaden02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUHVSchaden01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUSV03SonstUmweltrisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSV03SonstUmweltrisiken.SuspendLayout()
        CType(Me.curUHVSonstBeitrag01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUHVSonst01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUHVSonst01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV03SonstUmweltrisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUSV02Anlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSV02Anlagen.SuspendLayout()
        CType(Me.infoUHVWasserBeitrag02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUHVWasserBeitrag01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUHVWasserBeitrag03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko873100.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRisiko873100Beitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko873200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV02Anlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUHVWasser01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRisiko873200Beitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRisiko873200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curUHVWasserBeitrag01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUSV01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUSV01Versicherungsumfang.SuspendLayout()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVersicherungssumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPauschal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUPersonenschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intVertragsmaximierung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curPersonenmaximierung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUVermögensschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUSachschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'infoAusschluss03
        '
        Me.infoAusschluss03.Image = CType(resources.GetObject("infoAusschluss03.Image"), System.Drawing.Image)
        Me.infoAusschluss03.Location = New System.Drawing.Point(154, 114)
        Me.infoAusschluss03.Margin = New System.Windows.Forms.Padding(0)
        Me.infoAusschluss03.Name = "infoAusschluss03"
        Me.infoAusschluss03.Size = New System.Drawing.Size(14, 14)
        ToolTipTitleItem11.Appearance.Image = My.Resources.Resources.about
        ToolTipTitleItem11.Appearance.Options.UseImage = True
        ToolTipTitleItem11.Image = My.Resources.Resources.about
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        Me.objToolTipController.SetSuperTip(Me.infoAusschluss03, SuperToolTip11)
        Me.infoAusschluss03.TabIndex = 61
        Me.infoAusschluss03.TabStop = False
        '
        'infoAusschluss02
        '
        Me.infoAusschluss02.Image = CType(resources.GetObject("infoAusschluss02.Image"), System.Drawing.Image)
        Me.infoAusschluss02.Location = New System.Drawing.Point(154, 90)
        Me.infoAusschluss02.Margin = New System.Windows.Forms.Padding(0)
        Me.infoAusschluss02.Name = "infoAusschluss02"
        Me.infoAusschluss02.Size = New System.Drawing.Size(14, 14)
        ToolTipTitleItem12.Appearance.Image = My.Resources.Resources.about
        ToolTipTitleItem12.Appearance.Options.UseImage = True
        ToolTipTitleItem12.Image = My.Resources.Resources.about
        SuperToolTip4.Items.Add(ToolTipTitleItem12)
        Me.objToolTipController.SetSuperTip(Me.infoAusschluss02, SuperToolTip4)
        Me.infoAusschluss02.TabIndex = 60
        Me.infoAusschluss02.TabStop = False
        '
        'infoAusschluss01
        '
        Me.infoAusschluss01.Image = CType(resources.GetObject("infoAusschluss01.Image"), System.Drawing.Image)
        Me.infoAusschluss01.Location = New System.Drawing.Point(154, 65)
        Me.infoAusschluss01.Margin = New System.Windows.Forms.Padding(0)
        Me.infoAusschluss01.Name = "infoAusschluss01"
        Me.infoAusschluss01.Size = New System.Drawing.Size(14, 14)
        ToolTipTitleItem13.Appearance.Image = My.Resources.Resources.about
        ToolTipTitleItem13.Appearance.Options.UseImage = True
        ToolTipTitleItem13.Image = My.Resources.Resources.about
        SuperToolTip6.Items.Add(ToolTipTitleItem13)
        Me.objToolTipController.SetSuperTip(Me.infoAusschluss01, SuperToolTip6)
        Me.infoAusschluss01.TabIndex = 57
        Me.infoAusschluss01.TabStop = False
        '
        'infoUHVSchaden01
        '
        Me.infoUHVSchaden01.Image = CType(resources.GetObject("infoUHVSchaden01.Image"), System.Drawing.Image)
        Me.infoUHVSchaden01.Location = New System.Drawing.Point(263, 35)
        Me.infoUHVSchaden01.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUHVSchaden01.Name = "infoUHVSchaden01"
        Me.infoUHVSchaden01.Size = New System.Drawing.Size(14, 14)
        ToolTipTitleItem14.Appearance.Image = My.Resources.Resources.about
        ToolTipTitleItem14.Appearance.Options.UseImage = True
        ToolTipTitleItem14.Image = My.Resources.Resources.about
        SuperToolTip5.Items.Add(ToolTipTitleItem14)
        Me.objToolTipController.SetSuperTip(Me.infoUHVSchaden01, SuperToolTip5)
        Me.infoUHVSchaden01.TabIndex = 57
        Me.infoUHVSchaden01.TabStop = False
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'grpUSV05Klauseln
        '
        Me.grpUSV05Klauseln.AktivesPanel = True
        Me.grpUSV05Klauseln.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpUSV05Klauseln.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpUSV05Klauseln.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUSV05Klauseln.Appearance.Options.UseBackColor = True
        Me.grpUSV05Klauseln.Appearance.Options.UseBorderColor = True
        Me.grpUSV05Klauseln.Appearance.Options.UseFont = True
        Me.grpUSV05Klauseln.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUSV05Klauseln.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpUSV05Klauseln.AppearanceCaption.Options.UseFont = True
        Me.grpUSV05Klauseln.AppearanceCaption.Options.UseForeColor = True
        Me.grpUSV05Klauseln.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpUSV05Klauseln.Controls.Add(Me.infoUmweltKlausel04)
        Me.grpUSV05Klauseln.Controls.Add(Me.chkUmweltKlausel04)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoUmweltKlausel03)
        Me.grpUSV05Klauseln.Controls.Add(Me.chkUmweltKlausel03)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoUmweltKlausel02)
        Me.grpUSV05Klauseln.Controls.Add(Me.chkUmweltKlausel02)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoUmweltKlausel01)
        Me.grpUSV05Klauseln.Controls.Add(Me.chkUmweltKlausel01)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoAusschluss03)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoAusschluss02)
        Me.grpUSV05Klauseln.Controls.Add(Me.optAltlastenausschluss)
        Me.grpUSV05Klauseln.Controls.Add(Me.infoAusschluss01)
        Me.grpUSV05Klauseln.Controls.Add(Me.chkAltlastenausschluss)
        Me.grpUSV05Klauseln.Controls.Add(Me.PictureBox3)
        Me.grpUSV05Klauseln.FireScrollEventOnMouseWheel = True
        Me.grpUSV05Klauseln.Label = "Klauseln"
        Me.grpUSV05Klauseln.Location = New System.Drawing.Point(0, 1014)
        Me.grpUSV05Klauseln.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpUSV05Klauseln.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpUSV05Klauseln.Margin = New System.Windows.Forms.Padding(5)
        Me.grpUSV05Klauseln.Name = "grpUSV05Klauseln"
        Me.grpUSV05Klauseln.Padding = New System.Windows.Forms.Padding(5)
        Me.grpUSV05Klauseln.Size = New System.Drawing.Size(944, 271)
        Me.grpUSV05Klauseln.TabIndex = 7
        '
        'infoUmweltKlausel04
        '
        Me.infoUmweltKlausel04.Image = CType(resources.GetObject("infoUmweltKlausel04.Image"), System.Drawing.Image)
        Me.infoUmweltKlausel04.Location = New System.Drawing.Point(270, 239)
        Me.infoUmweltKlausel04.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUmweltKlausel04.Name = "infoUmweltKlausel04"
        Me.infoUmweltKlausel04.Size = New System.Drawing.Size(14, 14)
        Me.infoUmweltKlausel04.TabIndex = 69
        Me.infoUmweltKlausel04.TabStop = False
        Me.infoUmweltKlausel04.Text = "Umweltschadensversicherung"
        '
        'chkUmweltKlausel04
        '
        Me.chkUmweltKlausel04.Fehlermeldung = Nothing
        Me.chkUmweltKlausel04.IsError = False
        Me.chkUmweltKlausel04.IsPflichtfeld = False
        Me.chkUmweltKlausel04.KillCheckByDisabling = True
        Me.chkUmweltKlausel04.Location = New System.Drawing.Point(17, 237)
        Me.chkUmweltKlausel04.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkUmweltKlausel04.Name = "chkUmweltKlausel04"
        Me.chkUmweltKlausel04.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkUmweltKlausel04.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel04.Properties.Appearance.Options.UseBackColor = True
        Me.chkUmweltKlausel04.Properties.Appearance.Options.UseFont = True
        Me.chkUmweltKlausel04.Properties.Appearance.Options.UseForeColor = True
        Me.chkUmweltKlausel04.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUmweltKlausel04.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkUmweltKlausel04.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkUmweltKlausel04.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkUmweltKlausel04.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel04.Properties.AutoWidth = True
        Me.chkUmweltKlausel04.Properties.Caption = "Klausel Wartung von Tankanlagen "
        Me.chkUmweltKlausel04.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkUmweltKlausel04.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUmweltKlausel04.Size = New System.Drawing.Size(243, 19)
        Me.chkUmweltKlausel04.TabIndex = 5
        '
        'infoUmweltKlausel03
        '
        Me.infoUmweltKlausel03.Image = CType(resources.GetObject("infoUmweltKlausel03.Image"), System.Drawing.Image)
        Me.infoUmweltKlausel03.Location = New System.Drawing.Point(251, 209)
        Me.infoUmweltKlausel03.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUmweltKlausel03.Name = "infoUmweltKlausel03"
        Me.infoUmweltKlausel03.Size = New System.Drawing.Size(14, 14)
        Me.infoUmweltKlausel03.TabIndex = 67
        Me.infoUmweltKlausel03.TabStop = False
        Me.infoUmweltKlausel03.Text = "Umweltschadensversicherung"
        '
        'chkUmweltKlausel03
        '
        Me.chkUmweltKlausel03.Fehlermeldung = Nothing
        Me.chkUmweltKlausel03.IsError = False
        Me.chkUmweltKlausel03.IsPflichtfeld = False
        Me.chkUmweltKlausel03.KillCheckByDisabling = True
        Me.chkUmweltKlausel03.Location = New System.Drawing.Point(17, 207)
        Me.chkUmweltKlausel03.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkUmweltKlausel03.Name = "chkUmweltKlausel03"
        Me.chkUmweltKlausel03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkUmweltKlausel03.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel03.Properties.Appearance.Options.UseBackColor = True
        Me.chkUmweltKlausel03.Properties.Appearance.Options.UseFont = True
        Me.chkUmweltKlausel03.Properties.Appearance.Options.UseForeColor = True
        Me.chkUmweltKlausel03.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUmweltKlausel03.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkUmweltKlausel03.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkUmweltKlausel03.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkUmweltKlausel03.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel03.Properties.AutoWidth = True
        Me.chkUmweltKlausel03.Properties.Caption = "Klausel Nicht behobene Mängel "
        Me.chkUmweltKlausel03.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkUmweltKlausel03.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUmweltKlausel03.Size = New System.Drawing.Size(224, 19)
        Me.chkUmweltKlausel03.TabIndex = 4
        '
        'infoUmweltKlausel02
        '
        Me.infoUmweltKlausel02.Image = CType(resources.GetObject("infoUmweltKlausel02.Image"), System.Drawing.Image)
        Me.infoUmweltKlausel02.Location = New System.Drawing.Point(279, 179)
        Me.infoUmweltKlausel02.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUmweltKlausel02.Name = "infoUmweltKlausel02"
        Me.infoUmweltKlausel02.Size = New System.Drawing.Size(14, 14)
        Me.infoUmweltKlausel02.TabIndex = 65
        Me.infoUmweltKlausel02.TabStop = False
        Me.infoUmweltKlausel02.Text = "Umweltschadensversicherung"
        '
        'chkUmweltKlausel02
        '
        Me.chkUmweltKlausel02.Fehlermeldung = Nothing
        Me.chkUmweltKlausel02.IsError = False
        Me.chkUmweltKlausel02.IsPflichtfeld = False
        Me.chkUmweltKlausel02.KillCheckByDisabling = True
        Me.chkUmweltKlausel02.Location = New System.Drawing.Point(17, 177)
        Me.chkUmweltKlausel02.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkUmweltKlausel02.Name = "chkUmweltKlausel02"
        Me.chkUmweltKlausel02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkUmweltKlausel02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel02.Properties.Appearance.Options.UseBackColor = True
        Me.chkUmweltKlausel02.Properties.Appearance.Options.UseFont = True
        Me.chkUmweltKlausel02.Properties.Appearance.Options.UseForeColor = True
        Me.chkUmweltKlausel02.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUmweltKlausel02.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkUmweltKlausel02.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkUmweltKlausel02.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkUmweltKlausel02.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel02.Properties.AutoWidth = True
        Me.chkUmweltKlausel02.Properties.Caption = "Klausel Vorlage von Prüfzeugnissen "
        Me.chkUmweltKlausel02.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkUmweltKlausel02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUmweltKlausel02.Size = New System.Drawing.Size(252, 19)
        Me.chkUmweltKlausel02.TabIndex = 3
        '
        'infoUmweltKlausel01
        '
        Me.infoUmweltKlausel01.Image = CType(resources.GetObject("infoUmweltKlausel01.Image"), System.Drawing.Image)
        Me.infoUmweltKlausel01.Location = New System.Drawing.Point(364, 149)
        Me.infoUmweltKlausel01.Margin = New System.Windows.Forms.Padding(0)
        Me.infoUmweltKlausel01.Name = "infoUmweltKlausel01"
        Me.infoUmweltKlausel01.Size = New System.Drawing.Size(14, 14)
        Me.infoUmweltKlausel01.TabIndex = 63
        Me.infoUmweltKlausel01.TabStop = False
        Me.infoUmweltKlausel01.Text = "Umweltschadensversicherung"
        '
        'chkUmweltKlausel01
        '
        Me.chkUmweltKlausel01.Fehlermeldung = Nothing
        Me.chkUmweltKlausel01.IsError = False
        Me.chkUmweltKlausel01.IsPflichtfeld = False
        Me.chkUmweltKlausel01.KillCheckByDisabling = True
        Me.chkUmweltKlausel01.Location = New System.Drawing.Point(17, 147)
        Me.chkUmweltKlausel01.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkUmweltKlausel01.Name = "chkUmweltKlausel01"
        Me.chkUmweltKlausel01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkUmweltKlausel01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel01.Properties.Appearance.Options.UseBackColor = True
        Me.chkUmweltKlausel01.Properties.Appearance.Options.UseFont = True
        Me.chkUmweltKlausel01.Properties.Appearance.Options.UseForeColor = True
        Me.chkUmweltKlausel01.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUmweltKlausel01.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkUmweltKlausel01.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkUmweltKlausel01.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkUmweltKlausel01.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkUmweltKlausel01.Properties.AutoWidth = True
        Me.chkUmweltKlausel01.Properties.Caption = "Klausel zur Lagerung wassergefährdender Stoffe "
        Me.chkUmweltKlausel01.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkUmweltKlausel01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkUmweltKlausel01.Size = New System.Drawing.Size(337, 19)
        Me.chkUmweltKlausel01.TabIndex = 2
        '
        'optAltlastenausschluss
        '
        Me.optAltlastenausschluss.Enabled = False
        Me.optAltlastenausschluss.Location = New System.Drawing.Point(37, 57)
        Me.optAltlastenausschluss.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optAltlastenausschluss.Name = "optAltlastenausschluss"
        Me.optAltlastenausschluss.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optAltlastenausschluss.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optAltlastenausschluss.Properties.Appearance.Options.UseBackColor = True
        Me.optAltlastenausschluss.Properties.Appearance.Options.UseFont = True
        Me.optAltlastenausschluss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optAltlastenausschluss.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Ausschluss 1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Ausschluss 2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Ausschluss 3")})
        Me.optAltlastenausschluss.Size = New System.Drawing.Size(114, 81)
        Me.optAltlastenausschluss.TabIndex = 1
        '
        'chkAltlastenausschluss
        '
        Me.chkAltlastenausschluss.Fehlermeldung = Nothing
        Me.chkAltlastenausschluss.IsError = False
        Me.chkAltlastenausschluss.IsPflichtfeld = False
        Me.chkAltlastenausschluss.KillCheckByDisabling = True
        Me.chkAltlastenausschluss.Location = New System.Drawing.Point(17, 33)
        Me.chkAltlastenausschluss.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkAltlastenausschluss.Name = "chkAltlastenausschluss"
        Me.chkAltlastenausschluss.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAltlastenausschluss.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkAltlastenausschluss.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAltlastenausschluss.Properties.Appearance.Options.UseBackColor = True
        Me.chkAltlastenausschluss.Properties.Appearance.Options.UseFont = True
        Me.chkAltlastenausschluss.Properties.Appearance.Options.UseForeColor = True
        Me.chkAltlastenausschluss.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAltlastenausschluss.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkAltlastenausschluss.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkAltlastenausschluss.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkAltlastenausschluss.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAltlastenausschluss.Properties.AutoWidth = True
        Me.chkAltlastenausschluss.Properties.Caption = "Altlastenausschluss "
        Me.chkAltlastenausschluss.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkAltlastenausschluss.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAltlastenausschluss.Size = New System.Drawing.Size(151, 19)
        Me.chkAltlastenausschluss.TabIndex = 0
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
        'grpUSV04Umweltschadensversicherung
        '
        Me.grpUSV04Umweltschadensversicherung.AktivesPanel = True
        Me.grpUSV04Umweltschadensversicherung.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpUSV04Umweltschadensversicherung.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpUSV04Umweltschadensversicherung.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUSV04Umweltschadensversicherung.Appearance.Options.UseBackColor = True
        Me.grpUSV04Umweltschadensversicherung.Appearance.Options.UseBorderColor = True
        Me.grpUSV04Umweltschadensversicherung.Appearance.Options.UseFont = True
        Me.grpUSV04Umweltschadensversicherung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpUSV04Umweltschadensversicherung.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpUSV04Umweltschadensversicherung.AppearanceCaption.Options.UseFont = True
        Me.grpUSV04Umweltschadensversicherung.AppearanceCaption.Options.UseForeColor = True
        Me.grpUSV04Umweltschadensversicherung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpUSV04Umweltschadensversicherung.Controls.Add(Me.infoUHVSchaden02)
        Me.grpUSV04Umweltschadensversicherung.Controls.Add(Me.infoUHVSchaden01)
        Me.grpUSV04Umweltschadensversicherung.Controls.Add(Me.chkUHVSchaden02)
        Me.grpUSV04Umweltschadensversicherung.Controls.Add(Me.chkUHVSchaden01)
        Me.grpUSV04Umweltschadensversicherung.Controls.Add(Me.infoUSV04Umweltschadensversicherung)
        Me.grpUSV04Umweltschadensversicherung.FireScrollEventOnMouseWheel = True
        Me.grpUSV04Umweltschadensversicherung.Label = "Umweltschadensversicherung"
        Me.grpUSV04Umweltschadensversicherung.Location = New System.Drawing.Point(0, 900)
        Me.grpUSV04Umweltschadensversicherung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpUSV04Umweltschadensversicherung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpUSV04Umweltschadensversicherung.Margin = New System.Windows.Forms.Padding(5)
        Me.grpUSV04Umweltschadensversicherung.Name = "grpUSV04Umweltschadensversicherung"
        Me.grpUSV04Umweltschadensversicherung.Padding = New System.Windows.Forms.Padding(5)
        Me.grpUSV04Umweltschadensversicherung.Size = New System.Drawing.Size(944, 104)
        Me.grpUSV04Umweltschadensversicherung.TabIndex = 6
        '
        'infoUHVSchaden02
        '
        Me.infoUHVSchaden02.Image = CType(resources.GetObject("infoUHVSchaden02.Image"), System.Drawing.Image)
        Me.infoUHVSchaden02.Location = New System.Drawing.Point(263, 68)

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
