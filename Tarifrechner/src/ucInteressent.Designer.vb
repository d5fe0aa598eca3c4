Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInteressent))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp04Inkasso = New Tarifrechner.genGroupBox()
        Me.cmdBeitragszahlerErfassen = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbBeitragszahler = New Tarifrechner.genComboBox()
        Me.cmdBeitragszahlerSuchen = New DevExpress.XtraEditors.SimpleButton()
        Me.suffixBIC = New Tarifrechner.genLabel()
        Me.suffixIBAN = New Tarifrechner.genLabel()
        Me.lblBank = New Tarifrechner.genLabel()
        Me.lblBIC = New Tarifrechner.genLabel()
        Me.lblIBAN = New Tarifrechner.genLabel()
        Me.txtBank = New Tarifrechner.genTextEdit()
        Me.txtBIC = New Tarifrechner.genTextEdit()
        Me.cmbFaelligkeit = New Tarifrechner.genComboBox()
        Me.lblFaelligkeit = New Tarifrechner.genLabel()
        Me.txtIBAN = New Tarifrechner.genTextEdit()
        Me.optEinzugsermaechtigung = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblBeitragszahler = New Tarifrechner.genLabel()
        Me.lblEinzugsermaechtigung = New Tarifrechner.genLabel()
        Me.grp03Kommunikation = New Tarifrechner.genGroupBox()
        Me.suffixMail = New Tarifrechner.genLabel()
        Me.txtMail = New Tarifrechner.genTextEdit()
        Me.suffixMobil = New Tarifrechner.genLabel()
        Me.suffixTelefon = New Tarifrechner.genLabel()
        Me.txtMobil = New Tarifrechner.genTextEdit()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtTelefon = New Tarifrechner.genTextEdit()
        Me.lblTelefon = New Tarifrechner.genLabel()
        Me.lblMobil = New Tarifrechner.genLabel()
        Me.lblMail = New Tarifrechner.genLabel()
        Me.grp02Hauptanschrift = New Tarifrechner.genGroupBox()
        Me.txtLand = New Tarifrechner.genTextEdit()
        Me.txtPLZ = New Tarifrechner.genTextEdit()
        Me.txtAdresszusatz = New Tarifrechner.genTextEdit()
        Me.txtOrt = New Tarifrechner.genTextEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtStrasse = New Tarifrechner.genTextEdit()
        Me.lblStrasse = New Tarifrechner.genLabel()
        Me.lblAdresszusatz = New Tarifrechner.genLabel()
        Me.lblLand = New Tarifrechner.genLabel()
        Me.lblPLZOrt = New Tarifrechner.genLabel()
        Me.grp01Interessent = New Tarifrechner.genGroupBox()
        Me.txtGeschäftsführer = New Tarifrechner.genTextEdit()
        Me.lblGeschäftsführer = New Tarifrechner.genLabel()
        Me.cmdInteressentSuchen = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbGeburtsland = New Tarifrechner.genComboBox()
        Me.cmbBranche = New Tarifrechner.genComboBox()
        Me.txtFirma1 = New Tarifrechner.genTextEdit()
        Me.suffixSteuerID = New Tarifrechner.genLabel()
        Me.cmbRechtsform = New Tarifrechner.genComboBox()
        Me.lblBranche = New Tarifrechner.genLabel()
        Me.txtHandelsregistereintrag = New Tarifrechner.genTextEdit()
        Me.lblHandelsregistereintrag = New Tarifrechner.genLabel()
        Me.txtFirma2 = New Tarifrechner.genTextEdit()
        Me.lblRechtsform = New Tarifrechner.genLabel()
        Me.lblFirma2 = New Tarifrechner.genLabel()
        Me.lblGeburtsland = New Tarifrechner.genLabel()
        Me.lblFirma1 = New Tarifrechner.genLabel()
        Me.txtGeburtsort = New Tarifrechner.genTextEdit()
        Me.lblGeburtsort = New Tarifrechner.genLabel()
        Me.txtGeburtsname = New Tarifrechner.genTextEdit()
        Me.lblGeburtsname = New Tarifrechner.genLabel()
        Me.txtSteuerID = New Tarifrechner.genTextEdit()
        Me.lblSteuerID = New Tarifrechner.genLabel()
        Me.cmbFamilienstand = New Tarifrechner.genComboBox()
        Me.lblFamilienstand = New Tarifrechner.genLabel()
        Me.cmbStaatsangehoerigkeit = New Tarifrechner.genComboBox()
        Me.dtmGeburtsdatum = New DevExpress.XtraEditors.DateEdit()
        Me.suffixGeburtsdatum = New Tarifrechner.genLabel()
        Me.txtNamenszusatz = New Tarifrechner.genTextEdit()
        Me.txtName = New Tarifrechner.genTextEdit()
        Me.txtVorname = New Tarifrechner.genTextEdit()
        Me.info01Versicherungsumfang = New System.Windows.Forms.PictureBox()
        Me.txtTitel = New Tarifrechner.genTextEdit()
        Me.cmbAnrede = New Tarifrechner.genComboBox()
        Me.lblStaatsangehoerigkeit = New Tarifrechner.genLabel()
        Me.lblAnrede = New Tarifrechner.genLabel()
        Me.lblGeburtsdatum = New Tarifrechner.genLabel()
        Me.lblTitel = New Tarifrechner.genLabel()
        Me.lblVorname = New Tarifrechner.genLabel()
        Me.lblNamenszusatz = New Tarifrechner.genLabel()
        Me.lblName = New Tarifrechner.genLabel()
        CType(Me.grp04Inkasso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Inkasso.SuspendLayout()
        CType(Me.cmbBeitragszahler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFaelligkeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIBAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optEinzugsermaechtigung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Kommunikation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Kommunikation.SuspendLayout()
        CType(Me.txtMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Hauptanschrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Hauptanschrift.SuspendLayout()
        CType(Me.txtLand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresszusatz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Interessent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Interessent.SuspendLayout()
        CType(Me.txtGeschäftsführer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGeburtsland.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBranche.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirma1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRechtsform.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHandelsregistereintrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirma2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGeburtsort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGeburtsname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSteuerID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFamilienstand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStaatsangehoerigkeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmGeburtsdatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmGeburtsdatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamenszusatz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVorname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAnrede.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grp04Inkasso
        '
        Me.grp04Inkasso.AktivesPanel = True
        Me.grp04Inkasso.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Inkasso.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Inkasso.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Inkasso.Appearance.Options.UseBackColor = True
        Me.grp04Inkasso.Appearance.Options.UseBorderColor = True
        Me.grp04Inkasso.Appearance.Options.UseFont = True
        Me.grp04Inkasso.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Inkasso.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Inkasso.AppearanceCaption.Options.UseFont = True
        Me.grp04Inkasso.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Inkasso.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp04Inkasso.Controls.Add(Me.cmdBeitragszahlerErfassen)
        Me.grp04Inkasso.Controls.Add(Me.cmbBeitragszahler)
        Me.grp04Inkasso.Controls.Add(Me.cmdBeitragszahlerSuchen)
        Me.grp04Inkasso.Controls.Add(Me.suffixBIC)
        Me.grp04Inkasso.Controls.Add(Me.suffixIBAN)
        Me.grp04Inkasso.Controls.Add(Me.lblBank)
        Me.grp04Inkasso.Controls.Add(Me.lblBIC)
        Me.grp04Inkasso.Controls.Add(Me.lblIBAN)
        Me.grp04Inkasso.Controls.Add(Me.txtBank)
        Me.grp04Inkasso.Controls.Add(Me.txtBIC)
        Me.grp04Inkasso.Controls.Add(Me.cmbFaelligkeit)
        Me.grp04Inkasso.Controls.Add(Me.lblFaelligkeit)
        Me.grp04Inkasso.Controls.Add(Me.txtIBAN)
        Me.grp04Inkasso.Controls.Add(Me.optEinzugsermaechtigung)
        Me.grp04Inkasso.Controls.Add(Me.PictureBox3)
        Me.grp04Inkasso.Controls.Add(Me.lblBeitragszahler)
        Me.grp04Inkasso.Controls.Add(Me.lblEinzugsermaechtigung)
        Me.grp04Inkasso.FireScrollEventOnMouseWheel = True
        Me.grp04Inkasso.Label = "Beitragszahlung"
        Me.grp04Inkasso.Location = New System.Drawing.Point(0, 784)
        Me.grp04Inkasso.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Inkasso.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Inkasso.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Inkasso.Name = "grp04Inkasso"
        Me.grp04Inkasso.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Inkasso.Size = New System.Drawing.Size(944, 259)
        Me.grp04Inkasso.TabIndex = 3
        '
        'cmdBeitragszahlerErfassen
        '
        Me.cmdBeitragszahlerErfassen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdBeitragszahlerErfassen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdBeitragszahlerErfassen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdBeitragszahlerErfassen.Appearance.Options.UseBackColor = True
        Me.cmdBeitragszahlerErfassen.Appearance.Options.UseFont = True
        Me.cmdBeitragszahlerErfassen.Appearance.Options.UseForeColor = True
        Me.cmdBeitragszahlerErfassen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdBeitragszahlerErfassen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBeitragszahlerErfassen.Location = New System.Drawing.Point(653, 35)
        Me.cmdBeitragszahlerErfassen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdBeitragszahlerErfassen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdBeitragszahlerErfassen.Name = "cmdBeitragszahlerErfassen"
        Me.cmdBeitragszahlerErfassen.Size = New System.Drawing.Size(163, 20)
        Me.cmdBeitragszahlerErfassen.TabIndex = 3
        Me.cmdBeitragszahlerErfassen.TabStop = False
        Me.cmdBeitragszahlerErfassen.Text = "Beitragszahler erfassen"
        Me.cmdBeitragszahlerErfassen.Visible = False
        '
        'cmbBeitragszahler
        '
        Me.cmbBeitragszahler.EditValue = "Versicherungsnehmer"
        Me.cmbBeitragszahler.Fehlermeldung = Nothing
        Me.cmbBeitragszahler.IsError = False
        Me.cmbBeitragszahler.IsPflichtfeld = False
        Me.cmbBeitragszahler.IsReadOnly = False
        Me.cmbBeitragszahler.Location = New System.Drawing.Point(226, 33)
        Me.cmbBeitragszahler.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbBeitragszahler.Name = "cmbBeitragszahler"
        Me.cmbBeitragszahler.OnlyListentries = True
        Me.cmbBeitragszahler.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbBeitragszahler.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBeitragszahler.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBeitragszahler.Properties.Appearance.Options.UseBackColor = True
        Me.cmbBeitragszahler.Properties.Appearance.Options.UseFont = True
        Me.cmbBeitragszahler.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBeitragszahler.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbBeitragszahler.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBeitragszahler.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBeitragszahler.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBeitragszahler.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBeitragszahler.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBeitragszahler.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBeitragszahler.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBeitragszahler.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBeitragszahler.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbBeitragszahler.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBeitragszahler.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbBeitragszahler.Properties.AutoHeight = False
        Me.cmbBeitragszahler.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.cmbBeitragszahler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBeitragszahler.Properties.Items.AddRange(New Object() {"Versicherungsnehmer", "andere Person"})
        Me.cmbBeitragszahler.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBeitragszahler.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBeitragszahler.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbBeitragszahler.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBeitragszahler.ShowErrorMsg = True
        Me.cmbBeitragszahler.Size = New System.Drawing.Size(245, 25)
        Me.cmbBeitragszahler.TabIndex = 1
        '
        'cmdBeitragszahlerSuchen
        '
        Me.cmdBeitragszahlerSuchen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdBeitragszahlerSuchen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdBeitragszahlerSuchen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdBeitragszahlerSuchen.Appearance.Options.UseBackColor = True
        Me.cmdBeitragszahlerSuchen.Appearance.Options.UseFont = True
        Me.cmdBeitragszahlerSuchen.Appearance.Options.UseForeColor = True
        Me.cmdBeitragszahlerSuchen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdBeitragszahlerSuchen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBeitragszahlerSuchen.Location = New System.Drawing.Point(484, 35)
        Me.cmdBeitragszahlerSuchen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdBeitragszahlerSuchen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdBeitragszahlerSuchen.Name = "cmdBeitragszahlerSuchen"
        Me.cmdBeitragszahlerSuchen.Size = New System.Drawing.Size(163, 20)
        Me.cmdBeitragszahlerSuchen.TabIndex = 2
        Me.cmdBeitragszahlerSuchen.TabStop = False
        Me.cmdBeitragszahlerSuchen.Text = "Beitragszahler suchen"
        Me.cmdBeitragszahlerSuchen.Visible = False
        '
        'suffixBIC
        '
        Me.suffixBIC.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixBIC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBIC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBIC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixBIC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixBIC.Location = New System.Drawing.Point(485, 191)
        Me.suffixBIC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBIC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBIC.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixBIC.Name = "suffixBIC"
        Me.suffixBIC.Size = New System.Drawing.Size(127, 14)
        Me.suffixBIC.TabIndex = 13
        Me.suffixBIC.Text = "(z.B. COBADEFFXXX)"
        '
        'suffixIBAN
        '
        Me.suffixIBAN.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixIBAN.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixIBAN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixIBAN.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixIBAN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.suffixIBAN.Location = New System.Drawing.Point(485, 159)
        Me.suffixIBAN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixIBAN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixIBAN.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixIBAN.Name = "suffixIBAN"
        Me.suffixIBAN.Size = New System.Drawing.Size(214, 14)
        Me.suffixIBAN.TabIndex = 10
        Me.suffixIBAN.Text = "(z.B. DE99100400001234567890)"
        '
        'lblBank
        '
        Me.lblBank.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBank.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBank.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBank.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBank.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBank.Location = New System.Drawing.Point(17, 223)
        Me.lblBank.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBank.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBank.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(195, 16)
        Me.lblBank.TabIndex = 14
        Me.lblBank.Text = "Name der Bank, Ort"
        '
        'lblBIC
        '
        Me.lblBIC.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBIC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBIC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBIC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBIC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBIC.Location = New System.Drawing.Point(17, 191)
        Me.lblBIC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBIC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBIC.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBIC.Name = "lblBIC"
        Me.lblBIC.Size = New System.Drawing.Size(195, 16)
        Me.lblBIC.TabIndex = 11
        Me.lblBIC.Text = "BIC (SWIFT-Code)"
        '
        'lblIBAN
        '
        Me.lblIBAN.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblIBAN.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblIBAN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblIBAN.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblIBAN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIBAN.Location = New System.Drawing.Point(17, 159)
        Me.lblIBAN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblIBAN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblIBAN.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblIBAN.Name = "lblIBAN"
        Me.lblIBAN.Size = New System.Drawing.Size(195, 16)
        Me.lblIBAN.TabIndex = 8
        Me.lblIBAN.Text = "IBAN"
        '
        'txtBank
        '
        Me.txtBank.EditValue = ""
        Me.txtBank.Fehlermeldung = Nothing
        Me.txtBank.HideValueByDisabling = True
        Me.txtBank.IsError = False
        Me.txtBank.IsPflichtfeld = False
        Me.txtBank.IsReadOnly = False
        Me.txtBank.KillValueByDisabling = False
        Me.txtBank.Location = New System.Drawing.Point(226, 219)
        Me.txtBank.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBank.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBank.Properties.Appearance.Options.UseFont = True
        Me.txtBank.Properties.Appearance.Options.UseForeColor = True
        Me.txtBank.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBank.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBank.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBank.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBank.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBank.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBank.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBank.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBank.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBank.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBank.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBank.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBank.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBank.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBank.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBank.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBank.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBank.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBank.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBank.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBank.Properties.AutoHeight = False
        Me.txtBank.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtBank.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBank.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBank.Properties.MaxLength = 80
        Me.txtBank.Size = New System.Drawing.Size(245, 25)
        Me.txtBank.TabIndex = 15
        '
        'txtBIC
        '
        Me.txtBIC.EditValue = ""
        Me.txtBIC.Fehlermeldung = Nothing
        Me.txtBIC.HideValueByDisabling = True
        Me.txtBIC.IsError = False
        Me.txtBIC.IsPflichtfeld = False
        Me.txtBIC.IsReadOnly = False
        Me.txtBIC.KillValueByDisabling = False
        Me.txtBIC.Location = New System.Drawing.Point(226, 187)
        Me.txtBIC.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtBIC.Name = "txtBIC"
        Me.txtBIC.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBIC.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBIC.Properties.Appearance.Options.UseFont = True
        Me.txtBIC.Properties.Appearance.Options.UseForeColor = True
        Me.txtBIC.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBIC.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBIC.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBIC.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBIC.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBIC.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBIC.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBIC.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBIC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBIC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBIC.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBIC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBIC.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBIC.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBIC.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBIC.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBIC.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBIC.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBIC.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBIC.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBIC.Properties.AutoHeight = False
        Me.txtBIC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtBIC.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBIC.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBIC.Properties.MaxLength = 11
        Me.txtBIC.Size = New System.Drawing.Size(245, 25)
        Me.txtBIC.TabIndex = 12
        '
        'cmbFaelligkeit
        '
        Me.cmbFaelligkeit.EditValue = "zur Fälligkeit"
        Me.cmbFaelligkeit.Enabled = False
        Me.cmbFaelligkeit.Fehlermeldung = Nothing
        Me.cmbFaelligkeit.IsError = False
        Me.cmbFaelligkeit.IsPflichtfeld = False
        Me.cmbFaelligkeit.IsReadOnly = False
        Me.cmbFaelligkeit.Location = New System.Drawing.Point(226, 123)
        Me.cmbFaelligkeit.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbFaelligkeit.Name = "cmbFaelligkeit"
        Me.cmbFaelligkeit.OnlyListentries = True
        Me.cmbFaelligkeit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cmbFaelligkeit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbFaelligkeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFaelligkeit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbFaelligkeit.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFaelligkeit.Properties.Appearance.Options.UseFont = True
        Me.cmbFaelligkeit.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFaelligkeit.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbFaelligkeit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbFaelligkeit.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFaelligkeit.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFaelligkeit.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbFaelligkeit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFaelligkeit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbFaelligkeit.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbFaelligkeit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbFaelligkeit.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbFaelligkeit.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbFaelligkeit.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFaelligkeit.Properties.AutoHeight = False
        Me.cmbFaelligkeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.cmbFaelligkeit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFaelligkeit.Properties.Items.AddRange(New Object() {"zur Fälligkeit", "1. des Monats", "8. des Monats", "15. des Monats", "22. des Monats"})
        Me.cmbFaelligkeit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbFaelligkeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbFaelligkeit.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbFaelligkeit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFaelligkeit.ShowErrorMsg = True
        Me.cmbFaelligkeit.Size = New System.Drawing.Size(245, 25)
        Me.cmbFaelligkeit.TabIndex = 7
        '
        'lblFaelligkeit
        '
        Me.lblFaelligkeit.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFaelligkeit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFaelligkeit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFaelligkeit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFaelligkeit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFaelligkeit.Location = New System.Drawing.Point(17, 127)
        Me.lblFaelligkeit.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFaelligkeit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFaelligkeit.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFaelligkeit.Name = "lblFaelligkeit"
        Me.lblFaelligkeit.Size = New System.Drawing.Size(195, 16)
        Me.lblFaelligkeit.TabIndex = 6
        Me.lblFaelligkeit.Text = "Abbuchungstag"
        '
        'txtIBAN
        '
        Me.txtIBAN.EditValue = ""
        Me.txtIBAN.Fehlermeldung = Nothing
        Me.txtIBAN.HideValueByDisabling = True
        Me.txtIBAN.IsError = False
        Me.txtIBAN.IsPflichtfeld = False
        Me.txtIBAN.IsReadOnly = False
        Me.txtIBAN.KillValueByDisabling = False
        Me.txtIBAN.Location = New System.Drawing.Point(226, 155)
        Me.txtIBAN.Margin = New System.Windows.Forms.Padding(4, 4, 10, 3)
        Me.txtIBAN.Name = "txtIBAN"
        Me.txtIBAN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtIBAN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtIBAN.Properties.Appearance.Options.UseFont = True
        Me.txtIBAN.Properties.Appearance.Options.UseForeColor = True
        Me.txtIBAN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtIBAN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtIBAN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtIBAN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtIBAN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtIBAN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtIBAN.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtIBAN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtIBAN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtIBAN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtIBAN.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtIBAN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtIBAN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtIBAN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtIBAN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtIBAN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtIBAN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtIBAN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtIBAN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtIBAN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtIBAN.Properties.AutoHeight = False
        Me.txtIBAN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtIBAN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtIBAN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtIBAN.Properties.MaxLength = 22
        Me.txtIBAN.Size = New System.Drawing.Size(245, 25)
        Me.txtIBAN.TabIndex = 9
        '
        'optEinzugsermaechtigung
        '
        Me.optEinzugsermaechtigung.EditValue = CType(False, Object)
        Me.optEinzugsermaechtigung.Location = New System.Drawing.Point(226, 91)
        Me.optEinzugsermaechtigung.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
