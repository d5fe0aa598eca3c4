Partial Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        tabControlHaft = New DevExpress.XtraTab.XtraTabControl()
        pg01Kalkulation = New DevExpress.XtraTab.XtraTabPage()
        grp00UberblickRisiken = New Tarifrechner.genGroupBox()
        hinweisAnzRisiken4 = New Tarifrechner.genLabel()
        hinweisAnzRisiken3 = New Tarifrechner.genLabel()
        hinweisRisiko = New Tarifrechner.genLabel()
        hinweisAnzRisiken2 = New Tarifrechner.genLabel()
        hinweisAnzRisiken1 = New Tarifrechner.genLabel()
        hinweisRisiko1 = New Tarifrechner.genLabel()
        hinweisRisiko4 = New Tarifrechner.genLabel()
        hinweisRisiko3 = New Tarifrechner.genLabel()
        hinweisRisiko2 = New Tarifrechner.genLabel()
        grpJahresbruttobeitraege = New Tarifrechner.genGroupBox()
        GenLabel1 = New Tarifrechner.genLabel()
        GenLabel2 = New Tarifrechner.genLabel()
        GenLabelEUR2 = New Tarifrechner.genLabelEUR()
        curBruttoGL = New Tarifrechner.genNumericEdit()
        GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        suffixBruttoBeitragGesamt = New Tarifrechner.genLabelEUR()
        curBruttoMV = New Tarifrechner.genNumericEdit()
        curBruttoSum = New Tarifrechner.genNumericEdit()
        curBruttoLW = New Tarifrechner.genNumericEdit()
        lblBruttoBeitragGesamt = New Tarifrechner.genLabel()
        lblBruttoBeitragPrivateRisiken = New Tarifrechner.genLabel()
        suffixBruttoBeitragPrivateRisiken = New Tarifrechner.genLabelEUR()
        lblBruttoBeitragUHV = New Tarifrechner.genLabel()
        lblBruttoBeitragBHV = New Tarifrechner.genLabel()
        curBruttoFE = New Tarifrechner.genNumericEdit()
        curBruttoST = New Tarifrechner.genNumericEdit()
        suffixBruttoBeitragUHV = New Tarifrechner.genLabelEUR()
        suffixBruttoBeitragBHV = New Tarifrechner.genLabelEUR()
        objTabKalkulation = New DevExpress.XtraTab.XtraTabControl()
        page01Risiken = New DevExpress.XtraTab.XtraTabPage()
        info01Risiken = New System.Windows.Forms.PictureBox()
        hinweis2 = New Tarifrechner.genLabel()
        cmdAddRisikoort = New Tarifrechner.genCommandPrioA()
        objVersicherungsort1 = New Tarifrechner.ucRisikoOrtMitGebaeude()
        page02Gebauede = New DevExpress.XtraTab.XtraTabPage()
        cmdGBAuf = New Tarifrechner.genCommandPrioA()
        cmdGBZu = New Tarifrechner.genCommandPrioA()
        page03Pauschaldeklaration = New DevExpress.XtraTab.XtraTabPage()
        cmdPDAuf = New Tarifrechner.genCommandPrioA()
        cmdPDZu = New Tarifrechner.genCommandPrioA()
        page04Mietverlust = New DevExpress.XtraTab.XtraTabPage()
        cmdMVAuf = New Tarifrechner.genCommandPrioA()
        cmdMVZu = New Tarifrechner.genCommandPrioA()
        page05Glas = New DevExpress.XtraTab.XtraTabPage()
        cmdGLAuf = New Tarifrechner.genCommandPrioA()
        cmdGLZu = New Tarifrechner.genCommandPrioA()
        page05bTerror = New DevExpress.XtraTab.XtraTabPage()
        grp03Terror = New Tarifrechner.genGroupBox()
        GenLabel4 = New Tarifrechner.genLabel()
        infoTerror = New System.Windows.Forms.PictureBox()
        GenLabel9 = New Tarifrechner.genLabel()
        bsTerror = New Tarifrechner.genNumericEdit()
        chkTerror = New Tarifrechner.genCheckEdit()
        page06Rechenweg = New DevExpress.XtraTab.XtraTabPage()
        cmdRechenweg = New Tarifrechner.genCommandPrioA()
        cmdRWAuf = New Tarifrechner.genCommandPrioA()
        cmdRWZu = New Tarifrechner.genCommandPrioA()
        pg00Modell = New DevExpress.XtraTab.XtraTabPage()
        grpModell3 = New Tarifrechner.genGroupBox()
        lblModell3gewählt = New Tarifrechner.genLabel()
        cmdModell3 = New Tarifrechner.genCommandPrioA()
        lblModell3 = New Tarifrechner.genLabel()
        grpModell2 = New Tarifrechner.genGroupBox()
        lblModell2gewählt = New Tarifrechner.genLabel()
        cmdModell2 = New Tarifrechner.genCommandPrioA()
        lblModell2 = New Tarifrechner.genLabel()
        grpModell1 = New Tarifrechner.genGroupBox()
        lblModell1gewählt = New Tarifrechner.genLabel()
        cmdModell1 = New Tarifrechner.genCommandPrioA()
        lblModell1 = New Tarifrechner.genLabel()
        pg02Interessent = New DevExpress.XtraTab.XtraTabPage()
        objInteressent = New Tarifrechner.ucInteressent()
        pg03Versicherungsumfang = New DevExpress.XtraTab.XtraTabPage()
        objAllgemeineFragen = New Tarifrechner.panelGebäudeAllgemeineFragen()
        pg04Vorversicherung = New DevExpress.XtraTab.XtraTabPage()
        objVorversicherungenVorschaeden = New Tarifrechner.ucVorversicherungenVorschaeden()
        pg05Vertrieb = New DevExpress.XtraTab.XtraTabPage()
        objAnlagenauswahl = New Tarifrechner.ucGebäudeDokumente()
        grpDruck = New Tarifrechner.genGroupBox()
        optDruckprozess = New DevExpress.XtraEditors.RadioGroup()
        PictureBox2 = New System.Windows.Forms.PictureBox()
        objVertrieb = New Tarifrechner.ucVertrieb()
        objBarManager = New DevExpress.XtraBars.BarManager(components)
        Bar1 = New DevExpress.XtraBars.Bar()
        menuSave = New DevExpress.XtraBars.BarLargeButtonItem()
        menuLoad = New DevExpress.XtraBars.BarLargeButtonItem()
        menuPrint = New DevExpress.XtraBars.BarLargeButtonItem()
        cmdEditAnschreiben2 = New DevExpress.XtraBars.BarLargeButtonItem()
        menuReset = New DevExpress.XtraBars.BarLargeButtonItem()
        mnuTarif = New DevExpress.XtraBars.BarLargeButtonItem()
        BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(components)
        barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        cmdEditAnschreiben = New DevExpress.XtraBars.BarButtonItem()
        objToolTipController = New DevExpress.Utils.ToolTipController(components)
        CType(Me.tabControlHaft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControlHaft.SuspendLayout()
        Me.pg01Kalkulation.SuspendLayout()
        CType(Me.grp00UberblickRisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00UberblickRisiken.SuspendLayout()
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpJahresbruttobeitraege.SuspendLayout()
        CType(Me.curBruttoGL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoMV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoSum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttoST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objTabKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabKalkulation.SuspendLayout()
        Me.page01Risiken.SuspendLayout()
        CType(Me.info01Risiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page02Gebauede.SuspendLayout()
        Me.page03Pauschaldeklaration.SuspendLayout()
        Me.page04Mietverlust.SuspendLayout()
        Me.page05Glas.SuspendLayout()
        Me.page05bTerror.SuspendLayout()
        CType(Me.grp03Terror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Terror.SuspendLayout()
        CType(Me.infoTerror, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page06Rechenweg.SuspendLayout()
        Me.pg00Modell.SuspendLayout()
        CType(Me.grpModell3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell3.SuspendLayout()
        CType(Me.grpModell2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell2.SuspendLayout()
        CType(Me.grpModell1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell1.SuspendLayout()
        Me.pg02Interessent.SuspendLayout()
        Me.pg03Versicherungsumfang.SuspendLayout()
        Me.pg04Vorversicherung.SuspendLayout()
        Me.pg05Vertrieb.SuspendLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDruck.SuspendLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.tabControlHaft.AppearancePage.Header.BackColor = System.Drawing.Color.White
        Me.tabControlHaft.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabControlHaft.AppearancePage.Header.Options.UseBackColor = True
        Me.tabControlHaft.AppearancePage.Header.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.Header.Options.UseForeColor = True
        Me.tabControlHaft.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabControlHaft.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Transparent
        Me.tabControlHaft.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.tabControlHaft.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabControlHaft.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabControlHaft.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.tabControlHaft.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabControlHaft.AppearancePage.HeaderDisabled.Options.UseForeColor = True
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
        Me.tabControlHaft.TabIndex = 4
        Me.tabControlHaft.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pg00Modell, Me.pg01Kalkulation, Me.pg02Interessent, Me.pg03Versicherungsumfang, Me.pg04Vorversicherung, Me.pg05Vertrieb})
        '
        'pg01Kalkulation
        '
        Me.pg01Kalkulation.Controls.Add(Me.grp00UberblickRisiken)
        Me.pg01Kalkulation.Controls.Add(Me.grpJahresbruttobeitraege)
        Me.pg01Kalkulation.Controls.Add(Me.objTabKalkulation)
        Me.pg01Kalkulation.FireScrollEventOnMouseWheel = True
        Me.pg01Kalkulation.Margin = New System.Windows.Forms.Padding(0)
        Me.pg01Kalkulation.Name = "pg01Kalkulation"
        Me.pg01Kalkulation.PageEnabled = False
        Me.pg01Kalkulation.Size = New System.Drawing.Size(989, 619)
        Me.pg01Kalkulation.Text = "Kalkulation"
        '
        'grp00UberblickRisiken
        '
        Me.grp00UberblickRisiken.AktivesPanel = True
        Me.grp00UberblickRisiken.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp00UberblickRisiken.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp00UberblickRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp00UberblickRisiken.Appearance.Options.UseBackColor = True
        Me.grp00UberblickRisiken.Appearance.Options.UseBorderColor = True
        Me.grp00UberblickRisiken.Appearance.Options.UseFont = True
        Me.grp00UberblickRisiken.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00UberblickRisiken.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp00UberblickRisiken.AppearanceCaption.Options.UseFont = True
        Me.grp00UberblickRisiken.AppearanceCaption.Options.UseForeColor = True
        Me.grp00UberblickRisiken.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisAnzRisiken4)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisAnzRisiken3)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisAnzRisiken2)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisAnzRisiken1)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko1)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko4)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko3)
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko2)
        Me.grp00UberblickRisiken.Label = "Versicherte Risiken"
        Me.grp00UberblickRisiken.Location = New System.Drawing.Point(5, 5)
        Me.grp00UberblickRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00UberblickRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00UberblickRisiken.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00UberblickRisiken.Name = "grp00UberblickRisiken"
        Me.grp00UberblickRisiken.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00UberblickRisiken.Size = New System.Drawing.Size(510, 136)
        Me.grp00UberblickRisiken.TabIndex = 3
        '
        'hinweisAnzRisiken4
        '
        Me.hinweisAnzRisiken4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisAnzRisiken4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisAnzRisiken4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisAnzRisiken4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisAnzRisiken4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisAnzRisiken4.Location = New System.Drawing.Point(423, 102)
        Me.hinweisAnzRisiken4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisAnzRisiken4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisAnzRisiken4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisAnzRisiken4.Name = "hinweisAnzRisiken4"
        Me.hinweisAnzRisiken4.Size = New System.Drawing.Size(77, 16)
        Me.hinweisAnzRisiken4.TabIndex = 37
        Me.hinweisAnzRisiken4.Text = " "
        '
        'hinweisAnzRisiken3
        '
        Me.hinweisAnzRisiken3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisAnzRisiken3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisAnzRisiken3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisAnzRisiken3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisAnzRisiken3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisAnzRisiken3.Location = New System.Drawing.Point(423, 80)
        Me.hinweisAnzRisiken3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisAnzRisiken3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisAnzRisiken3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisAnzRisiken3.Name = "hinweisAnzRisiken3"
        Me.hinweisAnzRisiken3.Size = New System.Drawing.Size(77, 16)
        Me.hinweisAnzRisiken3.TabIndex = 36
        Me.hinweisAnzRisiken3.Text = " "
        '
        'hinweisRisiko
        '
        Me.hinweisRisiko.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisRisiko.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisRisiko.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.hinweisRisiko.Location = New System.Drawing.Point(17, 36)
        Me.hinweisRisiko.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko.Name = "hinweisRisiko"
        Me.hinweisRisiko.Size = New System.Drawing.Size(458, 28)
        Me.hinweisRisiko.TabIndex = 1
        Me.hinweisRisiko.Text = "Bitte erfassen Sie mindestens einen und bis zu vier Versicherungsorte " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & _
            "nd für jeden Versicherungsort mindestens ein und bis zu fünf Gebäude."
        '
        'hinweisAnzRisiken2
        '
        Me.hinweisAnzRisiken2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisAnzRisiken2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisAnzRisiken2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisAnzRisiken2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisAnzRisiken2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisAnzRisiken2.Location = New System.Drawing.Point(423, 58)
        Me.hinweisAnzRisiken2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisAnzRisiken2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisAnzRisiken2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisAnzRisiken2.Name = "hinweisAnzRisiken2"
        Me.hinweisAnzRisiken2.Size = New System.Drawing.Size(77, 16)
        Me.hinweisAnzRisiken2.TabIndex = 35
        Me.hinweisAnzRisiken2.Text = " "
        '
        'hinweisAnzRisiken1
        '
        Me.hinweisAnzRisiken1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisAnzRisiken1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisAnzRisiken1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisAnzRisiken1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisAnzRisiken1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisAnzRisiken1.Location = New System.Drawing.Point(423, 36)
        Me.hinweisAnzRisiken1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisAnzRisiken1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisAnzRisiken1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisAnzRisiken1.Name = "hinweisAnzRisiken1"
        Me.hinweisAnzRisiken1.Size = New System.Drawing.Size(77, 16)
        Me.hinweisAnzRisiken1.TabIndex = 34
        Me.hinweisAnzRisiken1.Text = " "
        '
        'hinweisRisiko1
        '
        Me.hinweisRisiko1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisRisiko1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisRisiko1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisRisiko1.Location = New System.Drawing.Point(17, 36)
        Me.hinweisRisiko1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko1.Name = "hinweisRisiko1"
        Me.hinweisRisiko1.Size = New System.Drawing.Size(400, 16)
        Me.hinweisRisiko1.TabIndex = 0
        Me.hinweisRisiko1.Text = " "
        '
        'hinweisRisiko4
        '
        Me.hinweisRisiko4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisRisiko4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisRisiko4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisRisiko4.Location = New System.Drawing.Point(17, 102)
        Me.hinweisRisiko4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko4.Name = "hinweisRisiko4"
        Me.hinweisRisiko4.Size = New System.Drawing.Size(400, 16)
        Me.hinweisRisiko4.TabIndex = 33
        Me.hinweisRisiko4.Text = " "
        '
        'hinweisRisiko3
        '
        Me.hinweisRisiko3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisRisiko3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisRisiko3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisRisiko3.Location = New System.Drawing.Point(17, 80)
        Me.hinweisRisiko3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko3.Name = "hinweisRisiko3"
        Me.hinweisRisiko3.Size = New System.Drawing.Size(400, 16)
        Me.hinweisRisiko3.TabIndex = 27
        Me.hinweisRisiko3.Text = " "
        '
        'hinweisRisiko2
        '
        Me.hinweisRisiko2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.hinweisRisiko2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisRisiko2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisRisiko2.Location = New System.Drawing.Point(17, 58)
        Me.hinweisRisiko2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko2.Name = "hinweisRisiko2"
        Me.hinweisRisiko2.Size = New System.Drawing.Size(400, 16)
        Me.hinweisRisiko2.TabIndex = 24
        Me.hinweisRisiko2.Text = " "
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
        Me.grpJahresbruttobeitraege.Controls.Add(Me.GenLabel1)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.GenLabel2)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.GenLabelEUR2)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoGL)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.GenLabelEUR1)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragGesamt)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoMV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoSum)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoLW)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragGesamt)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragPrivateRisiken)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragPrivateRisiken)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragUHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoFE)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curBruttoST)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragUHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Label = "Jahresbruttobeiträge"
        Me.grpJahresbruttobeitraege.Location = New System.Drawing.Point(525, 5)
        Me.grpJahresbruttobeitraege.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpJahresbruttobeitraege.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpJahresbruttobeitraege.Margin = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Name = "grpJahresbruttobeitraege"
        Me.grpJahresbruttobeitraege.Padding = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Size = New System.Drawing.Size(459, 136)
        Me.grpJahresbruttobeitraege.TabIndex = 1
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(239, 36)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(80, 16)
        Me.GenLabel1.TabIndex = 33
        Me.GenLabel1.Text = "Mietverlust"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(239, 68)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(80, 16)
        Me.GenLabel2.TabIndex = 36
        Me.GenLabel2.Text = "Glas"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(433, 68)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR2.TabIndex = 38
        Me.GenLabelEUR2.Text = "€"
        '
        'curBruttoGL
        '
        Me.curBruttoGL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoGL.EditValue = ""
        Me.curBruttoGL.Fehlermeldung = Nothing
        Me.curBruttoGL.HideValueByDisabling = False
        Me.curBruttoGL.IsError = False
        Me.curBruttoGL.IsPflichtfeld = False
        Me.curBruttoGL.IsReadOnly = True
        Me.curBruttoGL.KillValueByDisabling = True
        Me.curBruttoGL.Location = New System.Drawing.Point(349, 64)
        Me.curBruttoGL.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoGL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoGL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoGL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoGL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoGL.Name = "curBruttoGL"
        Me.curBruttoGL.NullByDisabled = True
        Me.curBruttoGL.NumericFormat = "n2"
        Me.curBruttoGL.Precision = 2
        Me.curBruttoGL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoGL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoGL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoGL.Properties.Appearance.Options.UseFont = True
        Me.curBruttoGL.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoGL.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoGL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoGL.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoGL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoGL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoGL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoGL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoGL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoGL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoGL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoGL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoGL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoGL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoGL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoGL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoGL.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoGL.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoGL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoGL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoGL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoGL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoGL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoGL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoGL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoGL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoGL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoGL.Properties.AutoHeight = False
        Me.curBruttoGL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBruttoGL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoGL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoGL.Properties.ReadOnly = True
        Me.curBruttoGL.Round1000 = False
        Me.curBruttoGL.ShowErrorMsg = True
        Me.curBruttoGL.ShowZeroValue = False
        Me.curBruttoGL.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoGL.TabIndex = 37
        Me.curBruttoGL.TabStop = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(433, 36)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 35
        Me.GenLabelEUR1.Text = "€"
        '
        'suffixBruttoBeitragGesamt
        '
        Me.suffixBruttoBeitragGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBruttoBeitragGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragGesamt.Location = New System.Drawing.Point(433, 100)
        Me.suffixBruttoBeitragGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragGesamt.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragGesamt.Name = "suffixBruttoBeitragGesamt"
        Me.suffixBruttoBeitragGesamt.Size = New System.Drawing.Size(9, 14)
        Me.suffixBruttoBeitragGesamt.TabIndex = 32
        Me.suffixBruttoBeitragGesamt.Text = "€"
        '
        'curBruttoMV
        '
        Me.curBruttoMV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoMV.EditValue = ""
        Me.curBruttoMV.Fehlermeldung = Nothing
        Me.curBruttoMV.HideValueByDisabling = False
        Me.curBruttoMV.IsError = False
        Me.curBruttoMV.IsPflichtfeld = False
        Me.curBruttoMV.IsReadOnly = True
        Me.curBruttoMV.KillValueByDisabling = True
        Me.curBruttoMV.Location = New System.Drawing.Point(349, 32)
        Me.curBruttoMV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoMV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoMV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoMV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoMV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoMV.Name = "curBruttoMV"
        Me.curBruttoMV.NullByDisabled = True
        Me.curBruttoMV.NumericFormat = "n2"
        Me.curBruttoMV.Precision = 2
        Me.curBruttoMV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoMV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoMV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoMV.Properties.Appearance.Options.UseFont = True
        Me.curBruttoMV.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoMV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoMV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoMV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoMV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoMV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoMV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoMV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoMV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoMV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoMV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoMV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoMV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoMV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoMV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoMV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoMV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoMV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoMV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
