Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelVersicherungsumfangBetrieb))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grpLageplan = New genGroupBox()
        Me.cmdAddLageplan = New DevExpress.XtraEditors.SimpleButton()
        Me.objLageplan = New Tarifrechner.ucLageplan()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grp00LaufzeitZahlweise = New genGroupBox()
        Me.lblHinweisRatenzuschlag = New genLabel()
        Me.lblExistenzgründer = New genLabel()
        Me.optExistenzgründer = New genOptionBox()
        Me.lblJährlich = New genLabel()
        Me.lblEinmalig = New genLabel()
        Me.GenLabel6 = New genLabel()
        Me.GenLabel7 = New genLabel()
        Me.txtVertrag = New genTextEdit()
        Me.GenLabel8 = New genLabel()
        Me.optVertrag = New genOptionBox()
        Me.GenLabel4 = New genLabel()
        Me.GenLabel3 = New genLabel()
        Me.lblZahlweise = New genLabel()
        Me.optZahlweise = New genOptionBox()
        Me.dtmVertragsende = New DevExpress.XtraEditors.DateEdit()
        Me.sufVertragsende = New genLabel()
        Me.optVertragsdauer = New genOptionBox()
        Me.dtmVertragsbeginn = New DevExpress.XtraEditors.DateEdit()
        Me.sufVertragsbeginn = New genLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblVertragsbeginn = New genLabel()
        Me.lblVertragsdauer = New genLabel()
        Me.grpRisikoanschrift = New genGroupBox()
        Me.cmdAnschriftUebernehmen = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPLZ = New genTextEdit()
        Me.txtOrt = New genTextEdit()
        Me.txtStrasse = New genTextEdit()
        Me.lblStrasse = New genLabel()
        Me.lblPLZOrt = New genLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grpFilialen = New genGroupBox()
        Me.cmdAddDetailFilialen = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.objDetailFilialen1 = New Tarifrechner.ucDetailFilialen()
        Me.grpAllgemeineFragenED = New genGroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.optBauweise = New genOptionBox()
        Me.lblBauweise = New genLabel()
        Me.lblHinweisED = New genLabel()
        Me.lblMindestsicherungen = New genLabel()
        Me.optMindestsicherungen = New genOptionBox()
        Me.grpAllgemeineFragenElementar = New genGroupBox()
        Me.optFB_Elementar1 = New genOptionBox()
        Me.lblHinweisElementar = New genLabel()
        Me.optFB_Elementar2 = New genOptionBox()
        Me.lblFB_Elementar2 = New genLabel()
        Me.lblFB_Elementar1 = New genLabel()
        Me.grpVSUAngaben = New genGroupBox()
        Me.GenLabelEUR1 = New genLabelEUR()
        Me.GenLabelEUR11 = New genLabelEUR()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GenLabel1 = New genLabel()
        Me.lblSonstVSU1 = New genLabel()
        Me.optSonstVSU2 = New genOptionBox()
        Me.lblSonstVSU = New genLabel()
        Me.optSonstVSU1 = New genOptionBox()
        Me.txtSonstVSU1 = New genTextEdit()
        Me.txtSonstVSU2 = New genTextEdit()
        Me.lblSonstVSU2 = New genLabel()
        Me.curSonstVSU2 = New genNumericEdit()
        Me.curSonstVSU1 = New genNumericEdit()
        Me.lblHinweisVorraete = New genLabel()
        Me.lblVorräte = New genLabel()
        Me.chkGG_OPT2 = New genCheckEdit()
        Me.lblVSUOptionen = New genLabel()
        Me.chkGG_OPT1 = New genCheckEdit()
        Me.txtVorräte = New genTextEdit()
        Me.grpStichtagsversicherung = New genGroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.lblStichtag = New genLabel()
        Me.lblStichtagTage = New genLabel()
        Me.optStichtag = New genOptionBox()
        Me.txtStichtagTage = New genTextEdit()
        Me.unitStichtagTage = New genLabel()
        Me.grpWertzuschlag = New genGroupBox()
        Me.lblBasisjahr = New genLabel()
        Me.cmbBasisjahr = New genComboBox()
        Me.grpBetriebAllgemein = New genGroupBox()
        Me.cmbFB_Lage = New genComboBox()
        Me.optBesitzGebaeude = New genOptionBox()
        Me.lblBesitzGebaeude = New genLabel()
        Me.optBesitzBetrieb = New genOptionBox()
        Me.lblBesitzBetrieb = New genLabel()
        Me.lblFB_Lage = New genLabel()
        Me.lblGebaeudeart = New genLabel()
        Me.cmbGebaeudeart = New genComboBox()
        Me.grpBetriebAngaben = New genGroupBox()
        Me.txtKompetenztraegerAnnahme = New genTextEdit()
        Me.lblKompetenztraegerAnnahme = New genLabel()
        Me.lblKompetenztraegerBeitrag = New genLabel()
        Me.txtKompetenztraegerBeitrag = New genTextEdit()
        Me.lblBetriebsartenbeschreibung = New genLabel()
        Me.txtBetriebsartenbeschreibung = New genTextEdit()
        Me.txtWichtigeHinweise = New DevExpress.XtraEditors.MemoEdit()
        Me.lblWichtigeHinweise = New genLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpLageplan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLageplan.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00LaufzeitZahlweise.SuspendLayout()
        CType(Me.optExistenzgründer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRisikoanschrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRisikoanschrift.SuspendLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFilialen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilialen.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAllgemeineFragenED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAllgemeineFragenED.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBauweise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optMindestsicherungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAllgemeineFragenElementar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAllgemeineFragenElementar.SuspendLayout()
        CType(Me.optFB_Elementar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_Elementar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpVSUAngaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVSUAngaben.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSonstVSU2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSonstVSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_OPT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_OPT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVorräte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpStichtagsversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStichtagsversicherung.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optStichtag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStichtagTage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpWertzuschlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWertzuschlag.SuspendLayout()
        CType(Me.cmbBasisjahr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBetriebAllgemein, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBetriebAllgemein.SuspendLayout()
        CType(Me.cmbFB_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBesitzGebaeude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBesitzBetrieb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGebaeudeart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBetriebAngaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBetriebAngaben.SuspendLayout()
        CType(Me.txtKompetenztraegerAnnahme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKompetenztraegerBeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBetriebsartenbeschreibung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWichtigeHinweise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grpLageplan
        '
        Me.grpLageplan.AktivesPanel = True
        Me.grpLageplan.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpLageplan.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLageplan.Appearance.Options.UseBackColor = True
        Me.grpLageplan.Appearance.Options.UseBorderColor = True
        Me.grpLageplan.Appearance.Options.UseFont = True
        Me.grpLageplan.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLageplan.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpLageplan.AppearanceCaption.Options.UseFont = True
        Me.grpLageplan.AppearanceCaption.Options.UseForeColor = True
        Me.grpLageplan.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpLageplan.Controls.Add(Me.cmdAddLageplan)
        Me.grpLageplan.Controls.Add(Me.objLageplan)
        Me.grpLageplan.Controls.Add(Me.PictureBox3)
        Me.grpLageplan.Enabled = False
        Me.grpLageplan.Label = "Objekt und Lage"
        Me.grpLageplan.Location = New System.Drawing.Point(0, 2322)
        Me.grpLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpLageplan.Margin = New System.Windows.Forms.Padding(5)
        Me.grpLageplan.Name = "grpLageplan"
        Me.grpLageplan.Padding = New System.Windows.Forms.Padding(5)
        Me.grpLageplan.Size = New System.Drawing.Size(944, 128)
        Me.grpLageplan.TabIndex = 11
        Me.grpLageplan.UseDisabledStatePainter = False
        Me.grpLageplan.Visible = False
        '
        'cmdAddLageplan
        '
        Me.cmdAddLageplan.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddLageplan.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddLageplan.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddLageplan.Appearance.Options.UseBackColor = True
        Me.cmdAddLageplan.Appearance.Options.UseFont = True
        Me.cmdAddLageplan.Appearance.Options.UseForeColor = True
        Me.cmdAddLageplan.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddLageplan.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAddLageplan.Location = New System.Drawing.Point(665, 93)
        Me.cmdAddLageplan.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddLageplan.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddLageplan.Name = "cmdAddLageplan"
        Me.cmdAddLageplan.Size = New System.Drawing.Size(134, 20)
        Me.cmdAddLageplan.TabIndex = 1
        Me.cmdAddLageplan.TabStop = False
        Me.cmdAddLageplan.Text = "Eintrag hinzufügen"
        '
        'objLageplan
        '
        Me.objLageplan.AllowDelete = True
        Me.objLageplan.AllowEdit = False
        Me.objLageplan.BackColor = System.Drawing.Color.Transparent
        Me.objLageplan.LfdNummer = 0
        Me.objLageplan.Location = New System.Drawing.Point(17, 30)
        Me.objLageplan.Name = "objLageplan"
        Me.objLageplan.ShowCaptionLine = True
        Me.objLageplan.ShowDataRow = True
        Me.objLageplan.Size = New System.Drawing.Size(855, 57)
        Me.objLageplan.TabIndex = 20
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
        'grp00LaufzeitZahlweise
        '
        Me.grp00LaufzeitZahlweise.AktivesPanel = True
        Me.grp00LaufzeitZahlweise.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp00LaufzeitZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBackColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseBorderColor = True
        Me.grp00LaufzeitZahlweise.Appearance.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00LaufzeitZahlweise.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseFont = True
        Me.grp00LaufzeitZahlweise.AppearanceCaption.Options.UseForeColor = True
        Me.grp00LaufzeitZahlweise.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblHinweisRatenzuschlag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblExistenzgründer)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optExistenzgründer)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblJährlich)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblEinmalig)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel6)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel7)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.txtVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel8)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertrag)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel4)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.GenLabel3)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optZahlweise)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsende)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.optVertragsdauer)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.dtmVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.sufVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.PictureBox5)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsbeginn)
        Me.grp00LaufzeitZahlweise.Controls.Add(Me.lblVertragsdauer)
        Me.grp00LaufzeitZahlweise.FireScrollEventOnMouseWheel = True
        Me.grp00LaufzeitZahlweise.Label = "Vertragsdauer, -laufzeit, Zahlweise"
        Me.grp00LaufzeitZahlweise.Location = New System.Drawing.Point(0, 0)
        Me.grp00LaufzeitZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00LaufzeitZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00LaufzeitZahlweise.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Name = "grp00LaufzeitZahlweise"
        Me.grp00LaufzeitZahlweise.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00LaufzeitZahlweise.Size = New System.Drawing.Size(944, 288)
        Me.grp00LaufzeitZahlweise.TabIndex = 0
        Me.grp00LaufzeitZahlweise.UseDisabledStatePainter = False
        '
        'lblHinweisRatenzuschlag
        '
        Me.lblHinweisRatenzuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweisRatenzuschlag.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHinweisRatenzuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisRatenzuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHinweisRatenzuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweisRatenzuschlag.Location = New System.Drawing.Point(417, 158)
        Me.lblHinweisRatenzuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisRatenzuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisRatenzuschlag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblHinweisRatenzuschlag.Name = "lblHinweisRatenzuschlag"
        Me.lblHinweisRatenzuschlag.Size = New System.Drawing.Size(395, 17)
        Me.lblHinweisRatenzuschlag.TabIndex = 31
        Me.lblHinweisRatenzuschlag.Text = "Für die Zahlweise wird ein Ratenzahlungszuschlag erhoben!"
        Me.lblHinweisRatenzuschlag.Visible = False
        '
        'lblExistenzgründer
        '
        Me.lblExistenzgründer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblExistenzgründer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblExistenzgründer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblExistenzgründer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblExistenzgründer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblExistenzgründer.Location = New System.Drawing.Point(17, 253)
        Me.lblExistenzgründer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblExistenzgründer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExistenzgründer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblExistenzgründer.Name = "lblExistenzgründer"
        Me.lblExistenzgründer.Size = New System.Drawing.Size(103, 14)
        Me.lblExistenzgründer.TabIndex = 17
        Me.lblExistenzgründer.Text = "Existenzgründer"
        '
        'optExistenzgründer
        '
        Me.optExistenzgründer.EditValue = CType(False, Object)
        Me.optExistenzgründer.Location = New System.Drawing.Point(417, 248)
        Me.optExistenzgründer.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optExistenzgründer.Name = "optExistenzgründer"
        Me.optExistenzgründer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optExistenzgründer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optExistenzgründer.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optExistenzgründer.Properties.Appearance.Options.UseBackColor = True
        Me.optExistenzgründer.Properties.Appearance.Options.UseFont = True
        Me.optExistenzgründer.Properties.Appearance.Options.UseForeColor = True
        Me.optExistenzgründer.Properties.Appearance.Options.UseTextOptions = True
        Me.optExistenzgründer.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optExistenzgründer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optExistenzgründer.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optExistenzgründer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optExistenzgründer.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optExistenzgründer.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optExistenzgründer.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optExistenzgründer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optExistenzgründer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optExistenzgründer.Properties.AppearanceFocused.Options.UseFont = True
        Me.optExistenzgründer.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optExistenzgründer.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optExistenzgründer.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optExistenzgründer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optExistenzgründer.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optExistenzgründer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optExistenzgründer.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optExistenzgründer.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optExistenzgründer.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optExistenzgründer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optExistenzgründer.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optExistenzgründer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optExistenzgründer.Size = New System.Drawing.Size(100, 25)
        Me.optExistenzgründer.TabIndex = 18
        '
        'lblJährlich
        '
        Me.lblJährlich.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblJährlich.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJährlich.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJährlich.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblJährlich.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblJährlich.Location = New System.Drawing.Point(417, 132)
        Me.lblJährlich.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJährlich.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJährlich.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblJährlich.Name = "lblJährlich"
        Me.lblJährlich.Size = New System.Drawing.Size(46, 14)
        Me.lblJährlich.TabIndex = 11
        Me.lblJährlich.Text = "Jährlich"
        Me.lblJährlich.Visible = False
        '
        'lblEinmalig
        '
        Me.lblEinmalig.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblEinmalig.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinmalig.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinmalig.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinmalig.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEinmalig.Location = New System.Drawing.Point(417, 132)
        Me.lblEinmalig.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinmalig.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinmalig.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblEinmalig.Name = "lblEinmalig"
        Me.lblEinmalig.Size = New System.Drawing.Size(52, 14)
        Me.lblEinmalig.TabIndex = 30
        Me.lblEinmalig.Text = "Einmalig"
        Me.lblEinmalig.Visible = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(27, 221)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(58, 14)
        Me.GenLabel6.TabIndex = 14
        Me.GenLabel6.Text = "Wenn ja:"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(105, 221)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(123, 14)
        Me.GenLabel7.TabIndex = 15
        Me.GenLabel7.Text = "Vertragsnummer(n)"
        '
        'txtVertrag
        '
        Me.txtVertrag.EditValue = ""
        Me.txtVertrag.Enabled = False
        Me.txtVertrag.Fehlermeldung = Nothing
        Me.txtVertrag.HideValueByDisabling = True
        Me.txtVertrag.IsError = False
        Me.txtVertrag.IsPflichtfeld = False
        Me.txtVertrag.IsReadOnly = False
        Me.txtVertrag.KillValueByDisabling = False
        Me.txtVertrag.Location = New System.Drawing.Point(417, 216)
        Me.txtVertrag.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVertrag.Name = "txtVertrag"
        Me.txtVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.Appearance.Options.UseFont = True
        Me.txtVertrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVertrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVertrag.Properties.AutoHeight = False
        Me.txtVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVertrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVertrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVertrag.Properties.MaxLength = 80
        Me.txtVertrag.Size = New System.Drawing.Size(245, 25)
        Me.txtVertrag.TabIndex = 16
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel8.Location = New System.Drawing.Point(17, 189)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(155, 14)
        Me.GenLabel8.TabIndex = 12
        Me.GenLabel8.Text = "Bestandsvertrag"
        '
        'optVertrag
        '
        Me.optVertrag.EditValue = CType(False, Object)
        Me.optVertrag.Location = New System.Drawing.Point(417, 184)
        Me.optVertrag.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optVertrag.Name = "optVertrag"
        Me.optVertrag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optVertrag.Properties.Appearance.Options.UseBackColor = True
        Me.optVertrag.Properties.Appearance.Options.UseFont = True
        Me.optVertrag.Properties.Appearance.Options.UseForeColor = True
        Me.optVertrag.Properties.Appearance.Options.UseTextOptions = True
        Me.optVertrag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optVertrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optVertrag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optVertrag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optVertrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertrag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optVertrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optVertrag.Size = New System.Drawing.Size(100, 25)
        Me.optVertrag.TabIndex = 13
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(422, 94)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel4.TabIndex = 6
        Me.GenLabel4.Text = "Bis"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(422, 64)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel3.TabIndex = 3
        Me.GenLabel3.Text = "Von"
        '
        'lblZahlweise
        '
        Me.lblZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZahlweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZahlweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZahlweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZahlweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblZahlweise.Location = New System.Drawing.Point(17, 132)
        Me.lblZahlweise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZahlweise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZahlweise.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblZahlweise.Name = "lblZahlweise"
        Me.lblZahlweise.Size = New System.Drawing.Size(155, 16)
        Me.lblZahlweise.TabIndex = 9
        Me.lblZahlweise.Text = "Zahlweise"
        '
        'optZahlweise
        '
        Me.optZahlweise.EditValue = CType(1, Short)
        Me.optZahlweise.Location = New System.Drawing.Point(417, 121)
        Me.optZahlweise.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optZahlweise.Name = "optZahlweise"
        Me.optZahlweise.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optZahlweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optZahlweise.Properties.Appearance.Options.UseBackColor = True
        Me.optZahlweise.Properties.Appearance.Options.UseFont = True
        Me.optZahlweise.Properties.Appearance.Options.UseForeColor = True
        Me.optZahlweise.Properties.Appearance.Options.UseTextOptions = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
