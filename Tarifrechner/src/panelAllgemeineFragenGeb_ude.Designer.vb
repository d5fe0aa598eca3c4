Partial Class panelGebäudeAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeAllgemeineFragen))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grp07AngabenElementar = New Tarifrechner.genGroupBox
        Me.opt07_1 = New DevExpress.XtraEditors.RadioGroup
        Me.opt07_2 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel19 = New Tarifrechner.genLabel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.GenLabel20 = New Tarifrechner.genLabel
        Me.grp06AngabenSturm = New Tarifrechner.genGroupBox
        Me.txt06_4 = New Tarifrechner.genTextEdit
        Me.GenLabel15 = New Tarifrechner.genLabel
        Me.txt06_2 = New Tarifrechner.genTextEdit
        Me.opt06_1 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel16 = New Tarifrechner.genLabel
        Me.GenLabel17 = New Tarifrechner.genLabel
        Me.opt06_3 = New DevExpress.XtraEditors.RadioGroup
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GenLabel18 = New Tarifrechner.genLabel
        Me.grp08Vereinbarungen = New Tarifrechner.genGroupBox
        Me.txtVereinbarung2 = New Tarifrechner.genTextEdit
        Me.txtVereinbarung1 = New Tarifrechner.genTextEdit
        Me.lblVereinbarung1 = New Tarifrechner.genLabel
        Me.lblVereinbarung2 = New Tarifrechner.genLabel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.grp00LaufzeitZahlweise = New Tarifrechner.genGroupBox
        Me.lblJährlich = New Tarifrechner.genLabel
        Me.lblEinmalig = New Tarifrechner.genLabel
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.txtVertrag = New Tarifrechner.genTextEdit
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.optVertrag = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.lblZahlweise = New Tarifrechner.genLabel
        Me.optZahlweise = New DevExpress.XtraEditors.RadioGroup
        Me.dtmVertragsende = New DevExpress.XtraEditors.DateEdit
        Me.sufVertragsende = New Tarifrechner.genLabel
        Me.optVertragsdauer = New DevExpress.XtraEditors.RadioGroup
        Me.dtmVertragsbeginn = New DevExpress.XtraEditors.DateEdit
        Me.sufVertragsbeginn = New Tarifrechner.genLabel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.lblVertragsbeginn = New Tarifrechner.genLabel
        Me.lblVertragsdauer = New Tarifrechner.genLabel
        Me.grp05AngabenLeitungswasser = New Tarifrechner.genGroupBox
        Me.opt05_1 = New DevExpress.XtraEditors.RadioGroup
        Me.lbl05_1 = New Tarifrechner.genLabel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.grp01WeitereAngaben = New Tarifrechner.genGroupBox
        Me.txtAbwBetriebsart = New Tarifrechner.genTextEdit
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.memoVereinbarungen = New DevExpress.XtraEditors.MemoEdit
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.GenLabel11 = New Tarifrechner.genLabel
        Me.grp02AllgAngaben = New Tarifrechner.genGroupBox
        Me.opt02_4 = New Tarifrechner.genOptionBox
        Me.lblBesitzGebaeude = New Tarifrechner.genLabel
        Me.opt02_3 = New Tarifrechner.genOptionBox
        Me.lblBesitzBetrieb = New Tarifrechner.genLabel
        Me.opt02_2 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.opt02_1 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grp04AngabenFeuer = New Tarifrechner.genGroupBox
        Me.opt04_1 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel12 = New Tarifrechner.genLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.grp03Unterversicherungsverzicht = New Tarifrechner.genGroupBox
        Me.opt03_2 = New DevExpress.XtraEditors.RadioGroup
        Me.opt03_1 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel9 = New Tarifrechner.genLabel
        Me.info03Unterversicherungsverzicht = New System.Windows.Forms.PictureBox
        Me.GenLabel10 = New Tarifrechner.genLabel
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07AngabenElementar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07AngabenElementar.SuspendLayout()
        CType(Me.opt07_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt07_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp06AngabenSturm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06AngabenSturm.SuspendLayout()
        CType(Me.txt06_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt06_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt06_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt06_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp08Vereinbarungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp08Vereinbarungen.SuspendLayout()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.grp05AngabenLeitungswasser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05AngabenLeitungswasser.SuspendLayout()
        CType(Me.opt05_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01WeitereAngaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01WeitereAngaben.SuspendLayout()
        CType(Me.txtAbwBetriebsart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02AllgAngaben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02AllgAngaben.SuspendLayout()
        CType(Me.opt02_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt02_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt02_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt02_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04AngabenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04AngabenFeuer.SuspendLayout()
        CType(Me.opt04_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Unterversicherungsverzicht.SuspendLayout()
        CType(Me.opt03_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt03_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'grp07AngabenElementar
        '
        Me.grp07AngabenElementar.AktivesPanel = True
        Me.grp07AngabenElementar.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp07AngabenElementar.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp07AngabenElementar.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp07AngabenElementar.Appearance.Options.UseBackColor = True
        Me.grp07AngabenElementar.Appearance.Options.UseBorderColor = True
        Me.grp07AngabenElementar.Appearance.Options.UseFont = True
        Me.grp07AngabenElementar.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp07AngabenElementar.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp07AngabenElementar.AppearanceCaption.Options.UseFont = True
        Me.grp07AngabenElementar.AppearanceCaption.Options.UseForeColor = True
        Me.grp07AngabenElementar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp07AngabenElementar.Controls.Add(Me.opt07_1)
        Me.grp07AngabenElementar.Controls.Add(Me.opt07_2)
        Me.grp07AngabenElementar.Controls.Add(Me.GenLabel19)
        Me.grp07AngabenElementar.Controls.Add(Me.PictureBox8)
        Me.grp07AngabenElementar.Controls.Add(Me.GenLabel20)
        Me.grp07AngabenElementar.FireScrollEventOnMouseWheel = True
        Me.grp07AngabenElementar.Label = "Allgemeine Fragen für das Risiko Elementargefahren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp07AngabenElementar.Location = New System.Drawing.Point(0, 1044)
        Me.grp07AngabenElementar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp07AngabenElementar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp07AngabenElementar.Margin = New System.Windows.Forms.Padding(5)
        Me.grp07AngabenElementar.Name = "grp07AngabenElementar"
        Me.grp07AngabenElementar.Padding = New System.Windows.Forms.Padding(5)
        Me.grp07AngabenElementar.Size = New System.Drawing.Size(944, 126)
        Me.grp07AngabenElementar.TabIndex = 7
        '
        'opt07_1
        '
        Me.opt07_1.Location = New System.Drawing.Point(600, 32)
        Me.opt07_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt07_1.Name = "opt07_1"
        Me.opt07_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt07_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt07_1.Properties.Appearance.Options.UseFont = True
        Me.opt07_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt07_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt07_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt07_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt07_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt07_1.Size = New System.Drawing.Size(100, 25)
        Me.opt07_1.TabIndex = 1
        '
        'opt07_2
        '
        Me.opt07_2.Location = New System.Drawing.Point(600, 76)
        Me.opt07_2.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt07_2.Name = "opt07_2"
        Me.opt07_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt07_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_2.Properties.Appearance.Options.UseBackColor = True
        Me.opt07_2.Properties.Appearance.Options.UseFont = True
        Me.opt07_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt07_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt07_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt07_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt07_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt07_2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt07_2.Size = New System.Drawing.Size(100, 25)
        Me.opt07_2.TabIndex = 3
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel19.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(504, 28)
        Me.GenLabel19.TabIndex = 0
        Me.GenLabel19.Text = "Befindet sich das Gebäude in einem vom Wasserwirtschaftsamt ausgewiesenen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Überschwemmungsgebiet? " & _
            ""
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
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel20.Location = New System.Drawing.Point(17, 80)
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(529, 28)
        Me.GenLabel20.TabIndex = 2
        Me.GenLabel20.Text = "War das Grundstück oder seine Umgebung bereits von Elementarschäden betroffen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder liegt es" & _
            " in einem durch Elementarschäden gefährdeten Gebiet?"
        '
        'grp06AngabenSturm
        '
        Me.grp06AngabenSturm.AktivesPanel = True
        Me.grp06AngabenSturm.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp06AngabenSturm.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp06AngabenSturm.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp06AngabenSturm.Appearance.Options.UseBackColor = True
        Me.grp06AngabenSturm.Appearance.Options.UseBorderColor = True
        Me.grp06AngabenSturm.Appearance.Options.UseFont = True
        Me.grp06AngabenSturm.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp06AngabenSturm.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp06AngabenSturm.AppearanceCaption.Options.UseFont = True
        Me.grp06AngabenSturm.AppearanceCaption.Options.UseForeColor = True
        Me.grp06AngabenSturm.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp06AngabenSturm.Controls.Add(Me.txt06_4)
        Me.grp06AngabenSturm.Controls.Add(Me.GenLabel15)
        Me.grp06AngabenSturm.Controls.Add(Me.txt06_2)
        Me.grp06AngabenSturm.Controls.Add(Me.opt06_1)
        Me.grp06AngabenSturm.Controls.Add(Me.GenLabel16)
        Me.grp06AngabenSturm.Controls.Add(Me.GenLabel17)
        Me.grp06AngabenSturm.Controls.Add(Me.opt06_3)
        Me.grp06AngabenSturm.Controls.Add(Me.PictureBox6)
        Me.grp06AngabenSturm.Controls.Add(Me.GenLabel18)
        Me.grp06AngabenSturm.FireScrollEventOnMouseWheel = True
        Me.grp06AngabenSturm.Label = "Allgemeine Fragen für das Risiko Sturm (auch Mietverlust)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp06AngabenSturm.Location = New System.Drawing.Point(0, 859)
        Me.grp06AngabenSturm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp06AngabenSturm.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp06AngabenSturm.Margin = New System.Windows.Forms.Padding(5)
        Me.grp06AngabenSturm.Name = "grp06AngabenSturm"
        Me.grp06AngabenSturm.Padding = New System.Windows.Forms.Padding(5)
        Me.grp06AngabenSturm.Size = New System.Drawing.Size(944, 175)
        Me.grp06AngabenSturm.TabIndex = 6
        '
        'txt06_4
        '
        Me.txt06_4.Enabled = False
        Me.txt06_4.Fehlermeldung = Nothing
        Me.txt06_4.HideValueByDisabling = True
        Me.txt06_4.IsError = False
        Me.txt06_4.IsPflichtfeld = False
        Me.txt06_4.IsReadOnly = False
        Me.txt06_4.KillValueByDisabling = False
        Me.txt06_4.Location = New System.Drawing.Point(417, 135)
        Me.txt06_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt06_4.Name = "txt06_4"
        Me.txt06_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt06_4.Properties.Appearance.Options.UseFont = True
        Me.txt06_4.Properties.Appearance.Options.UseForeColor = True
        Me.txt06_4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt06_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txt06_4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txt06_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txt06_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txt06_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txt06_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt06_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txt06_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.txt06_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txt06_4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt06_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txt06_4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txt06_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txt06_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txt06_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txt06_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt06_4.Properties.AutoHeight = False
        Me.txt06_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txt06_4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txt06_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt06_4.Properties.MaxLength = 80
        Me.txt06_4.Size = New System.Drawing.Size(488, 25)
        Me.txt06_4.TabIndex = 7
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel15.Location = New System.Drawing.Point(24, 140)
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(201, 14)
        Me.GenLabel15.TabIndex = 6
        Me.GenLabel15.Text = "Wenn ja, für welches Gebäude?"
        '
        'txt06_2
        '
        Me.txt06_2.Enabled = False
        Me.txt06_2.Fehlermeldung = Nothing
        Me.txt06_2.HideValueByDisabling = True
        Me.txt06_2.IsError = False
        Me.txt06_2.IsPflichtfeld = False
        Me.txt06_2.IsReadOnly = False
        Me.txt06_2.KillValueByDisabling = False
        Me.txt06_2.Location = New System.Drawing.Point(417, 64)
        Me.txt06_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt06_2.Name = "txt06_2"
        Me.txt06_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt06_2.Properties.Appearance.Options.UseFont = True
        Me.txt06_2.Properties.Appearance.Options.UseForeColor = True
        Me.txt06_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt06_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txt06_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txt06_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txt06_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txt06_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txt06_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt06_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txt06_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txt06_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txt06_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txt06_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt06_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txt06_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txt06_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txt06_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txt06_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txt06_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt06_2.Properties.AutoHeight = False
        Me.txt06_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txt06_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txt06_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt06_2.Properties.MaxLength = 80
        Me.txt06_2.Size = New System.Drawing.Size(488, 25)
        Me.txt06_2.TabIndex = 3
        '
        'opt06_1
        '
        Me.opt06_1.Location = New System.Drawing.Point(600, 32)
        Me.opt06_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt06_1.Name = "opt06_1"
        Me.opt06_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt06_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt06_1.Properties.Appearance.Options.UseFont = True
        Me.opt06_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt06_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt06_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt06_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt06_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt06_1.Size = New System.Drawing.Size(100, 25)
        Me.opt06_1.TabIndex = 1
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel16.Location = New System.Drawing.Point(23, 69)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(112, 14)
        Me.GenLabel16.TabIndex = 2
        Me.GenLabel16.Text = "Wenn ja, welche?"
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel17.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(527, 14)
        Me.GenLabel17.TabIndex = 0
        Me.GenLabel17.Text = "Ist eines oder sind mehrere Gebäude nach einer Seite oder mehreren Seiten offen?"
        '
        'opt06_3
        '
        Me.opt06_3.Location = New System.Drawing.Point(600, 103)
        Me.opt06_3.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt06_3.Name = "opt06_3"
        Me.opt06_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt06_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_3.Properties.Appearance.Options.UseBackColor = True
        Me.opt06_3.Properties.Appearance.Options.UseFont = True
        Me.opt06_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt06_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt06_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt06_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt06_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt06_3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt06_3.Size = New System.Drawing.Size(100, 25)
        Me.opt06_3.TabIndex = 5
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 19
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel18.Location = New System.Drawing.Point(17, 107)
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(362, 14)
        Me.GenLabel18.TabIndex = 4
        Me.GenLabel18.Text = "Sind Sonnenkollektoren/Photovoltaikanlagen vorhanden?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'grp08Vereinbarungen
        '
        Me.grp08Vereinbarungen.AktivesPanel = True
        Me.grp08Vereinbarungen.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp08Vereinbarungen.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp08Vereinbarungen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp08Vereinbarungen.Appearance.Options.UseBackColor = True
        Me.grp08Vereinbarungen.Appearance.Options.UseBorderColor = True
        Me.grp08Vereinbarungen.Appearance.Options.UseFont = True
        Me.grp08Vereinbarungen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp08Vereinbarungen.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp08Vereinbarungen.AppearanceCaption.Options.UseFont = True
        Me.grp08Vereinbarungen.AppearanceCaption.Options.UseForeColor = True
        Me.grp08Vereinbarungen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp08Vereinbarungen.Controls.Add(Me.txtVereinbarung2)
        Me.grp08Vereinbarungen.Controls.Add(Me.txtVereinbarung1)
        Me.grp08Vereinbarungen.Controls.Add(Me.lblVereinbarung1)
        Me.grp08Vereinbarungen.Controls.Add(Me.lblVereinbarung2)
        Me.grp08Vereinbarungen.Controls.Add(Me.PictureBox9)
        Me.grp08Vereinbarungen.FireScrollEventOnMouseWheel = True
        Me.grp08Vereinbarungen.Label = "Vereinbarungen"
        Me.grp08Vereinbarungen.Location = New System.Drawing.Point(0, 1180)
        Me.grp08Vereinbarungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp08Vereinbarungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp08Vereinbarungen.Margin = New System.Windows.Forms.Padding(5)
        Me.grp08Vereinbarungen.Name = "grp08Vereinbarungen"
        Me.grp08Vereinbarungen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp08Vereinbarungen.Size = New System.Drawing.Size(944, 72)
        Me.grp08Vereinbarungen.TabIndex = 8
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
        Me.txtVereinbarung2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung2.Properties.MaxLength = 80
        Me.txtVereinbarung2.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung2.TabIndex = 3
        Me.txtVereinbarung2.Visible = False
        '
        'txtVereinbarung1
        '
        Me.txtVereinbarung1.EditValue = ""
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
        Me.txtVereinbarung1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVereinbarung1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVereinbarung1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVereinbarung1.Properties.MaxLength = 80
        Me.txtVereinbarung1.Size = New System.Drawing.Size(488, 25)
        Me.txtVereinbarung1.TabIndex = 1
        '
        'lblVereinbarung1
        '
        Me.lblVereinbarung1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVereinbarung1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVereinbarung1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVereinbarung1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVereinbarung1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblVereinbarung2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVereinbarung2.Location = New System.Drawing.Point(17, 67)
        Me.lblVereinbarung2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVereinbarung2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVereinbarung2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVereinbarung2.Name = "lblVereinbarung2"
        Me.lblVereinbarung2.Size = New System.Drawing.Size(387, 14)
        Me.lblVereinbarung2.TabIndex = 2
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
        Me.grp00LaufzeitZahlweise.Size = New System.Drawing.Size(944, 236)
        Me.grp00LaufzeitZahlweise.TabIndex = 0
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
        Me.lblJährlich.TabIndex = 31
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
        Me.GenLabel6.Location = New System.Drawing.Point(27, 201)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(58, 14)
        Me.GenLabel6.TabIndex = 13
        Me.GenLabel6.Text = "Wenn ja:"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(105, 201)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(105, 14)
        Me.GenLabel7.TabIndex = 14
        Me.GenLabel7.Text = "Vertragsnummer"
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
        Me.txtVertrag.Location = New System.Drawing.Point(417, 196)
        Me.txtVertrag.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVertrag.Name = "txtVertrag"
        Me.txtVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVertrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVertrag.Properties.Appearance.Options.UseFont = True
        Me.txtVertrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtVertrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.txtVertrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.txtVertrag.TabIndex = 29
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel8.Location = New System.Drawing.Point(17, 169)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(155, 14)
        Me.GenLabel8.TabIndex = 11
        Me.GenLabel8.Text = "Bestandsvertrag"
        '
        'optVertrag
        '
        Me.optVertrag.EditValue = False
        Me.optVertrag.Location = New System.Drawing.Point(417, 164)
        Me.optVertrag.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optVertrag.Name = "optVertrag"
        Me.optVertrag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.Appearance.Options.UseBackColor = True
        Me.optVertrag.Properties.Appearance.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertrag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optVertrag.Size = New System.Drawing.Size(100, 25)
        Me.optVertrag.TabIndex = 12
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel4.Location = New System.Drawing.Point(422, 94)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel4.TabIndex = 6
        Me.GenLabel4.Text = "bis"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel3.Location = New System.Drawing.Point(422, 64)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(37, 16)
        Me.GenLabel3.TabIndex = 3
        Me.GenLabel3.Text = "von"
        '
        'lblZahlweise
        '
        Me.lblZahlweise.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblZahlweise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZahlweise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZahlweise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblZahlweise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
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
        Me.optZahlweise.Name = "optZahlweise"
        Me.optZahlweise.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optZahlweise.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.Appearance.Options.UseBackColor = True
        Me.optZahlweise.Properties.Appearance.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceFocused.Options.UseFont = True
        Me.optZahlweise.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optZahlweise.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optZahlweise.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optZahlweise.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "½ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "¼ jährlich"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Short), "Monatlich")})
        Me.optZahlweise.Size = New System.Drawing.Size(388, 37)
        Me.optZahlweise.TabIndex = 10
        '
        'dtmVertragsende
        '
        Me.dtmVertragsende.EditValue = Nothing
        Me.dtmVertragsende.Enabled = False
        Me.dtmVertragsende.Location = New System.Drawing.Point(467, 90)
        Me.dtmVertragsende.Name = "dtmVertragsende"
        Me.dtmVertragsende.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsende.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsende.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsende.Properties.AutoHeight = False
        Me.dtmVertragsende.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmVertragsende.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsende.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsende.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsende.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsende.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsende.TabIndex = 7
        '
        'sufVertragsende
        '
        Me.sufVertragsende.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsende.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsende.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsende.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsende.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufVertragsende.Location = New System.Drawing.Point(574, 94)
        Me.sufVertragsende.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsende.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsende.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsende.Name = "sufVertragsende"
        Me.sufVertragsende.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsende.TabIndex = 8
        Me.sufVertragsende.Text = "(TT.MM.JJJJ)"
        '
        'optVertragsdauer
        '
        Me.optVertragsdauer.EditValue = CType(1, Short)
        Me.optVertragsdauer.Location = New System.Drawing.Point(417, 23)
        Me.optVertragsdauer.Name = "optVertragsdauer"
        Me.optVertragsdauer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optVertragsdauer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.Appearance.Options.UseBackColor = True
        Me.optVertragsdauer.Properties.Appearance.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceFocused.Options.UseFont = True
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optVertragsdauer.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optVertragsdauer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optVertragsdauer.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 Jahr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "3 Jahre"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Individuell")})
        Me.optVertragsdauer.Size = New System.Drawing.Size(292, 31)
        Me.optVertragsdauer.TabIndex = 1
        '
        'dtmVertragsbeginn
        '
        Me.dtmVertragsbeginn.EditValue = Nothing
        Me.dtmVertragsbeginn.Location = New System.Drawing.Point(467, 59)
        Me.dtmVertragsbeginn.Name = "dtmVertragsbeginn"
        Me.dtmVertragsbeginn.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.Appearance.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmVertragsbeginn.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmVertragsbeginn.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmVertragsbeginn.Properties.AutoHeight = False
        Me.dtmVertragsbeginn.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmVertragsbeginn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmVertragsbeginn.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmVertragsbeginn.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmVertragsbeginn.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmVertragsbeginn.Size = New System.Drawing.Size(100, 25)
        Me.dtmVertragsbeginn.TabIndex = 4
        '
        'sufVertragsbeginn
        '
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(574, 63)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 5
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'lblVertragsbeginn
        '
        Me.lblVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVertragsbeginn.Location = New System.Drawing.Point(17, 67)
        Me.lblVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsbeginn.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsbeginn.Name = "lblVertragsbeginn"
        Me.lblVertragsbeginn.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsbeginn.TabIndex = 2
        Me.lblVertragsbeginn.Text = "Vertragslaufzeit"
        '
        'lblVertragsdauer
        '
        Me.lblVertragsdauer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVertragsdauer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVertragsdauer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVertragsdauer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVertragsdauer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVertragsdauer.Location = New System.Drawing.Point(17, 35)
        Me.lblVertragsdauer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVertragsdauer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVertragsdauer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVertragsdauer.Name = "lblVertragsdauer"
        Me.lblVertragsdauer.Size = New System.Drawing.Size(195, 16)
        Me.lblVertragsdauer.TabIndex = 0
        Me.lblVertragsdauer.Text = "Vertragsdauer"
        '
        'grp05AngabenLeitungswasser
        '
        Me.grp05AngabenLeitungswasser.AktivesPanel = True
        Me.grp05AngabenLeitungswasser.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05AngabenLeitungswasser.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05AngabenLeitungswasser.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp05AngabenLeitungswasser.Appearance.Options.UseBackColor = True
        Me.grp05AngabenLeitungswasser.Appearance.Options.UseBorderColor = True
        Me.grp05AngabenLeitungswasser.Appearance.Options.UseFont = True
        Me.grp05AngabenLeitungswasser.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp05AngabenLeitungswasser.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05AngabenLeitungswasser.AppearanceCaption.Options.UseFont = True
        Me.grp05AngabenLeitungswasser.AppearanceCaption.Options.UseForeColor = True
        Me.grp05AngabenLeitungswasser.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05AngabenLeitungswasser.Controls.Add(Me.opt05_1)
        Me.grp05AngabenLeitungswasser.Controls.Add(Me.lbl05_1)
        Me.grp05AngabenLeitungswasser.Controls.Add(Me.PictureBox4)
        Me.grp05AngabenLeitungswasser.FireScrollEventOnMouseWheel = True
        Me.grp05AngabenLeitungswasser.Label = "Allgemeine Fragen für das Risiko Leitungswasser (auch Mietverlust)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp05AngabenLeitungswasser.Location = New System.Drawing.Point(0, 777)
        Me.grp05AngabenLeitungswasser.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05AngabenLeitungswasser.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05AngabenLeitungswasser.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05AngabenLeitungswasser.Name = "grp05AngabenLeitungswasser"
        Me.grp05AngabenLeitungswasser.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05AngabenLeitungswasser.Size = New System.Drawing.Size(944, 72)
        Me.grp05AngabenLeitungswasser.TabIndex = 5
        '
        'opt05_1
        '
        Me.opt05_1.Location = New System.Drawing.Point(600, 32)
        Me.opt05_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt05_1.Name = "opt05_1"
        Me.opt05_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt05_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt05_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt05_1.Properties.Appearance.Options.UseFont = True
        Me.opt05_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt05_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt05_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt05_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt05_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt05_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt05_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt05_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt05_1.Size = New System.Drawing.Size(100, 25)
        Me.opt05_1.TabIndex = 1
        '
        'lbl05_1
        '
        Me.lbl05_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lbl05_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl05_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl05_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbl05_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl05_1.Location = New System.Drawing.Point(17, 36)
        Me.lbl05_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl05_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl05_1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lbl05_1.Name = "lbl05_1"
        Me.lbl05_1.Size = New System.Drawing.Size(569, 14)
        Me.lbl05_1.TabIndex = 0
        Me.lbl05_1.Text = "Sind die Leitungswasseranlagen bereits völlig erneuert worden (Gebäude älter 50 Ja" & _
            "hre)?"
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
        'grp01WeitereAngaben
        '
        Me.grp01WeitereAngaben.AktivesPanel = True
        Me.grp01WeitereAngaben.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01WeitereAngaben.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01WeitereAngaben.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01WeitereAngaben.Appearance.Options.UseBackColor = True
        Me.grp01WeitereAngaben.Appearance.Options.UseBorderColor = True
        Me.grp01WeitereAngaben.Appearance.Options.UseFont = True
        Me.grp01WeitereAngaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01WeitereAngaben.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01WeitereAngaben.AppearanceCaption.Options.UseFont = True
        Me.grp01WeitereAngaben.AppearanceCaption.Options.UseForeColor = True
        Me.grp01WeitereAngaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01WeitereAngaben.Controls.Add(Me.txtAbwBetriebsart)
        Me.grp01WeitereAngaben.Controls.Add(Me.GenLabel1)
        Me.grp01WeitereAngaben.Controls.Add(Me.memoVereinbarungen)
        Me.grp01WeitereAngaben.Controls.Add(Me.PictureBox7)
        Me.grp01WeitereAngaben.Controls.Add(Me.GenLabel11)
        Me.grp01WeitereAngaben.FireScrollEventOnMouseWheel = True
        Me.grp01WeitereAngaben.Label = "Weitere Angaben zum Betrieb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp01WeitereAngaben.Location = New System.Drawing.Point(0, 246)
        Me.grp01WeitereAngaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01WeitereAngaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01WeitereAngaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01WeitereAngaben.Name = "grp01WeitereAngaben"
        Me.grp01WeitereAngaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01WeitereAngaben.Size = New System.Drawing.Size(944, 147)
        Me.grp01WeitereAngaben.TabIndex = 1
        '
        'txtAbwBetriebsart
        '
        Me.txtAbwBetriebsart.EditValue = ""
        Me.txtAbwBetriebsart.Fehlermeldung = Nothing
        Me.txtAbwBetriebsart.HideValueByDisabling = True
        Me.txtAbwBetriebsart.IsError = False
        Me.txtAbwBetriebsart.IsPflichtfeld = False
        Me.txtAbwBetriebsart.IsReadOnly = False
        Me.txtAbwBetriebsart.KillValueByDisabling = False
        Me.txtAbwBetriebsart.Location = New System.Drawing.Point(381, 86)
        Me.txtAbwBetriebsart.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtAbwBetriebsart.Name = "txtAbwBetriebsart"
        Me.txtAbwBetriebsart.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.Appearance.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.Appearance.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAbwBetriebsart.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAbwBetriebsart.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAbwBetriebsart.Properties.AutoHeight = False
        Me.txtAbwBetriebsart.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtAbwBetriebsart.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtAbwBetriebsart.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAbwBetriebsart.Properties.MaxLength = 80
        Me.txtAbwBetriebsart.Size = New System.Drawing.Size(488, 25)
        Me.txtAbwBetriebsart.TabIndex = 1
        Me.txtAbwBetriebsart.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(-19, 91)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(387, 14)
        Me.GenLabel1.TabIndex = 0
        Me.GenLabel1.Text = "Abweichende Betriebsart/erw. Betriebsartenbeschreibung"
        Me.GenLabel1.Visible = False
        '
        'memoVereinbarungen
        '
        Me.memoVereinbarungen.EditValue = ""
        Me.memoVereinbarungen.Location = New System.Drawing.Point(417, 30)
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
        Me.memoVereinbarungen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoVereinbarungen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoVereinbarungen.Size = New System.Drawing.Size(488, 107)
        Me.memoVereinbarungen.TabIndex = 3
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
        Me.GenLabel11.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(235, 14)
        Me.GenLabel11.TabIndex = 2
        Me.GenLabel11.Text = "Besondere Hinweise/Vereinbarungen"
        '
        'grp02AllgAngaben
        '
        Me.grp02AllgAngaben.AktivesPanel = True
        Me.grp02AllgAngaben.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02AllgAngaben.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02AllgAngaben.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02AllgAngaben.Appearance.Options.UseBackColor = True
        Me.grp02AllgAngaben.Appearance.Options.UseBorderColor = True
        Me.grp02AllgAngaben.Appearance.Options.UseFont = True
        Me.grp02AllgAngaben.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02AllgAngaben.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02AllgAngaben.AppearanceCaption.Options.UseFont = True
        Me.grp02AllgAngaben.AppearanceCaption.Options.UseForeColor = True
        Me.grp02AllgAngaben.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02AllgAngaben.Controls.Add(Me.opt02_4)
        Me.grp02AllgAngaben.Controls.Add(Me.lblBesitzGebaeude)
        Me.grp02AllgAngaben.Controls.Add(Me.opt02_3)
        Me.grp02AllgAngaben.Controls.Add(Me.lblBesitzBetrieb)
        Me.grp02AllgAngaben.Controls.Add(Me.opt02_2)
        Me.grp02AllgAngaben.Controls.Add(Me.GenLabel5)
        Me.grp02AllgAngaben.Controls.Add(Me.opt02_1)
        Me.grp02AllgAngaben.Controls.Add(Me.GenLabel2)
        Me.grp02AllgAngaben.Controls.Add(Me.PictureBox1)
        Me.grp02AllgAngaben.FireScrollEventOnMouseWheel = True
        Me.grp02AllgAngaben.Label = "Allgemeine Angaben" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp02AllgAngaben.Location = New System.Drawing.Point(0, 403)
        Me.grp02AllgAngaben.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02AllgAngaben.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02AllgAngaben.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02AllgAngaben.Name = "grp02AllgAngaben"
        Me.grp02AllgAngaben.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02AllgAngaben.Size = New System.Drawing.Size(944, 262)
        Me.grp02AllgAngaben.TabIndex = 2
        '
        'opt02_4
        '
        Me.opt02_4.Location = New System.Drawing.Point(600, 222)
        Me.opt02_4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.opt02_4.Name = "opt02_4"
        Me.opt02_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt02_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.opt02_4.Properties.Appearance.Options.UseBackColor = True
        Me.opt02_4.Properties.Appearance.Options.UseFont = True
        Me.opt02_4.Properties.Appearance.Options.UseForeColor = True
        Me.opt02_4.Properties.Appearance.Options.UseTextOptions = True
        Me.opt02_4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.opt02_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt02_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.opt02_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.opt02_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.opt02_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt02_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.opt02_4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.opt02_4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.opt02_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt02_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.opt02_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.opt02_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt02_4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter/Mieter")})
        Me.opt02_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.opt02_4.Size = New System.Drawing.Size(260, 25)
        Me.opt02_4.TabIndex = 7
        '
        'lblBesitzGebaeude
        '
        Me.lblBesitzGebaeude.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBesitzGebaeude.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBesitzGebaeude.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBesitzGebaeude.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBesitzGebaeude.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBesitzGebaeude.Location = New System.Drawing.Point(17, 234)
        Me.lblBesitzGebaeude.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBesitzGebaeude.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBesitzGebaeude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBesitzGebaeude.Name = "lblBesitzGebaeude"
        Me.lblBesitzGebaeude.Size = New System.Drawing.Size(229, 14)
        Me.lblBesitzGebaeude.TabIndex = 6
        Me.lblBesitzGebaeude.Text = "Besitzverhältnisse Grund und Boden"
        '
        'opt02_3
        '
        Me.opt02_3.Location = New System.Drawing.Point(600, 189)
        Me.opt02_3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.opt02_3.Name = "opt02_3"
        Me.opt02_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt02_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.opt02_3.Properties.Appearance.Options.UseBackColor = True
        Me.opt02_3.Properties.Appearance.Options.UseFont = True
        Me.opt02_3.Properties.Appearance.Options.UseForeColor = True
        Me.opt02_3.Properties.Appearance.Options.UseTextOptions = True
        Me.opt02_3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.opt02_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt02_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.opt02_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.opt02_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.opt02_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt02_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.opt02_3.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.opt02_3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.opt02_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.opt02_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt02_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.opt02_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.opt02_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.opt02_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt02_3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter/Mieter")})
        Me.opt02_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.opt02_3.Size = New System.Drawing.Size(260, 25)
        Me.opt02_3.TabIndex = 5
        '
        'lblBesitzBetrieb
        '
        Me.lblBesitzBetrieb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBesitzBetrieb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBesitzBetrieb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBesitzBetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBesitzBetrieb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBesitzBetrieb.Location = New System.Drawing.Point(17, 201)
        Me.lblBesitzBetrieb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBesitzBetrieb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBesitzBetrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBesitzBetrieb.Name = "lblBesitzBetrieb"
        Me.lblBesitzBetrieb.Size = New System.Drawing.Size(176, 14)
        Me.lblBesitzBetrieb.TabIndex = 4
        Me.lblBesitzBetrieb.Text = "Besitzverhältnisse Gebäude"
        '
        'opt02_2
        '
        Me.opt02_2.Location = New System.Drawing.Point(600, 76)
        Me.opt02_2.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt02_2.Name = "opt02_2"
        Me.opt02_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt02_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_2.Properties.Appearance.Options.UseBackColor = True
        Me.opt02_2.Properties.Appearance.Options.UseFont = True
        Me.opt02_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt02_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt02_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt02_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt02_2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt02_2.Size = New System.Drawing.Size(100, 25)
        Me.opt02_2.TabIndex = 3
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel5.Location = New System.Drawing.Point(17, 80)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(558, 98)
        Me.GenLabel5.TabIndex = 2
        Me.GenLabel5.Text = resources.GetString("GenLabel5.Text")
        '
        'opt02_1
        '
        Me.opt02_1.Location = New System.Drawing.Point(600, 32)
        Me.opt02_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt02_1.Name = "opt02_1"
        Me.opt02_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt02_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt02_1.Properties.Appearance.Options.UseFont = True
        Me.opt02_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt02_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt02_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt02_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt02_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt02_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt02_1.Size = New System.Drawing.Size(100, 25)
        Me.opt02_1.TabIndex = 1
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel2.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(570, 28)
        Me.GenLabel2.TabIndex = 0
        Me.GenLabel2.Text = "Sind die Gebäude in einwandfreiem Zustand (Wände, Dächer, Fenster, Türen einschlie" & _
            "ßlich " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verglasung, sowie wasserführende Anlagen)?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'grp04AngabenFeuer
        '
        Me.grp04AngabenFeuer.AktivesPanel = True
        Me.grp04AngabenFeuer.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04AngabenFeuer.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04AngabenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04AngabenFeuer.Appearance.Options.UseBackColor = True
        Me.grp04AngabenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp04AngabenFeuer.Appearance.Options.UseFont = True
        Me.grp04AngabenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04AngabenFeuer.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04AngabenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp04AngabenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp04AngabenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04AngabenFeuer.Controls.Add(Me.opt04_1)
        Me.grp04AngabenFeuer.Controls.Add(Me.GenLabel12)
        Me.grp04AngabenFeuer.Controls.Add(Me.PictureBox3)
        Me.grp04AngabenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp04AngabenFeuer.Label = "Allgemeine Fragen für das Risiko Feuer (auch Mietverlust)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp04AngabenFeuer.Location = New System.Drawing.Point(0, 675)
        Me.grp04AngabenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04AngabenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04AngabenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04AngabenFeuer.Name = "grp04AngabenFeuer"
        Me.grp04AngabenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04AngabenFeuer.Size = New System.Drawing.Size(944, 92)
        Me.grp04AngabenFeuer.TabIndex = 4
        '
        'opt04_1
        '
        Me.opt04_1.Location = New System.Drawing.Point(600, 32)
        Me.opt04_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt04_1.Name = "opt04_1"
        Me.opt04_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt04_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt04_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt04_1.Properties.Appearance.Options.UseFont = True
        Me.opt04_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt04_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt04_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt04_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt04_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt04_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt04_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt04_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt04_1.Size = New System.Drawing.Size(100, 25)
        Me.opt04_1.TabIndex = 1
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel12.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(546, 46)
        Me.GenLabel12.TabIndex = 0
        Me.GenLabel12.Text = "Liegt bei dem Gebäude/den Gebäuden einer der folgenden Annahmevorbehalte vor?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "- Gebäude der folgenden Betriebsarten: Amüsierbetrieb, Bordell, Diskothek, Nachtba" & _
            "r, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Sexshop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        'grp03Unterversicherungsverzicht
        '
        Me.grp03Unterversicherungsverzicht.AktivesPanel = True
        Me.grp03Unterversicherungsverzicht.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03Unterversicherungsverzicht.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03Unterversicherungsverzicht.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Unterversicherungsverzicht.Appearance.Options.UseBackColor = True
        Me.grp03Unterversicherungsverzicht.Appearance.Options.UseBorderColor = True
        Me.grp03Unterversicherungsverzicht.Appearance.Options.UseFont = True
        Me.grp03Unterversicherungsverzicht.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp03Unterversicherungsverzicht.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03Unterversicherungsverzicht.AppearanceCaption.Options.UseFont = True
        Me.grp03Unterversicherungsverzicht.AppearanceCaption.Options.UseForeColor = True
        Me.grp03Unterversicherungsverzicht.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03Unterversicherungsverzicht.Controls.Add(Me.opt03_2)
        Me.grp03Unterversicherungsverzicht.Controls.Add(Me.opt03_1)
        Me.grp03Unterversicherungsverzicht.Controls.Add(Me.GenLabel9)
        Me.grp03Unterversicherungsverzicht.Controls.Add(Me.info03Unterversicherungsverzicht)
        Me.grp03Unterversicherungsverzicht.Controls.Add(Me.GenLabel10)
        Me.grp03Unterversicherungsverzicht.FireScrollEventOnMouseWheel = True
        Me.grp03Unterversicherungsverzicht.Label = "Ermittlung der Versicherungssumme/Unterversicherungsverzicht" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp03Unterversicherungsverzicht.Location = New System.Drawing.Point(0, 675)
        Me.grp03Unterversicherungsverzicht.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03Unterversicherungsverzicht.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03Unterversicherungsverzicht.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03Unterversicherungsverzicht.Name = "grp03Unterversicherungsverzicht"
        Me.grp03Unterversicherungsverzicht.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03Unterversicherungsverzicht.Size = New System.Drawing.Size(944, 104)
        Me.grp03Unterversicherungsverzicht.TabIndex = 3
        Me.grp03Unterversicherungsverzicht.Visible = False
        '
        'opt03_2
        '
        Me.opt03_2.Location = New System.Drawing.Point(600, 64)
        Me.opt03_2.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt03_2.Name = "opt03_2"
        Me.opt03_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt03_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_2.Properties.Appearance.Options.UseBackColor = True
        Me.opt03_2.Properties.Appearance.Options.UseFont = True
        Me.opt03_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt03_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt03_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt03_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt03_2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt03_2.Size = New System.Drawing.Size(100, 25)
        Me.opt03_2.TabIndex = 3
        '
        'opt03_1
        '
        Me.opt03_1.Location = New System.Drawing.Point(600, 32)
        Me.opt03_1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.opt03_1.Name = "opt03_1"
        Me.opt03_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.opt03_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_1.Properties.Appearance.Options.UseBackColor = True
        Me.opt03_1.Properties.Appearance.Options.UseFont = True
        Me.opt03_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.opt03_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.opt03_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.opt03_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.opt03_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.opt03_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.opt03_1.Size = New System.Drawing.Size(100, 25)
        Me.opt03_1.TabIndex = 1
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(387, 14)
        Me.GenLabel9.TabIndex = 0
        Me.GenLabel9.Text = "Gutachten eines Bausachverständigen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'info03Unterversicherungsverzicht
        '
        Me.info03Unterversicherungsverzicht.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03Unterversicherungsverzicht.Image = CType(resources.GetObject("info03Unterversicherungsverzicht.Image"), System.Drawing.Image)
        Me.info03Unterversicherungsverzicht.Location = New System.Drawing.Point(923, 18)
        Me.info03Unterversicherungsverzicht.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Unterversicherungsverzicht.Name = "info03Unterversicherungsverzicht"
        Me.info03Unterversicherungsverzicht.Size = New System.Drawing.Size(14, 14)
        Me.info03Unterversicherungsverzicht.TabIndex = 19
        Me.info03Unterversicherungsverzicht.TabStop = False
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel10.Location = New System.Drawing.Point(17, 68)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(308, 14)
        Me.GenLabel10.TabIndex = 2
        Me.GenLabel10.Text = "Wertermittlung nach Kubikmeter umbauter Raum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'panelGebäudeAllgemeineFragen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp07AngabenElementar)
        Me.Controls.Add(Me.grp06AngabenSturm)
        Me.Controls.Add(Me.grp08Vereinbarungen)
        Me.Controls.Add(Me.grp00LaufzeitZahlweise)
        Me.Controls.Add(Me.grp05AngabenLeitungswasser)
        Me.Controls.Add(Me.grp01WeitereAngaben)
        Me.Controls.Add(Me.grp02AllgAngaben)
        Me.Controls.Add(Me.grp04AngabenFeuer)
        Me.Controls.Add(Me.grp03Unterversicherungsverzicht)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGebäudeAllgemeineFragen"
        Me.Size = New System.Drawing.Size(949, 1257)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07AngabenElementar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07AngabenElementar.ResumeLayout(False)
        Me.grp07AngabenElementar.PerformLayout()
        CType(Me.opt07_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt07_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp06AngabenSturm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06AngabenSturm.ResumeLayout(False)
        Me.grp06AngabenSturm.PerformLayout()
        CType(Me.txt06_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt06_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt06_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt06_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp08Vereinbarungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp08Vereinbarungen.ResumeLayout(False)
        Me.grp08Vereinbarungen.PerformLayout()
        CType(Me.txtVereinbarung2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVereinbarung1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp00LaufzeitZahlweise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp00LaufzeitZahlweise.ResumeLayout(False)
        Me.grp00LaufzeitZahlweise.PerformLayout()
        CType(Me.txtVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optZahlweise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optVertragsdauer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmVertragsbeginn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05AngabenLeitungswasser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05AngabenLeitungswasser.ResumeLayout(False)
        Me.grp05AngabenLeitungswasser.PerformLayout()
        CType(Me.opt05_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01WeitereAngaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01WeitereAngaben.ResumeLayout(False)
        Me.grp01WeitereAngaben.PerformLayout()
        CType(Me.txtAbwBetriebsart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoVereinbarungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02AllgAngaben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02AllgAngaben.ResumeLayout(False)
        Me.grp02AllgAngaben.PerformLayout()
        CType(Me.opt02_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt02_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt02_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt02_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04AngabenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04AngabenFeuer.ResumeLayout(False)
        Me.grp04AngabenFeuer.PerformLayout()
        CType(Me.opt04_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03Unterversicherungsverzicht.ResumeLayout(False)
        Me.grp03Unterversicherungsverzicht.PerformLayout()
        CType(Me.opt03_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt03_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.info03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
