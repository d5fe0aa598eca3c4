Partial Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragHaft))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdSearch = New DevExpress.XtraEditors.SimpleButton
        Me.objTabKalkulation = New DevExpress.XtraTab.XtraTabControl
        Me.page01Firmenhaft = New DevExpress.XtraTab.XtraTabPage
        Me.objHaftVersicherungsumfang = New Tarifrechner.ucHaftVersicherungsumfang
        Me.page02Produkterw = New DevExpress.XtraTab.XtraTabPage
        Me.objHaftDeckungskonzept = New Tarifrechner.ucPanelProdukterweiterungen
        Me.page03Deckungserw = New DevExpress.XtraTab.XtraTabPage
        Me.objPanelDeckungserweiterungen = New Tarifrechner.ucPanelDeckungserweiterungen
        Me.page04Umwelt = New DevExpress.XtraTab.XtraTabPage
        Me.objUHVUSVVersicherungsumfang = New Tarifrechner.ucPanelUmwelthaftpflicht
        Me.page05ProdHaft = New DevExpress.XtraTab.XtraTabPage
        Me.objPanelProdukthaftpflicht = New Tarifrechner.ucPanelProdukthaftpflicht
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.tabControlHaft = New DevExpress.XtraTab.XtraTabControl
        Me.pg01Kalkulation = New DevExpress.XtraTab.XtraTabPage
        Me.grpJahresbruttobeitraege = New Tarifrechner.genGroupBox
        Me.suffixBruttoBeitragGesamt = New Tarifrechner.genLabelEUR
        Me.curBruttoBeitragGesamt = New Tarifrechner.genNumericEdit
        Me.lblBruttoBeitragGesamt = New Tarifrechner.genLabel
        Me.suffixBruttoBeitragPrivateRisiken = New Tarifrechner.genLabelEUR
        Me.curBruttoBeitragPrivateRisiken = New Tarifrechner.genNumericEdit
        Me.lblBruttoBeitragPrivateRisiken = New Tarifrechner.genLabel
        Me.suffixBruttoBeitragUHV = New Tarifrechner.genLabelEUR
        Me.curBruttoBeitragUHV = New Tarifrechner.genNumericEdit
        Me.lblBruttoBeitragUHV = New Tarifrechner.genLabel
        Me.suffixBruttoBeitragBHV = New Tarifrechner.genLabelEUR
        Me.curBruttoBeitragBHV = New Tarifrechner.genNumericEdit
        Me.lblBruttoBeitragBHV = New Tarifrechner.genLabel
        Me.grpHauptwagnis = New Tarifrechner.genGroupBox
        Me.cmdShowProduktbeschreibung = New DevExpress.XtraEditors.SimpleButton
        Me.cmbHauptwagnis = New DevExpress.XtraEditors.LookUpEdit
        Me.objBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.menuSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.menuLoad = New DevExpress.XtraBars.BarLargeButtonItem
        Me.menuPrint = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdEditAnschreiben = New DevExpress.XtraBars.BarLargeButtonItem
        Me.menuReset = New DevExpress.XtraBars.BarLargeButtonItem
        Me.mnuTarif = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.infoHauptwagnis = New System.Windows.Forms.PictureBox
        Me.txtTarifbezeichnung = New Tarifrechner.genTextEdit
        Me.txtTarifabschnitt = New Tarifrechner.genTextEdit
        Me.lblTarifabschnitt = New Tarifrechner.genLabel
        Me.txtWagnisnummer = New Tarifrechner.genTextEdit
        Me.lblWagnisnummer = New Tarifrechner.genLabel
        Me.lblHauptwagnis = New Tarifrechner.genLabel
        Me.pg02Interessent = New DevExpress.XtraTab.XtraTabPage
        Me.objInteressent = New Tarifrechner.ucInteressent
        Me.pg03Versicherungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.objAllgemeineFragen = New Tarifrechner.ucAllgemeineFragenHaft
        Me.pg04Vorversicherung = New DevExpress.XtraTab.XtraTabPage
        Me.objVorversicherungenVorschaeden = New Tarifrechner.ucVorversicherungenVorschaeden
        Me.pg05Vertrieb = New DevExpress.XtraTab.XtraTabPage
        Me.objAnlagenauswahl = New Tarifrechner.ucHaftDokumente
        Me.grpDruck = New Tarifrechner.genGroupBox
        Me.optDruckprozess = New DevExpress.XtraEditors.RadioGroup
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.objVertrieb = New Tarifrechner.ucVertrieb
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objTabKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabKalkulation.SuspendLayout()
        Me.page01Firmenhaft.SuspendLayout()
        Me.page02Produkterw.SuspendLayout()
        Me.page03Deckungserw.SuspendLayout()
        Me.page04Umwelt.SuspendLayout()
        Me.page05ProdHaft.SuspendLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControlHaft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControlHaft.SuspendLayout()
        Me.pg01Kalkulation.SuspendLayout()
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpJahresbruttobeitraege.SuspendLayout()
        CType(Me.curBruttoBeitragGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoBeitragPrivateRisiken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoBeitragUHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoBeitragBHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpHauptwagnis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHauptwagnis.SuspendLayout()
        CType(Me.cmbHauptwagnis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoHauptwagnis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifbezeichnung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifabschnitt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisnummer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg02Interessent.SuspendLayout()
        Me.pg03Versicherungsumfang.SuspendLayout()
        Me.pg04Vorversicherung.SuspendLayout()
        Me.pg05Vertrieb.SuspendLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDruck.SuspendLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objToolTipController
        '
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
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
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(635, 64)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        ToolTipTitleItem1.Text = "ABC"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "def"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.objToolTipController.SetSuperTip(Me.PictureBox1, SuperToolTip1)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'cmdSearch
        '
        Me.cmdSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSearch.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdSearch.Appearance.Options.UseBackColor = True
        Me.cmdSearch.Appearance.Options.UseFont = True
        Me.cmdSearch.Appearance.Options.UseForeColor = True
        Me.cmdSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdSearch.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSearch.Location = New System.Drawing.Point(503, 135)
        Me.cmdSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(146, 20)
        Me.cmdSearch.TabIndex = 5
        Me.cmdSearch.TabStop = False
        Me.cmdSearch.Text = "Hauptwagnis suchen"
        '
        'objTabKalkulation
        '
        Me.objTabKalkulation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabKalkulation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulation.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabKalkulation.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.Appearance.Options.UseBackColor = True
        Me.objTabKalkulation.Appearance.Options.UseBorderColor = True
        Me.objTabKalkulation.Appearance.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.Header.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabKalkulation.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabKalkulation.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabKalkulation.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.objTabKalkulation.Location = New System.Drawing.Point(5, 181)
        Me.objTabKalkulation.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabKalkulation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabKalkulation.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabKalkulation.Name = "objTabKalkulation"
        Me.objTabKalkulation.SelectedTabPage = Me.page01Firmenhaft
        Me.objTabKalkulation.Size = New System.Drawing.Size(979, 445)
        Me.objTabKalkulation.TabIndex = 2
        Me.objTabKalkulation.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.page01Firmenhaft, Me.page02Produkterw, Me.page03Deckungserw, Me.page04Umwelt, Me.page05ProdHaft})
        Me.objTabKalkulation.TabStop = False
        '
        'page01Firmenhaft
        '
        Me.page01Firmenhaft.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.page01Firmenhaft.Appearance.PageClient.Options.UseBackColor = True
        Me.page01Firmenhaft.AutoScroll = True
        Me.page01Firmenhaft.Controls.Add(Me.objHaftVersicherungsumfang)
        Me.page01Firmenhaft.Name = "page01Firmenhaft"
        Me.page01Firmenhaft.Size = New System.Drawing.Size(974, 410)
        Me.page01Firmenhaft.Text = "Firmenkundenhaftpflicht"
        '
        'objHaftVersicherungsumfang
        '
        Me.objHaftVersicherungsumfang.AutoSize = True
        Me.objHaftVersicherungsumfang.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objHaftVersicherungsumfang.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objHaftVersicherungsumfang.BeitragssatzMischkalkulation = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objHaftVersicherungsumfang.DarfFilalien = False
        Me.objHaftVersicherungsumfang.Enabled = False
        Me.objHaftVersicherungsumfang.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objHaftVersicherungsumfang.HatWagnis2 = False
        Me.objHaftVersicherungsumfang.Innendienst = False
        Me.objHaftVersicherungsumfang.Location = New System.Drawing.Point(0, 5)
        Me.objHaftVersicherungsumfang.Name = "objHaftVersicherungsumfang"
        Me.objHaftVersicherungsumfang.Size = New System.Drawing.Size(949, 444)
        Me.objHaftVersicherungsumfang.TabIndex = 0
        '
        'page02Produkterw
        '
        Me.page02Produkterw.AutoScroll = True
        Me.page02Produkterw.Controls.Add(Me.objHaftDeckungskonzept)
        Me.page02Produkterw.FireScrollEventOnMouseWheel = True
        Me.page02Produkterw.Name = "page02Produkterw"
        Me.page02Produkterw.Size = New System.Drawing.Size(974, 410)
        Me.page02Produkterw.Text = "Produkterweiterungen"
        '
        'objHaftDeckungskonzept
        '
        Me.objHaftDeckungskonzept.AbweichendeArtBeitragsberechnung = False
        Me.objHaftDeckungskonzept.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objHaftDeckungskonzept.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objHaftDeckungskonzept.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objHaftDeckungskonzept.Loaded = True
        Me.objHaftDeckungskonzept.Location = New System.Drawing.Point(0, 8)
        Me.objHaftDeckungskonzept.Name = "objHaftDeckungskonzept"
        Me.objHaftDeckungskonzept.Risiko873200Verfuegbar = False
        Me.objHaftDeckungskonzept.Risiko873300Verfuegbar = False
        Me.objHaftDeckungskonzept.Risiko877000Verfuegbar = False
        Me.objHaftDeckungskonzept.Size = New System.Drawing.Size(944, 0)
        Me.objHaftDeckungskonzept.TabIndex = 0
        '
        'page03Deckungserw
        '
        Me.page03Deckungserw.AutoScroll = True
        Me.page03Deckungserw.Controls.Add(Me.objPanelDeckungserweiterungen)
        Me.page03Deckungserw.FireScrollEventOnMouseWheel = True
        Me.page03Deckungserw.Name = "page03Deckungserw"
        Me.page03Deckungserw.Size = New System.Drawing.Size(974, 410)
        Me.page03Deckungserw.Text = "Deckungserweiterungen"
        '
        'objPanelDeckungserweiterungen
        '
        Me.objPanelDeckungserweiterungen.AutoSize = True
        Me.objPanelDeckungserweiterungen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objPanelDeckungserweiterungen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objPanelDeckungserweiterungen.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objPanelDeckungserweiterungen.HatAusschlandsschäden = False
        Me.objPanelDeckungserweiterungen.Location = New System.Drawing.Point(0, 5)
        Me.objPanelDeckungserweiterungen.Name = "objPanelDeckungserweiterungen"
        Me.objPanelDeckungserweiterungen.Size = New System.Drawing.Size(949, 445)
        Me.objPanelDeckungserweiterungen.TabIndex = 0
        '
        'page04Umwelt
        '
        Me.page04Umwelt.AutoScroll = True
        Me.page04Umwelt.Controls.Add(Me.objUHVUSVVersicherungsumfang)
        Me.page04Umwelt.FireScrollEventOnMouseWheel = True
        Me.page04Umwelt.Name = "page04Umwelt"
        Me.page04Umwelt.Size = New System.Drawing.Size(974, 410)
        Me.page04Umwelt.Text = "UHV/USV"
        '
        'objUHVUSVVersicherungsumfang
        '
        Me.objUHVUSVVersicherungsumfang.AutoSize = True
        Me.objUHVUSVVersicherungsumfang.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objUHVUSVVersicherungsumfang.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objUHVUSVVersicherungsumfang.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objUHVUSVVersicherungsumfang.Location = New System.Drawing.Point(0, 5)
        Me.objUHVUSVVersicherungsumfang.ManuellerBS = False
        Me.objUHVUSVVersicherungsumfang.Name = "objUHVUSVVersicherungsumfang"
        Me.objUHVUSVVersicherungsumfang.RisikoZuschlagSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objUHVUSVVersicherungsumfang.Size = New System.Drawing.Size(949, 1289)
        Me.objUHVUSVVersicherungsumfang.SonderNachlassSatz = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objUHVUSVVersicherungsumfang.TabIndex = 0
        Me.objUHVUSVVersicherungsumfang.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        '
        'page05ProdHaft
        '
        Me.page05ProdHaft.AutoScroll = True
        Me.page05ProdHaft.Controls.Add(Me.objPanelProdukthaftpflicht)
        Me.page05ProdHaft.FireScrollEventOnMouseWheel = True
        Me.page05ProdHaft.Name = "page05ProdHaft"
        Me.page05ProdHaft.PageVisible = False
        Me.page05ProdHaft.Size = New System.Drawing.Size(974, 410)
        Me.page05ProdHaft.Text = "Produkthaftpflicht"
        '
        'objPanelProdukthaftpflicht
        '
        Me.objPanelProdukthaftpflicht.AutoSize = True
        Me.objPanelProdukthaftpflicht.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objPanelProdukthaftpflicht.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objPanelProdukthaftpflicht.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objPanelProdukthaftpflicht.Grundversicherungssumme = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objPanelProdukthaftpflicht.Location = New System.Drawing.Point(0, 5)
        Me.objPanelProdukthaftpflicht.Name = "objPanelProdukthaftpflicht"
        Me.objPanelProdukthaftpflicht.Size = New System.Drawing.Size(949, 794)
        Me.objPanelProdukthaftpflicht.TabIndex = 0
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(704, 120)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup1"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup3.ExpandButtonVisible = True
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup3.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(704, 120)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup1"
        '
        'tabControlHaft
        '
        Me.tabControlHaft.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControlHaft.Appearance.BackColor = System.Drawing.Color.White
        Me.tabControlHaft.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.Appearance.Options.UseBackColor = True
        Me.tabControlHaft.Appearance.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabControlHaft.AppearancePage.Header.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.Header.Options.UseForeColor = True
        Me.tabControlHaft.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Transparent
        Me.tabControlHaft.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tabControlHaft.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabControlHaft.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabControlHaft.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.tabControlHaft.AppearancePage.PageClient.Options.UseBackColor = True
        Me.tabControlHaft.AppearancePage.PageClient.Options.UseFont = True
        Me.tabControlHaft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tabControlHaft.Location = New System.Drawing.Point(6, 41)
        Me.tabControlHaft.LookAndFeel.SkinName = "Rentador"
        Me.tabControlHaft.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabControlHaft.Margin = New System.Windows.Forms.Padding(0)
        Me.tabControlHaft.Name = "tabControlHaft"
        Me.tabControlHaft.SelectedTabPage = Me.pg01Kalkulation
        Me.tabControlHaft.Size = New System.Drawing.Size(994, 654)
        Me.tabControlHaft.TabIndex = 3
        Me.tabControlHaft.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pg01Kalkulation, Me.pg02Interessent, Me.pg03Versicherungsumfang, Me.pg04Vorversicherung, Me.pg05Vertrieb})
        '
        'pg01Kalkulation
        '
        Me.pg01Kalkulation.Controls.Add(Me.grpJahresbruttobeitraege)
        Me.pg01Kalkulation.Controls.Add(Me.grpHauptwagnis)
        Me.pg01Kalkulation.Controls.Add(Me.objTabKalkulation)
        Me.pg01Kalkulation.FireScrollEventOnMouseWheel = True
        Me.pg01Kalkulation.Margin = New System.Windows.Forms.Padding(0)
        Me.pg01Kalkulation.Name = "pg01Kalkulation"
        Me.pg01Kalkulation.Size = New System.Drawing.Size(989, 619)
        Me.pg01Kalkulation.Text = "Kalkulation"
        '
        'grpJahresbruttobeitraege
        '
        Me.grpJahresbruttobeitraege.AktivesPanel = True
        Me.grpJahresbruttobeitraege.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpJahresbruttobeitraege.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpJahresbruttobeitraege.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpJahresbruttobeitraege.Appearance.Options.UseBackColor = True
        Me.grpJahresbruttobeitraege.Appearance.Options.UseBorderColor = True
        Me.grpJahresbruttobeitraege.Appearance.Options.UseFont = True
        Me.grpJahresbruttobeitraege.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpJahresbruttobeitraege.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpJahresbruttobeitraege.AppearanceCaption.Options.UseFont = True
        Me.grpJahresbruttobeitraege.AppearanceCaption.Options.UseForeColor = True
        Me.grpJahresbruttobeitraege.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragGesamt)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoBeitragGesamt)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragGesamt)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragPrivateRisiken)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoBeitragPrivateRisiken)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragPrivateRisiken)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragUHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoBeitragUHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragUHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Label = "Jahresbruttobeiträge"
        Me.grpJahresbruttobeitraege.Location = New System.Drawing.Point(671, 5)
        Me.grpJahresbruttobeitraege.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpJahresbruttobeitraege.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpJahresbruttobeitraege.Margin = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Name = "grpJahresbruttobeitraege"
        Me.grpJahresbruttobeitraege.Padding = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Size = New System.Drawing.Size(313, 162)
        Me.grpJahresbruttobeitraege.TabIndex = 1
        '
        'suffixBruttoBeitragGesamt
        '
        Me.suffixBruttoBeitragGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBruttoBeitragGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragGesamt.Location = New System.Drawing.Point(236, 132)
        Me.suffixBruttoBeitragGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragGesamt.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragGesamt.Name = "suffixBruttoBeitragGesamt"
        Me.suffixBruttoBeitragGesamt.Size = New System.Drawing.Size(9, 14)
        Me.suffixBruttoBeitragGesamt.TabIndex = 32
        Me.suffixBruttoBeitragGesamt.Text = "€"
        '
        'curBruttoBeitragGesamt
        '
        Me.curBruttoBeitragGesamt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragGesamt.EditValue = ""
        Me.curBruttoBeitragGesamt.Fehlermeldung = Nothing
        Me.curBruttoBeitragGesamt.HideValueByDisabling = False
        Me.curBruttoBeitragGesamt.IsError = False
        Me.curBruttoBeitragGesamt.IsPflichtfeld = False
        Me.curBruttoBeitragGesamt.IsReadOnly = True
        Me.curBruttoBeitragGesamt.KillValueByDisabling = True
        Me.curBruttoBeitragGesamt.Location = New System.Drawing.Point(152, 127)
        Me.curBruttoBeitragGesamt.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoBeitragGesamt.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoBeitragGesamt.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragGesamt.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoBeitragGesamt.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoBeitragGesamt.Name = "curBruttoBeitragGesamt"
        Me.curBruttoBeitragGesamt.NullByDisabled = True
        Me.curBruttoBeitragGesamt.NumericFormat = "n2"
        Me.curBruttoBeitragGesamt.Precision = 2
        Me.curBruttoBeitragGesamt.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoBeitragGesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curBruttoBeitragGesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragGesamt.Properties.Appearance.Options.UseFont = True
        Me.curBruttoBeitragGesamt.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoBeitragGesamt.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoBeitragGesamt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoBeitragGesamt.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoBeitragGesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoBeitragGesamt.Properties.AutoHeight = False
        Me.curBruttoBeitragGesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttoBeitragGesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoBeitragGesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoBeitragGesamt.Properties.ReadOnly = True
        Me.curBruttoBeitragGesamt.Round1000 = False
        Me.curBruttoBeitragGesamt.ShowErrorMsg = True
        Me.curBruttoBeitragGesamt.ShowZeroValue = False
        Me.curBruttoBeitragGesamt.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoBeitragGesamt.TabIndex = 31
        Me.curBruttoBeitragGesamt.TabStop = False
        '
        'lblBruttoBeitragGesamt
        '
        Me.lblBruttoBeitragGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttoBeitragGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragGesamt.Location = New System.Drawing.Point(17, 133)
        Me.lblBruttoBeitragGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragGesamt.Name = "lblBruttoBeitragGesamt"
        Me.lblBruttoBeitragGesamt.Size = New System.Drawing.Size(56, 16)
        Me.lblBruttoBeitragGesamt.TabIndex = 30
        Me.lblBruttoBeitragGesamt.Text = "Gesamt"
        '
        'suffixBruttoBeitragPrivateRisiken
        '
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBruttoBeitragPrivateRisiken.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragPrivateRisiken.Location = New System.Drawing.Point(236, 100)
        Me.suffixBruttoBeitragPrivateRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragPrivateRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragPrivateRisiken.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragPrivateRisiken.Name = "suffixBruttoBeitragPrivateRisiken"
        Me.suffixBruttoBeitragPrivateRisiken.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragPrivateRisiken.TabIndex = 29
        Me.suffixBruttoBeitragPrivateRisiken.Text = "€"
        '
        'curBruttoBeitragPrivateRisiken
        '
        Me.curBruttoBeitragPrivateRisiken.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragPrivateRisiken.EditValue = ""
        Me.curBruttoBeitragPrivateRisiken.Fehlermeldung = Nothing
        Me.curBruttoBeitragPrivateRisiken.HideValueByDisabling = False
        Me.curBruttoBeitragPrivateRisiken.IsError = False
        Me.curBruttoBeitragPrivateRisiken.IsPflichtfeld = False
        Me.curBruttoBeitragPrivateRisiken.IsReadOnly = True
        Me.curBruttoBeitragPrivateRisiken.KillValueByDisabling = True
        Me.curBruttoBeitragPrivateRisiken.Location = New System.Drawing.Point(152, 95)
        Me.curBruttoBeitragPrivateRisiken.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoBeitragPrivateRisiken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoBeitragPrivateRisiken.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragPrivateRisiken.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoBeitragPrivateRisiken.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoBeitragPrivateRisiken.Name = "curBruttoBeitragPrivateRisiken"
        Me.curBruttoBeitragPrivateRisiken.NullByDisabled = True
        Me.curBruttoBeitragPrivateRisiken.NumericFormat = "n2"
        Me.curBruttoBeitragPrivateRisiken.Precision = 2
        Me.curBruttoBeitragPrivateRisiken.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.Options.UseFont = True
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoBeitragPrivateRisiken.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoBeitragPrivateRisiken.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoBeitragPrivateRisiken.Properties.AutoHeight = False
        Me.curBruttoBeitragPrivateRisiken.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttoBeitragPrivateRisiken.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoBeitragPrivateRisiken.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoBeitragPrivateRisiken.Properties.ReadOnly = True
        Me.curBruttoBeitragPrivateRisiken.Round1000 = False
        Me.curBruttoBeitragPrivateRisiken.ShowErrorMsg = True
        Me.curBruttoBeitragPrivateRisiken.ShowZeroValue = False
        Me.curBruttoBeitragPrivateRisiken.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoBeitragPrivateRisiken.TabIndex = 28
        Me.curBruttoBeitragPrivateRisiken.TabStop = False
        '
        'lblBruttoBeitragPrivateRisiken
        '
        Me.lblBruttoBeitragPrivateRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragPrivateRisiken.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragPrivateRisiken.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragPrivateRisiken.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttoBeitragPrivateRisiken.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragPrivateRisiken.Location = New System.Drawing.Point(17, 101)
        Me.lblBruttoBeitragPrivateRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragPrivateRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragPrivateRisiken.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragPrivateRisiken.Name = "lblBruttoBeitragPrivateRisiken"
        Me.lblBruttoBeitragPrivateRisiken.Size = New System.Drawing.Size(100, 16)
        Me.lblBruttoBeitragPrivateRisiken.TabIndex = 27
        Me.lblBruttoBeitragPrivateRisiken.Text = "Private Risiken"
        '
        'suffixBruttoBeitragUHV
        '
        Me.suffixBruttoBeitragUHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragUHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragUHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragUHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBruttoBeitragUHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragUHV.Location = New System.Drawing.Point(236, 68)
        Me.suffixBruttoBeitragUHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragUHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragUHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragUHV.Name = "suffixBruttoBeitragUHV"
        Me.suffixBruttoBeitragUHV.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragUHV.TabIndex = 26
        Me.suffixBruttoBeitragUHV.Text = "€"
        '
        'curBruttoBeitragUHV
        '
        Me.curBruttoBeitragUHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragUHV.EditValue = ""
        Me.curBruttoBeitragUHV.Fehlermeldung = Nothing
        Me.curBruttoBeitragUHV.HideValueByDisabling = False
        Me.curBruttoBeitragUHV.IsError = False
        Me.curBruttoBeitragUHV.IsPflichtfeld = False
        Me.curBruttoBeitragUHV.IsReadOnly = True
        Me.curBruttoBeitragUHV.KillValueByDisabling = True
        Me.curBruttoBeitragUHV.Location = New System.Drawing.Point(152, 63)
        Me.curBruttoBeitragUHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoBeitragUHV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoBeitragUHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragUHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoBeitragUHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoBeitragUHV.Name = "curBruttoBeitragUHV"
        Me.curBruttoBeitragUHV.NullByDisabled = True
        Me.curBruttoBeitragUHV.NumericFormat = "n2"
        Me.curBruttoBeitragUHV.Precision = 2
        Me.curBruttoBeitragUHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoBeitragUHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragUHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragUHV.Properties.Appearance.Options.UseFont = True
        Me.curBruttoBeitragUHV.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoBeitragUHV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoBeitragUHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoBeitragUHV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoBeitragUHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoBeitragUHV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoBeitragUHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoBeitragUHV.Properties.AutoHeight = False
        Me.curBruttoBeitragUHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttoBeitragUHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoBeitragUHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoBeitragUHV.Properties.ReadOnly = True
        Me.curBruttoBeitragUHV.Round1000 = False
        Me.curBruttoBeitragUHV.ShowErrorMsg = True
        Me.curBruttoBeitragUHV.ShowZeroValue = False
        Me.curBruttoBeitragUHV.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoBeitragUHV.TabIndex = 25
        Me.curBruttoBeitragUHV.TabStop = False
        '
        'lblBruttoBeitragUHV
        '
        Me.lblBruttoBeitragUHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragUHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragUHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragUHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttoBeitragUHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragUHV.Location = New System.Drawing.Point(17, 69)
        Me.lblBruttoBeitragUHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragUHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragUHV.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragUHV.Name = "lblBruttoBeitragUHV"
        Me.lblBruttoBeitragUHV.Size = New System.Drawing.Size(100, 16)
        Me.lblBruttoBeitragUHV.TabIndex = 24
        Me.lblBruttoBeitragUHV.Text = "UHV / USV"
        '
        'suffixBruttoBeitragBHV
        '
        Me.suffixBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragBHV.Location = New System.Drawing.Point(236, 36)
        Me.suffixBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragBHV.Name = "suffixBruttoBeitragBHV"
        Me.suffixBruttoBeitragBHV.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragBHV.TabIndex = 23
        Me.suffixBruttoBeitragBHV.Text = "€"
        '
        'curBruttoBeitragBHV
        '
        Me.curBruttoBeitragBHV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragBHV.EditValue = ""
        Me.curBruttoBeitragBHV.Fehlermeldung = Nothing
        Me.curBruttoBeitragBHV.HideValueByDisabling = False
        Me.curBruttoBeitragBHV.IsError = False
        Me.curBruttoBeitragBHV.IsPflichtfeld = False
        Me.curBruttoBeitragBHV.IsReadOnly = True
        Me.curBruttoBeitragBHV.KillValueByDisabling = True
        Me.curBruttoBeitragBHV.Location = New System.Drawing.Point(152, 31)
        Me.curBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoBeitragBHV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoBeitragBHV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoBeitragBHV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoBeitragBHV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoBeitragBHV.Name = "curBruttoBeitragBHV"
        Me.curBruttoBeitragBHV.NullByDisabled = True
        Me.curBruttoBeitragBHV.NumericFormat = "n2"
        Me.curBruttoBeitragBHV.Precision = 2
        Me.curBruttoBeitragBHV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoBeitragBHV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragBHV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragBHV.Properties.Appearance.Options.UseFont = True
        Me.curBruttoBeitragBHV.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoBeitragBHV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoBeitragBHV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoBeitragBHV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoBeitragBHV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoBeitragBHV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoBeitragBHV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoBeitragBHV.Properties.AutoHeight = False
        Me.curBruttoBeitragBHV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttoBeitragBHV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoBeitragBHV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoBeitragBHV.Properties.ReadOnly = True
        Me.curBruttoBeitragBHV.Round1000 = False
        Me.curBruttoBeitragBHV.ShowErrorMsg = True
        Me.curBruttoBeitragBHV.ShowZeroValue = False
        Me.curBruttoBeitragBHV.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoBeitragBHV.TabIndex = 22
        Me.curBruttoBeitragBHV.TabStop = False
        '
        'lblBruttoBeitragBHV
        '
        Me.lblBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragBHV.Location = New System.Drawing.Point(17, 37)
        Me.lblBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragBHV.Name = "lblBruttoBeitragBHV"
        Me.lblBruttoBeitragBHV.Size = New System.Drawing.Size(51, 16)
        Me.lblBruttoBeitragBHV.TabIndex = 0
        Me.lblBruttoBeitragBHV.Text = "BHV"
        '
        'grpHauptwagnis
        '
        Me.grpHauptwagnis.AktivesPanel = True
        Me.grpHauptwagnis.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpHauptwagnis.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpHauptwagnis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpHauptwagnis.Appearance.Options.UseBackColor = True
        Me.grpHauptwagnis.Appearance.Options.UseBorderColor = True
        Me.grpHauptwagnis.Appearance.Options.UseFont = True
        Me.grpHauptwagnis.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHauptwagnis.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpHauptwagnis.AppearanceCaption.Options.UseFont = True
        Me.grpHauptwagnis.AppearanceCaption.Options.UseForeColor = True
        Me.grpHauptwagnis.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpHauptwagnis.Controls.Add(Me.PictureBox1)
        Me.grpHauptwagnis.Controls.Add(Me.cmdShowProduktbeschreibung)
        Me.grpHauptwagnis.Controls.Add(Me.cmbHauptwagnis)
        Me.grpHauptwagnis.Controls.Add(Me.infoHauptwagnis)
        Me.grpHauptwagnis.Controls.Add(Me.txtTarifbezeichnung)
        Me.grpHauptwagnis.Controls.Add(Me.txtTarifabschnitt)
        Me.grpHauptwagnis.Controls.Add(Me.lblTarifabschnitt)
        Me.grpHauptwagnis.Controls.Add(Me.txtWagnisnummer)
        Me.grpHauptwagnis.Controls.Add(Me.cmdSearch)
        Me.grpHauptwagnis.Controls.Add(Me.lblWagnisnummer)
        Me.grpHauptwagnis.Controls.Add(Me.lblHauptwagnis)
        Me.grpHauptwagnis.Label = "Hauptwagnis"
        Me.grpHauptwagnis.Location = New System.Drawing.Point(5, 5)
        Me.grpHauptwagnis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpHauptwagnis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpHauptwagnis.Margin = New System.Windows.Forms.Padding(5)
        Me.grpHauptwagnis.Name = "grpHauptwagnis"
        Me.grpHauptwagnis.Padding = New System.Windows.Forms.Padding(5)
        Me.grpHauptwagnis.Size = New System.Drawing.Size(656, 162)
        Me.grpHauptwagnis.TabIndex = 0
        '
        'cmdShowProduktbeschreibung
        '
        Me.cmdShowProduktbeschreibung.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdShowProduktbeschreibung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdShowProduktbeschreibung.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdShowProduktbeschreibung.Appearance.Options.UseBackColor = True
        Me.cmdShowProduktbeschreibung.Appearance.Options.UseFont = True
        Me.cmdShowProduktbeschreibung.Appearance.Options.UseForeColor = True
        Me.cmdShowProduktbeschreibung.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdShowProduktbeschreibung.Enabled = False
        Me.cmdShowProduktbeschreibung.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdShowProduktbeschreibung.Location = New System.Drawing.Point(230, 64)
        Me.cmdShowProduktbeschreibung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdShowProduktbeschreibung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdShowProduktbeschreibung.Name = "cmdShowProduktbeschreibung"
        Me.cmdShowProduktbeschreibung.Size = New System.Drawing.Size(214, 20)
        Me.cmdShowProduktbeschreibung.TabIndex = 11
        Me.cmdShowProduktbeschreibung.TabStop = False
        Me.cmdShowProduktbeschreibung.Text = "Produktbeschreibung anzeigen"
        '
        'cmbHauptwagnis
        '
        Me.cmbHauptwagnis.Location = New System.Drawing.Point(137, 31)
        Me.cmbHauptwagnis.MenuManager = Me.objBarManager
        Me.cmbHauptwagnis.Name = "cmbHauptwagnis"
        Me.cmbHauptwagnis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.Appearance.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AutoHeight = False
        Me.cmbHauptwagnis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbHauptwagnis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHauptwagnis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbHauptwagnis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbHauptwagnis.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbHauptwagnis.Properties.ValidateOnEnterKey = True
        Me.cmbHauptwagnis.Size = New System.Drawing.Size(458, 25)
        Me.cmbHauptwagnis.TabIndex = 1
        '
        'objBarManager
        '
        Me.objBarManager.AllowCustomization = False
        Me.objBarManager.AllowMoveBarOnToolbar = False
        Me.objBarManager.AllowQuickCustomization = False
        Me.objBarManager.AllowShowToolbarsPopup = False
        Me.objBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.objBarManager.Controller = Me.BarAndDockingController1
        Me.objBarManager.DockControls.Add(Me.barDockControlTop)
        Me.objBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.objBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.objBarManager.DockControls.Add(Me.barDockControlRight)
        Me.objBarManager.Form = Me
        Me.objBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menuLoad, Me.menuSave, Me.menuPrint, Me.menuReset, Me.mnuTarif, Me.cmdEditAnschreiben})
        Me.objBarManager.MaxItemId = 6
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseFont = True
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menuSave), New DevExpress.XtraBars.LinkPersistInfo(Me.menuLoad), New DevExpress.XtraBars.LinkPersistInfo(Me.menuPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditAnschreiben, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menuReset, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTarif, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'menuSave
        '
        Me.menuSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuSave.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuSave.Appearance.Options.UseBackColor = True
        Me.menuSave.Appearance.Options.UseBorderColor = True
        Me.menuSave.Appearance.Options.UseFont = True
        Me.menuSave.Appearance.Options.UseForeColor = True
        Me.menuSave.Caption = "Speichern"
        Me.menuSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuSave.Id = 1
        Me.menuSave.LargeGlyph = CType(resources.GetObject("menuSave.LargeGlyph"), System.Drawing.Image)
        Me.menuSave.Name = "menuSave"
        '
        'menuLoad
        '
        Me.menuLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.menuLoad.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.menuLoad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuLoad.Appearance.Options.UseBackColor = True
        Me.menuLoad.Appearance.Options.UseFont = True
        Me.menuLoad.Appearance.Options.UseForeColor = True
        Me.menuLoad.Caption = "Laden"
        Me.menuLoad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuLoad.Id = 0
        Me.menuLoad.LargeGlyph = CType(resources.GetObject("menuLoad.LargeGlyph"), System.Drawing.Image)
        Me.menuLoad.Name = "menuLoad"
        '
        'menuPrint
        '
        Me.menuPrint.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuPrint.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuPrint.Appearance.Options.UseFont = True
        Me.menuPrint.Appearance.Options.UseForeColor = True
        Me.menuPrint.Caption = "Drucken"
        Me.menuPrint.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuPrint.Id = 2
        Me.menuPrint.LargeGlyph = CType(resources.GetObject("menuPrint.LargeGlyph"), System.Drawing.Image)
        Me.menuPrint.Name = "menuPrint"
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
        Me.cmdEditAnschreiben.Id = 5
        Me.cmdEditAnschreiben.LargeGlyph = CType(resources.GetObject("cmdEditAnschreiben.LargeGlyph"), System.Drawing.Image)
        Me.cmdEditAnschreiben.Name = "cmdEditAnschreiben"
        '
        'menuReset
        '
        Me.menuReset.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.menuReset.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.menuReset.Appearance.Options.UseFont = True
        Me.menuReset.Appearance.Options.UseForeColor = True
        Me.menuReset.Caption = "Zurücksetzen"
        Me.menuReset.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.menuReset.Id = 3
        Me.menuReset.LargeGlyph = CType(resources.GetObject("menuReset.LargeGlyph"), System.Drawing.Image)
        Me.menuReset.Name = "menuReset"
        '
        'mnuTarif
        '
        Me.mnuTarif.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.mnuTarif.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.mnuTarif.Appearance.Options.UseFont = True
        Me.mnuTarif.Appearance.Options.UseForeColor = True
        Me.mnuTarif.Caption = "Tarif"
        Me.mnuTarif.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Bottom
        Me.mnuTarif.Enabled = False
        Me.mnuTarif.Id = 4
        Me.mnuTarif.LargeGlyph = CType(resources.GetObject("mnuTarif.LargeGlyph"), System.Drawing.Image)
        Me.mnuTarif.Name = "mnuTarif"
        Me.mnuTarif.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1006, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 699)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1006, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 673)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1006, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 673)
        '
        'infoHauptwagnis
        '
        Me.infoHauptwagnis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoHauptwagnis.Image = CType(resources.GetObject("infoHauptwagnis.Image"), System.Drawing.Image)
        Me.infoHauptwagnis.Location = New System.Drawing.Point(635, 18)
        Me.infoHauptwagnis.Margin = New System.Windows.Forms.Padding(0)
        Me.infoHauptwagnis.Name = "infoHauptwagnis"
        Me.infoHauptwagnis.Size = New System.Drawing.Size(14, 14)
        Me.infoHauptwagnis.TabIndex = 10
        Me.infoHauptwagnis.TabStop = False
        Me.infoHauptwagnis.Visible = False
        '
        'txtTarifbezeichnung
        '
        Me.txtTarifbezeichnung.Fehlermeldung = Nothing
        Me.txtTarifbezeichnung.HideValueByDisabling = True
        Me.txtTarifbezeichnung.IsError = False
        Me.txtTarifbezeichnung.IsPflichtfeld = False
        Me.txtTarifbezeichnung.IsReadOnly = True
        Me.txtTarifbezeichnung.KillValueByDisabling = False
        Me.txtTarifbezeichnung.Location = New System.Drawing.Point(230, 95)
        Me.txtTarifbezeichnung.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtTarifbezeichnung.Name = "txtTarifbezeichnung"
        Me.txtTarifbezeichnung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifbezeichnung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTarifbezeichnung.Properties.Appearance.Options.UseFont = True
        Me.txtTarifbezeichnung.Properties.Appearance.Options.UseForeColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTarifbezeichnung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTarifbezeichnung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifbezeichnung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTarifbezeichnung.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTarifbezeichnung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTarifbezeichnung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTarifbezeichnung.Properties.AutoHeight = False
        Me.txtTarifbezeichnung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTarifbezeichnung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTarifbezeichnung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTarifbezeichnung.Properties.ReadOnly = True
        Me.txtTarifbezeichnung.Size = New System.Drawing.Size(365, 25)
        Me.txtTarifbezeichnung.TabIndex = 8
        Me.txtTarifbezeichnung.TabStop = False
        '
        'txtTarifabschnitt
        '
        Me.txtTarifabschnitt.EditValue = ""
        Me.txtTarifabschnitt.Fehlermeldung = Nothing
        Me.txtTarifabschnitt.HideValueByDisabling = True
        Me.txtTarifabschnitt.IsError = False
        Me.txtTarifabschnitt.IsPflichtfeld = False
        Me.txtTarifabschnitt.IsReadOnly = True
        Me.txtTarifabschnitt.KillValueByDisabling = False
        Me.txtTarifabschnitt.Location = New System.Drawing.Point(137, 95)
        Me.txtTarifabschnitt.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtTarifabschnitt.Name = "txtTarifabschnitt"
        Me.txtTarifabschnitt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifabschnitt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTarifabschnitt.Properties.Appearance.Options.UseFont = True
        Me.txtTarifabschnitt.Properties.Appearance.Options.UseForeColor = True
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTarifabschnitt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTarifabschnitt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifabschnitt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTarifabschnitt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTarifabschnitt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTarifabschnitt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTarifabschnitt.Properties.AutoHeight = False
        Me.txtTarifabschnitt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTarifabschnitt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtTarifabschnitt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTarifabschnitt.Properties.ReadOnly = True
        Me.txtTarifabschnitt.Size = New System.Drawing.Size(80, 25)
        Me.txtTarifabschnitt.TabIndex = 7
        Me.txtTarifabschnitt.TabStop = False
        '
        'lblTarifabschnitt
        '
        Me.lblTarifabschnitt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblTarifabschnitt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTarifabschnitt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTarifabschnitt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTarifabschnitt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTarifabschnitt.Location = New System.Drawing.Point(17, 101)
        Me.lblTarifabschnitt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTarifabschnitt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTarifabschnitt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblTarifabschnitt.Name = "lblTarifabschnitt"
        Me.lblTarifabschnitt.Size = New System.Drawing.Size(100, 16)
        Me.lblTarifabschnitt.TabIndex = 6
        Me.lblTarifabschnitt.Text = "Tarifabschnitt"
        '
        'txtWagnisnummer
        '
        Me.txtWagnisnummer.EditValue = ""
        Me.txtWagnisnummer.Fehlermeldung = Nothing
        Me.txtWagnisnummer.HideValueByDisabling = True
        Me.txtWagnisnummer.IsError = False
        Me.txtWagnisnummer.IsPflichtfeld = False
        Me.txtWagnisnummer.IsReadOnly = True
        Me.txtWagnisnummer.KillValueByDisabling = False
        Me.txtWagnisnummer.Location = New System.Drawing.Point(137, 63)
        Me.txtWagnisnummer.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtWagnisnummer.Name = "txtWagnisnummer"
        Me.txtWagnisnummer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtWagnisnummer.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisnummer.Properties.Appearance.Options.UseFont = True
        Me.txtWagnisnummer.Properties.Appearance.Options.UseForeColor = True
        Me.txtWagnisnummer.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtWagnisnummer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtWagnisnummer.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisnummer.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtWagnisnummer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtWagnisnummer.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtWagnisnummer.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtWagnisnummer.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisnummer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtWagnisnummer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisnummer.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtWagnisnummer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtWagnisnummer.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtWagnisnummer.Properties.AutoHeight = False
        Me.txtWagnisnummer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWagnisnummer.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtWagnisnummer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWagnisnummer.Properties.ReadOnly = True
        Me.txtWagnisnummer.Size = New System.Drawing.Size(80, 25)
        Me.txtWagnisnummer.TabIndex = 4
        Me.txtWagnisnummer.TabStop = False
        '
        'lblWagnisnummer
        '
        Me.lblWagnisnummer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblWagnisnummer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWagnisnummer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWagnisnummer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblWagnisnummer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWagnisnummer.Location = New System.Drawing.Point(17, 69)
        Me.lblWagnisnummer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWagnisnummer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWagnisnummer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWagnisnummer.Name = "lblWagnisnummer"
        Me.lblWagnisnummer.Size = New System.Drawing.Size(100, 16)
        Me.lblWagnisnummer.TabIndex = 3
        Me.lblWagnisnummer.Text = "Wagnisnummer"
        '
        'lblHauptwagnis
        '
        Me.lblHauptwagnis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHauptwagnis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHauptwagnis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHauptwagnis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHauptwagnis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHauptwagnis.Location = New System.Drawing.Point(17, 37)
        Me.lblHauptwagnis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHauptwagnis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHauptwagnis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHauptwagnis.Name = "lblHauptwagnis"
        Me.lblHauptwagnis.Size = New System.Drawing.Size(100, 16)
        Me.lblHauptwagnis.TabIndex = 0
        Me.lblHauptwagnis.Text = "Betriebsart"
        '
        'pg02Interessent
        '
        Me.pg02Interessent.AutoScroll = True
        Me.pg02Interessent.Controls.Add(Me.objInteressent)
        Me.pg02Interessent.Name = "pg02Interessent"
        Me.pg02Interessent.Size = New System.Drawing.Size(989, 619)
        Me.pg02Interessent.Text = "Interessent"
        '
        'objInteressent
        '
        Me.objInteressent.AutoSize = True
        Me.objInteressent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objInteressent.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objInteressent.InteressentAusDatenbank = False
        Me.objInteressent.InteressentenVerwaltung = False
        Me.objInteressent.IsPrivat = False
        Me.objInteressent.IsVerein = False
        Me.objInteressent.Location = New System.Drawing.Point(5, 5)
        Me.objInteressent.Name = "objInteressent"
        Me.objInteressent.Size = New System.Drawing.Size(949, 1053)
        Me.objInteressent.TabIndex = 0
        '
        'pg03Versicherungsumfang
        '
        Me.pg03Versicherungsumfang.AutoScroll = True
        Me.pg03Versicherungsumfang.Controls.Add(Me.objAllgemeineFragen)
        Me.pg03Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.pg03Versicherungsumfang.Name = "pg03Versicherungsumfang"
        Me.pg03Versicherungsumfang.Size = New System.Drawing.Size(989, 619)
        Me.pg03Versicherungsumfang.Text = "Versicherungsumfang/Betrieb"
        '
        'objAllgemeineFragen
        '
        Me.objAllgemeineFragen.AnzBoote = 1
        Me.objAllgemeineFragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objAllgemeineFragen.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAllgemeineFragen.HatAllgemeineAngaben = False
        Me.objAllgemeineFragen.HatBoote = False
        Me.objAllgemeineFragen.HatFilialen = False
        Me.objAllgemeineFragen.HatJagd = False
        Me.objAllgemeineFragen.HatProdukthaft = False
        Me.objAllgemeineFragen.HatRisikoanschrift = False
        Me.objAllgemeineFragen.HatSubunternehmer = False
        Me.objAllgemeineFragen.HatUmweltrisiken = False
        Me.objAllgemeineFragen.HatVereinbarungen = False
        Me.objAllgemeineFragen.Location = New System.Drawing.Point(5, 5)
        Me.objAllgemeineFragen.Name = "objAllgemeineFragen"
        Me.objAllgemeineFragen.Size = New System.Drawing.Size(944, 1463)
        Me.objAllgemeineFragen.TabIndex = 0
        '
        'pg04Vorversicherung
        '
        Me.pg04Vorversicherung.AutoScroll = True
        Me.pg04Vorversicherung.Controls.Add(Me.objVorversicherungenVorschaeden)
        Me.pg04Vorversicherung.FireScrollEventOnMouseWheel = True
        Me.pg04Vorversicherung.Name = "pg04Vorversicherung"
        Me.pg04Vorversicherung.Size = New System.Drawing.Size(989, 619)
        Me.pg04Vorversicherung.Text = "Vorversicherung/Vorschäden"
        '
        'objVorversicherungenVorschaeden
        '
        Me.objVorversicherungenVorschaeden.AutoSize = True
        Me.objVorversicherungenVorschaeden.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVorversicherungenVorschaeden.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objVorversicherungenVorschaeden.Location = New System.Drawing.Point(5, 5)
        Me.objVorversicherungenVorschaeden.Name = "objVorversicherungenVorschaeden"
        Me.objVorversicherungenVorschaeden.Size = New System.Drawing.Size(949, 426)
        Me.objVorversicherungenVorschaeden.TabIndex = 0
        '
        'pg05Vertrieb
        '
        Me.pg05Vertrieb.AutoScroll = True
        Me.pg05Vertrieb.Controls.Add(Me.objAnlagenauswahl)
        Me.pg05Vertrieb.Controls.Add(Me.grpDruck)
        Me.pg05Vertrieb.Controls.Add(Me.objVertrieb)
        Me.pg05Vertrieb.FireScrollEventOnMouseWheel = True
        Me.pg05Vertrieb.Name = "pg05Vertrieb"
        Me.pg05Vertrieb.Size = New System.Drawing.Size(989, 619)
        Me.pg05Vertrieb.Text = "Druckauswahl"
        '
        'objAnlagenauswahl
        '
        Me.objAnlagenauswahl.Antrag = False
        Me.objAnlagenauswahl.AnzDocs = 0
        Me.objAnlagenauswahl.AutoSize = True
        Me.objAnlagenauswahl.BackColor = System.Drawing.Color.Transparent
        Me.objAnlagenauswahl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAnlagenauswahl.Gewässerschaden = False
        Me.objAnlagenauswahl.HatErwProdHaft = False
        Me.objAnlagenauswahl.HatZiffer43bis45 = False
        Me.objAnlagenauswahl.HatZiffer46 = False
        Me.objAnlagenauswahl.Location = New System.Drawing.Point(3, 153)
        Me.objAnlagenauswahl.Name = "objAnlagenauswahl"
        Me.objAnlagenauswahl.PrivateZusatzrisiken = False
        Me.objAnlagenauswahl.RisikoGewerblich = False
        Me.objAnlagenauswahl.RisikoPrivat = False
        Me.objAnlagenauswahl.Size = New System.Drawing.Size(951, 87)
        Me.objAnlagenauswahl.TabIndex = 3
        Me.objAnlagenauswahl.Tarif = "I-1"
        Me.objAnlagenauswahl.Umweltfragebogen = False
        Me.objAnlagenauswahl.Vorschlag = False
        Me.objAnlagenauswahl.WNR = Nothing
        Me.objAnlagenauswahl.Ziffer = ""
        '
        'grpDruck
        '
        Me.grpDruck.AktivesPanel = True
        Me.grpDruck.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpDruck.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpDruck.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.Appearance.Options.UseBackColor = True
        Me.grpDruck.Appearance.Options.UseBorderColor = True
        Me.grpDruck.Appearance.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpDruck.AppearanceCaption.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Options.UseForeColor = True
        Me.grpDruck.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpDruck.Controls.Add(Me.optDruckprozess)
        Me.grpDruck.Controls.Add(Me.PictureBox2)
        Me.grpDruck.FireScrollEventOnMouseWheel = True
        Me.grpDruck.Label = "Dokumenterstellung"
        Me.grpDruck.Location = New System.Drawing.Point(5, 5)
        Me.grpDruck.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpDruck.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpDruck.Margin = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Name = "grpDruck"
        Me.grpDruck.Padding = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Size = New System.Drawing.Size(944, 140)
        Me.grpDruck.TabIndex = 2
        '
        'optDruckprozess
        '
        Me.optDruckprozess.EditValue = CType(1, Short)
        Me.optDruckprozess.Location = New System.Drawing.Point(17, 30)
        Me.optDruckprozess.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optDruckprozess.Name = "optDruckprozess"
        Me.optDruckprozess.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optDruckprozess.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDruckprozess.Properties.Appearance.Options.UseBackColor = True
        Me.optDruckprozess.Properties.Appearance.Options.UseFont = True
        Me.optDruckprozess.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optDruckprozess.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Vorschlag"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Antrag (ohne vorläufige Deckungszusage)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Antrag mit vorl. Deckungszusage"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "vorläufige Deckungszusage")})
        Me.optDruckprozess.Size = New System.Drawing.Size(454, 95)
        Me.optDruckprozess.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'objVertrieb
        '
        Me.objVertrieb.Anschrift1_1 = Nothing
        Me.objVertrieb.Anschrift1_2 = Nothing
        Me.objVertrieb.AutoSize = True
        Me.objVertrieb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objVertrieb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVertrieb.EMail1 = Nothing
        Me.objVertrieb.EMail2 = Nothing
        Me.objVertrieb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objVertrieb.Internet1 = Nothing
        Me.objVertrieb.Location = New System.Drawing.Point(5, 243)
        Me.objVertrieb.Mobil1 = Nothing
        Me.objVertrieb.Name = "objVertrieb"
        Me.objVertrieb.NameVermittler1 = Nothing
        Me.objVertrieb.NameVermittler2 = Nothing
        Me.objVertrieb.PLZ_Ort1 = Nothing
        Me.objVertrieb.Size = New System.Drawing.Size(949, 376)
        Me.objVertrieb.TabIndex = 0
        Me.objVertrieb.Telefax1 = Nothing
        Me.objVertrieb.Telefax2 = Nothing
        Me.objVertrieb.Telefon1 = Nothing
        Me.objVertrieb.Telefon2 = Nothing
        Me.objVertrieb.Vermittler1 = Nothing
        Me.objVertrieb.Vermittler2 = Nothing
        Me.objVertrieb.Vertrieb1 = Nothing
        '
        'frmAntragHaft
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 699)
        Me.Controls.Add(Me.tabControlHaft)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAntragHaft"
        Me.Text = "Gewerbe Firmenkundenhaftpflichtversicherung"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objTabKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabKalkulation.ResumeLayout(False)
        Me.page01Firmenhaft.ResumeLayout(False)
        Me.page01Firmenhaft.PerformLayout()
        Me.page02Produkterw.ResumeLayout(False)
        Me.page03Deckungserw.ResumeLayout(False)
        Me.page03Deckungserw.PerformLayout()
        Me.page04Umwelt.ResumeLayout(False)
        Me.page04Umwelt.PerformLayout()
        Me.page05ProdHaft.ResumeLayout(False)
        Me.page05ProdHaft.PerformLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControlHaft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControlHaft.ResumeLayout(False)
        Me.pg01Kalkulation.ResumeLayout(False)
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpJahresbruttobeitraege.ResumeLayout(False)
        Me.grpJahresbruttobeitraege.PerformLayout()
        CType(Me.curBruttoBeitragGesamt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoBeitragPrivateRisiken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoBeitragUHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttoBeitragBHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpHauptwagnis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHauptwagnis.ResumeLayout(False)
        Me.grpHauptwagnis.PerformLayout()
        CType(Me.cmbHauptwagnis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoHauptwagnis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifbezeichnung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifabschnitt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWagnisnummer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pg02Interessent.ResumeLayout(False)
        Me.pg02Interessent.PerformLayout()
        Me.pg03Versicherungsumfang.ResumeLayout(False)
        Me.pg04Vorversicherung.ResumeLayout(False)
        Me.pg04Vorversicherung.PerformLayout()
        Me.pg05Vertrieb.ResumeLayout(False)
        Me.pg05Vertrieb.PerformLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDruck.ResumeLayout(False)
        Me.grpDruck.PerformLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
