Partial Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAllgemeineFragenHaft))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp00aJagdhaftpflicht = New Tarifrechner.genGroupBox()
        Me.GenLabel10 = New Tarifrechner.genLabel()
        Me.optJagdKünftig = New DevExpress.XtraEditors.RadioGroup()
        Me.optJagdBestätigung = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GenLabel2 = New Tarifrechner.genLabel()
        Me.grp02bBoote = New Tarifrechner.genGroupBox()
        Me.cmdAddDetailBoot = New DevExpress.XtraEditors.SimpleButton()
        Me.objDetailBoot1 = New Tarifrechner.ucBoot()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.grp01bVereinbarungenGSO = New Tarifrechner.genGroupBox()
        Me.txtVereinbarung2 = New Tarifrechner.genTextEdit()
        Me.txtVereinbarung1 = New Tarifrechner.genTextEdit()
        Me.lblVereinbarung1 = New Tarifrechner.genLabel()
        Me.lblVereinbarung2 = New Tarifrechner.genLabel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.grp00cVereinbarungen = New Tarifrechner.genGroupBox()
        Me.memoVereinbarungen = New DevExpress.XtraEditors.MemoEdit()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GenLabel11 = New Tarifrechner.genLabel()
        Me.grp00bRisikoanschrift = New Tarifrechner.genGroupBox()
        Me.cmdAnschriftUebernehmen = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPLZ = New Tarifrechner.genTextEdit()
        Me.txtOrt = New Tarifrechner.genTextEdit()
        Me.txtStrasse = New Tarifrechner.genTextEdit()
        Me.lblStrasse = New Tarifrechner.genLabel()
        Me.lblPLZOrt = New Tarifrechner.genLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.grp00LaufzeitZahlweise = New Tarifrechner.genGroupBox()
        Me.lblJährlich = New Tarifrechner.genLabel()
        Me.lblEinmalig = New Tarifrechner.genLabel()
        Me.GenLabel6 = New Tarifrechner.genLabel()
        Me.GenLabel7 = New Tarifrechner.genLabel()
        Me.txtVertrag = New Tarifrechner.genTextEdit()
        Me.GenLabel8 = New Tarifrechner.genLabel()
        Me.optVertrag = New DevExpress.XtraEditors.RadioGroup()
        Me.GenLabel4 = New Tarifrechner.genLabel()
        Me.GenLabel3 = New Tarifrechner.genLabel()
        Me.lblZahlweise = New Tarifrechner.genLabel()
        Me.optZahlweise = New DevExpress.XtraEditors.RadioGroup()
        Me.dtmVertragsende = New DevExpress.XtraEditors.DateEdit()
        Me.sufVertragsende = New Tarifrechner.genLabel()
        Me.optVertragsdauer = New DevExpress.XtraEditors.RadioGroup()
        Me.dtmVertragsbeginn = New DevExpress.XtraEditors.DateEdit()
        Me.sufVertragsbeginn = New Tarifrechner.genLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblVertragsbeginn = New Tarifrechner.genLabel()
        Me.lblVertragsdauer = New Tarifrechner.genLabel()
        Me.grp04Umweltrisiken = New Tarifrechner.genGroupBox()
        Me.infoFrage04_01 = New System.Windows.Forms.PictureBox()
        Me.lblFrage04_02a = New Tarifrechner.genLabel()
        Me.lblFrage04_03a = New Tarifrechner.genLabel()
        Me.lblFrage04_03 = New Tarifrechner.genLabel()
        Me.txtFrage04_03a = New Tarifrechner.genTextEdit()
        Me.optFrage04_03 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblFrage04_02 = New Tarifrechner.genLabel()
        Me.txtFrage04_02a = New Tarifrechner.genTextEdit()
        Me.lblFrage04_01 = New Tarifrechner.genLabel()
        Me.optFrage04_02 = New DevExpress.XtraEditors.RadioGroup()
        Me.optFrage04_01 = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grp03Produkthaftpflichtversicherung = New Tarifrechner.genGroupBox()
        Me.lblFrage03_02a = New Tarifrechner.genLabel()
        Me.perFrage03_02a3 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR()
        Me.lblFrage03_02a3 = New Tarifrechner.genLabel()
        Me.lblFrage03_02a2 = New Tarifrechner.genLabel()
        Me.txtFrage03_02a2 = New Tarifrechner.genTextEdit()
        Me.lblFrage03_02a1 = New Tarifrechner.genLabel()
        Me.memoFrage03_01a = New DevExpress.XtraEditors.MemoEdit()
        Me.txtFrage03_02a1 = New Tarifrechner.genTextEdit()
        Me.lblFrage03_02 = New Tarifrechner.genLabel()
        Me.optFrage03_02 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblFrage03_01a = New Tarifrechner.genLabel()
        Me.lblFrage03_01 = New Tarifrechner.genLabel()
        Me.optFrage03_01 = New DevExpress.XtraEditors.RadioGroup()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grp02Filialen = New Tarifrechner.genGroupBox()
        Me.cmdAddDetailFilialen = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.objDetailFilialen1 = New Tarifrechner.ucDetailFilialen()
        Me.grp01AllgemeineFragen = New Tarifrechner.genGroupBox()
        Me.memoFrage01_01 = New DevExpress.XtraEditors.MemoEdit()
        Me.info03AntragAblehnung = New System.Windows.Forms.PictureBox()
        Me.GenLabel1 = New Tarifrechner.genLabel()
        Me.memoFrage01_06 = New DevExpress.XtraEditors.MemoEdit()
        Me.curFrage01_05 = New Tarifrechner.genNumericEdit()
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        Me.perFrage01_04 = New Tarifrechner.genNumericEdit()
        Me.suffixBS = New Tarifrechner.genLabelEUR()
        Me.lblFrage01_01 = New Tarifrechner.genLabel()
        Me.lblFrage01_06 = New Tarifrechner.genLabel()
        Me.lblFrage01_05 = New Tarifrechner.genLabel()
        Me.lblFrage01_04 = New Tarifrechner.genLabel()
        Me.lblFrage01_03 = New Tarifrechner.genLabel()
        Me.optFrage01_03 = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00aJagdhaftpflicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00aJagdhaftpflicht.SuspendLayout()
        CType(Me.optJagdKünftig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optJagdBestätigung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02bBoote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02bBoote.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01bVereinbarungenGSO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01bVereinbarungenGSO.SuspendLayout()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00cVereinbarungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00cVereinbarungen.SuspendLayout()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00bRisikoanschrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00bRisikoanschrift.SuspendLayout()
        CType(Me.txtPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00LaufzeitZahlweise.SuspendLayout()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Umweltrisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Umweltrisiken.SuspendLayout()
        CType(Me.infoFrage04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrage04_03a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage04_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrage04_02a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage04_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage04_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Produkthaftpflichtversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Produkthaftpflichtversicherung.SuspendLayout()
        CType(Me.perFrage03_02a3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrage03_02a2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoFrage03_01a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrage03_02a1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage03_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage03_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Filialen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Filialen.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01AllgemeineFragen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01AllgemeineFragen.SuspendLayout()
        CType(Me.memoFrage01_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03AntragAblehnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoFrage01_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curFrage01_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perFrage01_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFrage01_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grp00aJagdhaftpflicht
        '
        Me.grp00aJagdhaftpflicht.AktivesPanel = True
        Me.grp00aJagdhaftpflicht.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp00aJagdhaftpflicht.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp00aJagdhaftpflicht.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00aJagdhaftpflicht.Appearance.Options.UseBackColor = True
        Me.grp00aJagdhaftpflicht.Appearance.Options.UseBorderColor = True
        Me.grp00aJagdhaftpflicht.Appearance.Options.UseFont = True
        Me.grp00aJagdhaftpflicht.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00aJagdhaftpflicht.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp00aJagdhaftpflicht.AppearanceCaption.Options.UseFont = True
        Me.grp00aJagdhaftpflicht.AppearanceCaption.Options.UseForeColor = True
        Me.grp00aJagdhaftpflicht.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp00aJagdhaftpflicht.Controls.Add(Me.GenLabel10)
        Me.grp00aJagdhaftpflicht.Controls.Add(Me.optJagdKünftig)
        Me.grp00aJagdhaftpflicht.Controls.Add(Me.optJagdBestätigung)
        Me.grp00aJagdhaftpflicht.Controls.Add(Me.PictureBox8)
        Me.grp00aJagdhaftpflicht.Controls.Add(Me.GenLabel2)
        Me.grp00aJagdhaftpflicht.FireScrollEventOnMouseWheel = True
        Me.grp00aJagdhaftpflicht.Label = "Jagdhaftpflicht"
        Me.grp00aJagdhaftpflicht.Location = New System.Drawing.Point(0, 246)
        Me.grp00aJagdhaftpflicht.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00aJagdhaftpflicht.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00aJagdhaftpflicht.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00aJagdhaftpflicht.Name = "grp00aJagdhaftpflicht"
        Me.grp00aJagdhaftpflicht.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00aJagdhaftpflicht.Size = New System.Drawing.Size(944, 112)
        Me.grp00aJagdhaftpflicht.TabIndex = 1
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel10.Location = New System.Drawing.Point(17, 69)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(387, 28)
        Me.GenLabel10.TabIndex = 2
        Me.GenLabel10.Text = "Wünschen Sie nach Ablauf der drei Jahre auch künftig eine Versicherungsbestätigun" & _
            "g für drei Jahre?"
        '
        'optJagdKünftig
        '
        Me.optJagdKünftig.Location = New System.Drawing.Point(417, 66)
        Me.optJagdKünftig.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optJagdKünftig.Name = "optJagdKünftig"
        Me.optJagdKünftig.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optJagdKünftig.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdKünftig.Properties.Appearance.Options.UseBackColor = True
        Me.optJagdKünftig.Properties.Appearance.Options.UseFont = True
        Me.optJagdKünftig.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdKünftig.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optJagdKünftig.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdKünftig.Properties.AppearanceFocused.Options.UseFont = True
        Me.optJagdKünftig.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdKünftig.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optJagdKünftig.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optJagdKünftig.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optJagdKünftig.Size = New System.Drawing.Size(100, 25)
        Me.optJagdKünftig.TabIndex = 3
        '
        'optJagdBestätigung
        '
        Me.optJagdBestätigung.EditValue = False
        Me.optJagdBestätigung.Location = New System.Drawing.Point(417, 31)
        Me.optJagdBestätigung.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optJagdBestätigung.Name = "optJagdBestätigung"
        Me.optJagdBestätigung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optJagdBestätigung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdBestätigung.Properties.Appearance.Options.UseBackColor = True
        Me.optJagdBestätigung.Properties.Appearance.Options.UseFont = True
        Me.optJagdBestätigung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdBestätigung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optJagdBestätigung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdBestätigung.Properties.AppearanceFocused.Options.UseFont = True
        Me.optJagdBestätigung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optJagdBestätigung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optJagdBestätigung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optJagdBestätigung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Für ein Jahr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Für drei Jahre")})
        Me.optJagdBestätigung.Size = New System.Drawing.Size(229, 25)
        Me.optJagdBestätigung.TabIndex = 1
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(17, 35)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(165, 14)
        Me.GenLabel2.TabIndex = 0
        Me.GenLabel2.Text = "Versicherungsbestätigung"
        '
        'grp02bBoote
        '
        Me.grp02bBoote.AktivesPanel = True
        Me.grp02bBoote.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp02bBoote.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp02bBoote.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02bBoote.Appearance.Options.UseBackColor = True
        Me.grp02bBoote.Appearance.Options.UseBorderColor = True
        Me.grp02bBoote.Appearance.Options.UseFont = True
        Me.grp02bBoote.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02bBoote.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp02bBoote.AppearanceCaption.Options.UseFont = True
        Me.grp02bBoote.AppearanceCaption.Options.UseForeColor = True
        Me.grp02bBoote.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp02bBoote.Controls.Add(Me.cmdAddDetailBoot)
        Me.grp02bBoote.Controls.Add(Me.objDetailBoot1)
        Me.grp02bBoote.Controls.Add(Me.PictureBox4)
        Me.grp02bBoote.FireScrollEventOnMouseWheel = True
        Me.grp02bBoote.Label = "Bootsmerkmale"
        Me.grp02bBoote.Location = New System.Drawing.Point(0, 1126)
        Me.grp02bBoote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02bBoote.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02bBoote.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02bBoote.Name = "grp02bBoote"
        Me.grp02bBoote.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02bBoote.Size = New System.Drawing.Size(944, 116)
        Me.grp02bBoote.TabIndex = 10
        '
        'cmdAddDetailBoot
        '
        Me.cmdAddDetailBoot.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddDetailBoot.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddDetailBoot.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddDetailBoot.Appearance.Options.UseBackColor = True
        Me.cmdAddDetailBoot.Appearance.Options.UseFont = True
        Me.cmdAddDetailBoot.Appearance.Options.UseForeColor = True
        Me.cmdAddDetailBoot.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdAddDetailBoot.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAddDetailBoot.Location = New System.Drawing.Point(626, 81)
        Me.cmdAddDetailBoot.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailBoot.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailBoot.Name = "cmdAddDetailBoot"
        Me.cmdAddDetailBoot.Size = New System.Drawing.Size(128, 20)
        Me.cmdAddDetailBoot.TabIndex = 1
        Me.cmdAddDetailBoot.TabStop = False
        Me.cmdAddDetailBoot.Text = "Boot hinzufügen"
        '
        'objDetailBoot1
        '
        Me.objDetailBoot1.AllowDelete = True
        Me.objDetailBoot1.AllowEdit = True
        Me.objDetailBoot1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailBoot1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.objDetailBoot1.LfdNummer = 0
        Me.objDetailBoot1.Location = New System.Drawing.Point(17, 30)
        Me.objDetailBoot1.Name = "objDetailBoot1"
        Me.objDetailBoot1.ShowCaptionLine = True
        Me.objDetailBoot1.ShowDataRow = True
        Me.objDetailBoot1.Size = New System.Drawing.Size(805, 43)
        Me.objDetailBoot1.TabIndex = 20
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'grp01bVereinbarungenGSO
        '
        Me.grp01bVereinbarungenGSO.AktivesPanel = True
        Me.grp01bVereinbarungenGSO.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp01bVereinbarungenGSO.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp01bVereinbarungenGSO.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseBackColor = True
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseBorderColor = True
        Me.grp01bVereinbarungenGSO.Appearance.Options.UseFont = True
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01bVereinbarungenGSO.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Options.UseFont = True
        Me.grp01bVereinbarungenGSO.AppearanceCaption.Options.UseForeColor = True
        Me.grp01bVereinbarungenGSO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung2)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.txtVereinbarung1)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.lblVereinbarung1)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.lblVereinbarung2)
        Me.grp01bVereinbarungenGSO.Controls.Add(Me.PictureBox9)
        Me.grp01bVereinbarungenGSO.FireScrollEventOnMouseWheel = True
        Me.grp01bVereinbarungenGSO.Label = "Vereinbarungen"
        Me.grp01bVereinbarungenGSO.Location = New System.Drawing.Point(0, 918)
        Me.grp01bVereinbarungenGSO.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01bVereinbarungenGSO.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01bVereinbarungenGSO.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01bVereinbarungenGSO.Name = "grp01bVereinbarungenGSO"
        Me.grp01bVereinbarungenGSO.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01bVereinbarungenGSO.Size = New System.Drawing.Size(944, 72)
        Me.grp01bVereinbarungenGSO.TabIndex = 9
        '
        'txtVereinbarung2
        '
        Me.txtVereinbarung2.EditValue = ""
        Me.txtVereinbarung2.Enabled = False
        Me.txtVereinbarung2.Fehlermeldung = Nothing
        Me.txtVereinbarung2.HideValueByDisabling = True
        Me.txtVereinbarung2.IsError = False
        Me.txtVereinbarung2.IsPflichtfeld = False
        Me.txtVereinbarung2.IsReadOnly = False
        Me.txtVereinbarung2.KillValueByDisabling = False
        Me.txtVereinbarung2.Location = New System.Drawing.Point(417, 64)
        Me.txtVereinbarung2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung2.Name = "txtVereinbarung2"
        Me.txtVereinbarung2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung2.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung2.Properties.AutoHeight = False
        Me.txtVereinbarung2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtVereinbarung2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung2.Properties.MaxLength = 80
        Me.txtVereinbarung2.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung2.TabIndex = 21
        Me.txtVereinbarung2.Visible = False
        '
        'txtVereinbarung1
        '
        Me.txtVereinbarung1.EditValue = ""
        Me.txtVereinbarung1.Enabled = False
        Me.txtVereinbarung1.Fehlermeldung = Nothing
        Me.txtVereinbarung1.HideValueByDisabling = True
        Me.txtVereinbarung1.IsError = False
        Me.txtVereinbarung1.IsPflichtfeld = False
        Me.txtVereinbarung1.IsReadOnly = False
        Me.txtVereinbarung1.KillValueByDisabling = False
        Me.txtVereinbarung1.Location = New System.Drawing.Point(417, 32)
        Me.txtVereinbarung1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVereinbarung1.Name = "txtVereinbarung1"
        Me.txtVereinbarung1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.Appearance.Options.UseFont = True
        Me.txtVereinbarung1.Properties.Appearance.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVereinbarung1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVereinbarung1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVereinbarung1.Properties.AutoHeight = False
        Me.txtVereinbarung1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtVereinbarung1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung1.Properties.MaxLength = 80
        Me.txtVereinbarung1.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung1.TabIndex = 20
        '
        'lblVereinbarung1
        '
        Me.lblVereinbarung1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVereinbarung1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVereinbarung1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVereinbarung1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVereinbarung1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVereinbarung1.Location = New System.Drawing.Point(17, 37)
        Me.lblVereinbarung1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVereinbarung1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVereinbarung1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVereinbarung1.Name = "lblVereinbarung1"
        Me.lblVereinbarung1.Size = New System.Drawing.Size(387, 14)
        Me.lblVereinbarung1.TabIndex = 0
        Me.lblVereinbarung1.Text = "Vereinbarungen zum Beitrag wurden getroffen mit"
        '
        'lblVereinbarung2
        '
        Me.lblVereinbarung2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVereinbarung2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVereinbarung2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVereinbarung2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVereinbarung2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVereinbarung2.Location = New System.Drawing.Point(17, 67)
        Me.lblVereinbarung2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVereinbarung2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVereinbarung2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVereinbarung2.Name = "lblVereinbarung2"
        Me.lblVereinbarung2.Size = New System.Drawing.Size(387, 14)
        Me.lblVereinbarung2.TabIndex = 3
        Me.lblVereinbarung2.Text = "Vereinbarungen über die Annahme wurden getroffen mit"
        Me.lblVereinbarung2.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox9.TabIndex = 19
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'grp00cVereinbarungen
        '
        Me.grp00cVereinbarungen.AktivesPanel = True
        Me.grp00cVereinbarungen.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp00cVereinbarungen.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp00cVereinbarungen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00cVereinbarungen.Appearance.Options.UseBackColor = True
        Me.grp00cVereinbarungen.Appearance.Options.UseBorderColor = True
        Me.grp00cVereinbarungen.Appearance.Options.UseFont = True
        Me.grp00cVereinbarungen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00cVereinbarungen.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp00cVereinbarungen.AppearanceCaption.Options.UseFont = True
        Me.grp00cVereinbarungen.AppearanceCaption.Options.UseForeColor = True
        Me.grp00cVereinbarungen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp00cVereinbarungen.Controls.Add(Me.memoVereinbarungen)
        Me.grp00cVereinbarungen.Controls.Add(Me.PictureBox7)
        Me.grp00cVereinbarungen.Controls.Add(Me.GenLabel11)
        Me.grp00cVereinbarungen.FireScrollEventOnMouseWheel = True
        Me.grp00cVereinbarungen.Label = "Besondere Vereinbarungen"
        Me.grp00cVereinbarungen.Location = New System.Drawing.Point(0, 502)
        Me.grp00cVereinbarungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00cVereinbarungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00cVereinbarungen.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00cVereinbarungen.Name = "grp00cVereinbarungen"
        Me.grp00cVereinbarungen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00cVereinbarungen.Size = New System.Drawing.Size(944, 121)
        Me.grp00cVereinbarungen.TabIndex = 3
        '
        'memoVereinbarungen
        '
        Me.memoVereinbarungen.EditValue = ""
        Me.memoVereinbarungen.Location = New System.Drawing.Point(417, 31)
        Me.memoVereinbarungen.Name = "memoVereinbarungen"
        Me.memoVereinbarungen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.Appearance.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoVereinbarungen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceFocused.Options.UseFont = True
        Me.memoVereinbarungen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoVereinbarungen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.memoVereinbarungen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.memoVereinbarungen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoVereinbarungen.Size = New System.Drawing.Size(488, 75)
        Me.memoVereinbarungen.TabIndex = 1
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 19
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
