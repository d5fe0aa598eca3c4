Partial Class panelSparteElektronik
    Inherits System.Windows.Forms.UserControl

#Region "Vom Windows Form Designer generierter Code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteElektronik))
        Me.perElektronikDauernachlass = New DevExpress.XtraEditors.TextEdit()
        Me.grp01Fragen = New genGroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.lblFrage1 = New genLabel()
        Me.optEL_Frage1 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblFrage4 = New genLabel()
        Me.optEL_Frage4 = New DevExpress.XtraEditors.RadioGroup()
        Me.grp04Gesamtbeitrag = New genGroupBox()
        Me.lblRisikozuschlag = New genLabel()
        Me.perRisikozuschlag = New genNumericEdit()
        Me.GenLabel3 = New genLabel()
        Me.GenLabelEUR14 = New genLabelEUR()
        Me.GenLabelEUR17 = New genLabelEUR()
        Me.GenLabelEUR16 = New genLabelEUR()
        Me.GenLabelEUR15 = New genLabelEUR()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GenLabelEUR13 = New genLabelEUR()
        Me.lblSondernachlass = New genLabel()
        Me.GenLabelEUR12 = New genLabelEUR()
        Me.curMindestbeitrag = New genNumericEdit()
        Me.lblMindestbeitrag = New genLabel()
        Me.lblBruttobeitrag = New genLabel()
        Me.perSondernachlass = New genNumericEdit()
        Me.unitSondernachlass = New genLabel()
        Me.curBruttobeitrag = New genNumericEdit()
        Me.lblZwischensumme1 = New genLabel()
        Me.curZwischensumme2 = New genNumericEdit()
        Me.lblNettobeitrag = New genLabel()
        Me.curSondernachlass = New genNumericEdit()
        Me.perDauernachlass = New genNumericEdit()
        Me.curNettobeitrag = New genNumericEdit()
        Me.lblZwischensumme2 = New genLabel()
        Me.lblDauernachlass = New genLabel()
        Me.unitDauernachlass = New genLabel()
        Me.curDauernachlass = New genNumericEdit()
        Me.grp02Versicherungsumfang = New genGroupBox()
        Me.GenLabel4 = New genLabel()
        Me.GenLabel1 = New genLabel()
        Me.GenLabel2 = New genLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GenLabelEUR6 = New genLabelEUR()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GenLabelEUR5 = New genLabelEUR()
        Me.GenLabelEUR4 = New genLabelEUR()
        Me.GenLabelEUR3 = New genLabelEUR()
        Me.GenLabelEUR2 = New genLabelEUR()
        Me.GenLabelEUR1 = New genLabelEUR()
        Me.curVSU = New genNumericEdit()
        Me.lblBeitragssatz = New genLabel()
        Me.curBeitrag = New genNumericEdit()
        Me.lblVSU = New genLabel()
        Me.bsElektronik = New genNumericEdit()
        Me.lblBeitrag = New genLabel()
        Me.unitBeitragssatz = New genLabel()
        Me.curElektronikVSU = New genNumericEdit()
        Me.curElektronikJahresbeitrag = New genNumericEdit()
        Me.curElektronik_Sondernachlass = New genNumericEdit()
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.perElektronikDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Fragen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Fragen.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optEL_Frage1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optEL_Frage4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Gesamtbeitrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Gesamtbeitrag.SuspendLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Versicherungsumfang.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsElektronik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curElektronikVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curElektronikJahresbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curElektronik_Sondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'perElektronikDauernachlass
        '
        Me.perElektronikDauernachlass.Location = New System.Drawing.Point(508, 508)
        Me.perElektronikDauernachlass.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
        Me.perElektronikDauernachlass.Name = "perElektronikDauernachlass"
        Me.perElektronikDauernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perElektronikDauernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.perElektronikDauernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perElektronikDauernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perElektronikDauernachlass.Properties.ReadOnly = True
        Me.perElektronikDauernachlass.Size = New System.Drawing.Size(60, 22)
        Me.perElektronikDauernachlass.TabIndex = 191
        Me.perElektronikDauernachlass.TabStop = False
        '
        'grp01Fragen
        '
        Me.grp01Fragen.AktivesPanel = True
        Me.grp01Fragen.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp01Fragen.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp01Fragen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Fragen.Appearance.Options.UseBackColor = True
        Me.grp01Fragen.Appearance.Options.UseBorderColor = True
        Me.grp01Fragen.Appearance.Options.UseFont = True
        Me.grp01Fragen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01Fragen.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp01Fragen.AppearanceCaption.Options.UseFont = True
        Me.grp01Fragen.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Fragen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Fragen.Controls.Add(Me.PictureBox3)
        Me.grp01Fragen.Controls.Add(Me.PictureBox9)
        Me.grp01Fragen.Controls.Add(Me.lblFrage1)
        Me.grp01Fragen.Controls.Add(Me.optEL_Frage1)
        Me.grp01Fragen.Controls.Add(Me.lblFrage4)
        Me.grp01Fragen.Controls.Add(Me.optEL_Frage4)
        Me.grp01Fragen.FireScrollEventOnMouseWheel = True
        Me.grp01Fragen.Label = "Versicherungsvoraussetzungen"
        Me.grp01Fragen.Location = New System.Drawing.Point(0, 0)
        Me.grp01Fragen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Fragen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Fragen.Margin = New System.Windows.Forms.Padding(4)
        Me.grp01Fragen.Name = "grp01Fragen"
        Me.grp01Fragen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Fragen.Size = New System.Drawing.Size(944, 105)
        Me.grp01Fragen.TabIndex = 0
        Me.grp01Fragen.UseDisabledStatePainter = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(382, 71)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 81
        Me.PictureBox3.TabStop = False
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
        '
        'lblFrage1
        '
        Me.lblFrage1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFrage1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFrage1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFrage1.Location = New System.Drawing.Point(12, 38)
        Me.lblFrage1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFrage1.Name = "lblFrage1"
        Me.lblFrage1.Size = New System.Drawing.Size(222, 14)
        Me.lblFrage1.TabIndex = 0
        Me.lblFrage1.Text = "Sind die Geräte voll funktionsfähig?"
        '
        'optEL_Frage1
        '
        Me.optEL_Frage1.Location = New System.Drawing.Point(407, 32)
        Me.optEL_Frage1.Margin = New System.Windows.Forms.Padding(4)
        Me.optEL_Frage1.Name = "optEL_Frage1"
        Me.optEL_Frage1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optEL_Frage1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optEL_Frage1.Properties.Appearance.Options.UseBackColor = True
        Me.optEL_Frage1.Properties.Appearance.Options.UseFont = True
        Me.optEL_Frage1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optEL_Frage1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optEL_Frage1.Size = New System.Drawing.Size(101, 25)
        Me.optEL_Frage1.TabIndex = 1
        Me.optEL_Frage1.Tag = "Save"
        '
        'lblFrage4
        '
        Me.lblFrage4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFrage4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFrage4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFrage4.Location = New System.Drawing.Point(12, 71)
        Me.lblFrage4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage4.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFrage4.Name = "lblFrage4"
        Me.lblFrage4.Size = New System.Drawing.Size(366, 14)
        Me.lblFrage4.TabIndex = 10
        Me.lblFrage4.Text = "Liegen gefahrerhebliche/gefahrerhöhende Umstände vor?"
        '
        'optEL_Frage4
        '
        Me.optEL_Frage4.Location = New System.Drawing.Point(407, 65)
        Me.optEL_Frage4.Margin = New System.Windows.Forms.Padding(4)
        Me.optEL_Frage4.Name = "optEL_Frage4"
        Me.optEL_Frage4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optEL_Frage4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optEL_Frage4.Properties.Appearance.Options.UseBackColor = True
        Me.optEL_Frage4.Properties.Appearance.Options.UseFont = True
        Me.optEL_Frage4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optEL_Frage4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optEL_Frage4.Size = New System.Drawing.Size(101, 25)
        Me.optEL_Frage4.TabIndex = 12
        Me.optEL_Frage4.Tag = "Save"
        '
        'grp04Gesamtbeitrag
        '
        Me.grp04Gesamtbeitrag.AktivesPanel = True
        Me.grp04Gesamtbeitrag.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp04Gesamtbeitrag.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp04Gesamtbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Gesamtbeitrag.Appearance.Options.UseBackColor = True
        Me.grp04Gesamtbeitrag.Appearance.Options.UseBorderColor = True
        Me.grp04Gesamtbeitrag.Appearance.Options.UseFont = True
        Me.grp04Gesamtbeitrag.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Gesamtbeitrag.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp04Gesamtbeitrag.AppearanceCaption.Options.UseFont = True
        Me.grp04Gesamtbeitrag.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Gesamtbeitrag.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblRisikozuschlag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perRisikozuschlag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabel3)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR14)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR17)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR16)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR15)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.PictureBox8)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR13)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR12)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curMindestbeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblMindestbeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblBruttobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.unitSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curBruttobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblZwischensumme1)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curZwischensumme2)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblNettobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curNettobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblZwischensumme2)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.unitDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curDauernachlass)
        Me.grp04Gesamtbeitrag.FireScrollEventOnMouseWheel = True
        Me.grp04Gesamtbeitrag.Label = "Beitragsermittlung"
        Me.grp04Gesamtbeitrag.Location = New System.Drawing.Point(0, 308)
        Me.grp04Gesamtbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Gesamtbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Gesamtbeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.grp04Gesamtbeitrag.Name = "grp04Gesamtbeitrag"
        Me.grp04Gesamtbeitrag.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Gesamtbeitrag.Size = New System.Drawing.Size(944, 138)
        Me.grp04Gesamtbeitrag.TabIndex = 4
        Me.grp04Gesamtbeitrag.UseDisabledStatePainter = False
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(12, 37)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(100, 14)
        Me.lblRisikozuschlag.TabIndex = 3
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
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
        Me.perRisikozuschlag.KillValueByDisabling = False
        Me.perRisikozuschlag.Location = New System.Drawing.Point(300, 32)
        Me.perRisikozuschlag.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perRisikozuschlag.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.perRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perRisikozuschlag.Name = "perRisikozuschlag"
        Me.perRisikozuschlag.NullByDisabled = True
        Me.perRisikozuschlag.NumericFormat = "n1"
        Me.perRisikozuschlag.Precision = 1
        Me.perRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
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
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(354, 39)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel3.TabIndex = 5
        Me.GenLabel3.Text = "%"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(367, 213)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR14.TabIndex = 14
        Me.GenLabelEUR14.Text = "€"
        Me.GenLabelEUR14.Visible = False
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR17.Location = New System.Drawing.Point(909, 103)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR17.TabIndex = 25
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(909, 70)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR16.TabIndex = 22
        Me.GenLabelEUR16.Text = "€"
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR15.Location = New System.Drawing.Point(501, 70)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR15.TabIndex = 19
        Me.GenLabelEUR15.Text = "€"
        Me.GenLabelEUR15.Visible = False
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
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(909, 37)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 11
        Me.GenLabelEUR13.Text = "€"
        '
        'lblSondernachlass
        '
        Me.lblSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSondernachlass.Location = New System.Drawing.Point(12, 97)
        Me.lblSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSondernachlass.Margin = New System.Windows.Forms.Padding(4)
        Me.lblSondernachlass.Name = "lblSondernachlass"
        Me.lblSondernachlass.Size = New System.Drawing.Size(100, 14)
        Me.lblSondernachlass.TabIndex = 0
        Me.lblSondernachlass.Text = "Sondernachlass"
        Me.lblSondernachlass.Visible = False
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(238, 181)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 8
        Me.GenLabelEUR12.Text = "€"
        Me.GenLabelEUR12.Visible = False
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
        Me.curMindestbeitrag.Location = New System.Drawing.Point(815, 32)
        Me.curMindestbeitrag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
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
        Me.curMindestbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curMindestbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curMindestbeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curMindestbeitrag.TabIndex = 10
        Me.curMindestbeitrag.TabStop = False
        '
        'lblMindestbeitrag
        '
        Me.lblMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblMindestbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblMindestbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMindestbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblMindestbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMindestbeitrag.Location = New System.Drawing.Point(565, 37)
        Me.lblMindestbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblMindestbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMindestbeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblMindestbeitrag.Name = "lblMindestbeitrag"
        Me.lblMindestbeitrag.Size = New System.Drawing.Size(94, 14)
        Me.lblMindestbeitrag.TabIndex = 9
        Me.lblMindestbeitrag.Text = "Mindestbeitrag"
        '
        'lblBruttobeitrag
        '
        Me.lblBruttobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBruttobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttobeitrag.Location = New System.Drawing.Point(565, 103)
        Me.lblBruttobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBruttobeitrag.Name = "lblBruttobeitrag"
        Me.lblBruttobeitrag.Size = New System.Drawing.Size(131, 14)
        Me.lblBruttobeitrag.TabIndex = 23
        Me.lblBruttobeitrag.Text = "Jahresbruttobeitrag"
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
        Me.perSondernachlass.KillValueByDisabling = False
        Me.perSondernachlass.Location = New System.Drawing.Point(300, 92)
        Me.perSondernachlass.Margin = New System.Windows.Forms.Padding(16, 4, 4, 4)
        Me.perSondernachlass.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.perSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSondernachlass.Name = "perSondernachlass"
        Me.perSondernachlass.NullByDisabled = True
        Me.perSondernachlass.NumericFormat = "n1"
        Me.perSondernachlass.Precision = 1
        Me.perSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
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
        'unitSondernachlass
        '
        Me.unitSondernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitSondernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitSondernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitSondernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitSondernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitSondernachlass.Location = New System.Drawing.Point(354, 99)
        Me.unitSondernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitSondernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitSondernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitSondernachlass.Name = "unitSondernachlass"
        Me.unitSondernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitSondernachlass.TabIndex = 2
        Me.unitSondernachlass.Text = "%"
        Me.unitSondernachlass.Visible = False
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
        Me.curBruttobeitrag.Location = New System.Drawing.Point(815, 98)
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
        Me.curBruttobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.2!, System.Drawing.FontStyle.Bold)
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
        Me.curBruttobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curBruttobeitrag.TabIndex = 24
        Me.curBruttobeitrag.TabStop = False
        '
        'lblZwischensumme1
        '
        Me.lblZwischensumme1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZwischensumme1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblZwischensumme1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblZwischensumme1.Location = New System.Drawing.Point(23, 181)
        Me.lblZwischensumme1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblZwischensumme1.Name = "lblZwischensumme1"
        Me.lblZwischensumme1.Size = New System.Drawing.Size(103, 14)
        Me.lblZwischensumme1.TabIndex = 6
        Me.lblZwischensumme1.Text = "Tarifabweichung"
        Me.lblZwischensumme1.Visible = False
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
        Me.curZwischensumme2.Location = New System.Drawing.Point(243, 208)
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
        Me.curZwischensumme2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curZwischensumme2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curZwischensumme2.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme2.TabIndex = 13
        Me.curZwischensumme2.TabStop = False
        Me.curZwischensumme2.Visible = False
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNettobeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNettobeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblNettobeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNettobeitrag.Location = New System.Drawing.Point(565, 70)
        Me.lblNettobeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNettobeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNettobeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNettobeitrag.Name = "lblNettobeitrag"
        Me.lblNettobeitrag.Size = New System.Drawing.Size(120, 14)
        Me.lblNettobeitrag.TabIndex = 20
        Me.lblNettobeitrag.Text = "Jahresnettobeitrag"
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
        Me.curSondernachlass.Location = New System.Drawing.Point(134, 176)
        Me.curSondernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
        Me.curSondernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSondernachlass.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.curSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSondernachlass.Name = "curSondernachlass"
        Me.curSondernachlass.NullByDisabled = True
        Me.curSondernachlass.NumericFormat = "n2"
        Me.curSondernachlass.Precision = 2
        Me.curSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSondernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.perDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.perDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.perDauernachlass.TabIndex = 16
        Me.perDauernachlass.TabStop = False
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
        Me.curNettobeitrag.Location = New System.Drawing.Point(815, 65)
        Me.curNettobeitrag.Margin = New System.Windows.Forms.Padding(4, 7, 4, 4)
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
        Me.curNettobeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curNettobeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curNettobeitrag.TabIndex = 21
        Me.curNettobeitrag.TabStop = False
        '
        'lblZwischensumme2
        '
        Me.lblZwischensumme2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZwischensumme2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZwischensumme2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZwischensumme2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblZwischensumme2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblZwischensumme2.Location = New System.Drawing.Point(10, 213)
        Me.lblZwischensumme2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZwischensumme2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZwischensumme2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblZwischensumme2.Name = "lblZwischensumme2"
        Me.lblZwischensumme2.Size = New System.Drawing.Size(104, 14)
        Me.lblZwischensumme2.TabIndex = 12
        Me.lblZwischensumme2.Text = "Zwischensumme"
        Me.lblZwischensumme2.Visible = False
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDauernachlass.Location = New System.Drawing.Point(12, 70)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(4, 7, 4, 0)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(93, 14)
        Me.lblDauernachlass.TabIndex = 15
        Me.lblDauernachlass.Text = "Dauernachlass"
        '
        'unitDauernachlass
        '
        Me.unitDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitDauernachlass.Location = New System.Drawing.Point(354, 70)
        Me.unitDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitDauernachlass.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitDauernachlass.Name = "unitDauernachlass"
        Me.unitDauernachlass.Size = New System.Drawing.Size(13, 14)
        Me.unitDauernachlass.TabIndex = 17
        Me.unitDauernachlass.Text = "%"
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
        Me.curDauernachlass.Location = New System.Drawing.Point(407, 65)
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
        Me.curDauernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curDauernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
        Me.curDauernachlass.TabIndex = 18
        Me.curDauernachlass.TabStop = False
        Me.curDauernachlass.Visible = False
        '
        'grp02Versicherungsumfang
        '
        Me.grp02Versicherungsumfang.AktivesPanel = True
        Me.grp02Versicherungsumfang.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp02Versicherungsumfang.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp02Versicherungsumfang.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Versicherungsumfang.Appearance.Options.UseBackColor = True
        Me.grp02Versicherungsumfang.Appearance.Options.UseBorderColor = True
        Me.grp02Versicherungsumfang.Appearance.Options.UseFont = True
        Me.grp02Versicherungsumfang.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Versicherungsumfang.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp02Versicherungsumfang.AppearanceCaption.Options.UseFont = True
        Me.grp02Versicherungsumfang.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Versicherungsumfang.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabel4)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabel1)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabel2)
        Me.grp02Versicherungsumfang.Controls.Add(Me.PictureBox2)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR6)
        Me.grp02Versicherungsumfang.Controls.Add(Me.PictureBox7)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR5)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR4)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR3)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR2)
        Me.grp02Versicherungsumfang.Controls.Add(Me.GenLabelEUR1)
        Me.grp02Versicherungsumfang.Controls.Add(Me.curVSU)
        Me.grp02Versicherungsumfang.Controls.Add(Me.lblBeitragssatz)
        Me.grp02Versicherungsumfang.Controls.Add(Me.curBeitrag)
        Me.grp02Versicherungsumfang.Controls.Add(Me.lblVSU)
        Me.grp02Versicherungsumfang.Controls.Add(Me.bsElektronik)
        Me.grp02Versicherungsumfang.Controls.Add(Me.lblBeitrag)
        Me.grp02Versicherungsumfang.Controls.Add(Me.unitBeitragssatz)
        Me.grp02Versicherungsumfang.FireScrollEventOnMouseWheel = True
        Me.grp02Versicherungsumfang.Label = "Versicherungsumfang"
        Me.grp02Versicherungsumfang.Location = New System.Drawing.Point(0, 113)
        Me.grp02Versicherungsumfang.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Versicherungsumfang.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Versicherungsumfang.Margin = New System.Windows.Forms.Padding(4)
        Me.grp02Versicherungsumfang.Name = "grp02Versicherungsumfang"
        Me.grp02Versicherungsumfang.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Versicherungsumfang.Size = New System.Drawing.Size(944, 187)
        Me.grp02Versicherungsumfang.TabIndex = 1
        Me.grp02Versicherungsumfang.UseDisabledStatePainter = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(13, 144)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(512, 28)
        Me.GenLabel4.TabIndex = 85
        Me.GenLabel4.Text = "Der Listenpreis ohne Nachlässe der betriebsfertigen Geräte und Anlagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "muss in der Ver" & _
            "sicherungssumme der Inhaltsversicherung berücksichtigt werden."
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(13, 122)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(265, 14)
        Me.GenLabel1.TabIndex = 84
        Me.GenLabel1.Text = "Hinweis"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(13, 34)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(265, 14)
        Me.GenLabel2.TabIndex = 83
        Me.GenLabel2.Text = "Daten-, Kommunikations- und Bürotechnik "
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(519, 80)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 82
        Me.PictureBox2.TabStop = False
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR6.Location = New System.Drawing.Point(910, 80)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR6.TabIndex = 76
        Me.GenLabelEUR6.Text = "€"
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
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(501, 78)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 75
        Me.GenLabelEUR5.Text = "€"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(922, 382)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 38
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(922, 349)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR3.TabIndex = 37
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(922, 316)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 36
        Me.GenLabelEUR2.Text = "€"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(922, 219)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 35
        Me.GenLabelEUR1.Text = "€"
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
        Me.curVSU.KillValueByDisabling = False
        Me.curVSU.Location = New System.Drawing.Point(407, 75)
        Me.curVSU.Margin = New System.Windows.Forms.Padding(4)
        Me.curVSU.MaxValue = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.curVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curVSU.Name = "curVSU"
        Me.curVSU.NullByDisabled = True
        Me.curVSU.NumericFormat = "n0"
        Me.curVSU.Precision = 0
        Me.curVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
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
        Me.curVSU.TabIndex = 2
        Me.curVSU.Tag = "Save"
        '
        'lblBeitragssatz
        '
        Me.lblBeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragssatz.Location = New System.Drawing.Point(566, 55)
        Me.lblBeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragssatz.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragssatz.Name = "lblBeitragssatz"
        Me.lblBeitragssatz.Size = New System.Drawing.Size(98, 16)
        Me.lblBeitragssatz.TabIndex = 3
        Me.lblBeitragssatz.Text = "Beitragssatz"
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
        Me.curBeitrag.Location = New System.Drawing.Point(816, 75)
        Me.curBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag.Name = "curBeitrag"
        Me.curBeitrag.NullByDisabled = True
        Me.curBeitrag.NumericFormat = "n2"
        Me.curBeitrag.Precision = 2
        Me.curBeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.curBeitrag.Size = New System.Drawing.Size(90, 25)
        Me.curBeitrag.TabIndex = 7
        Me.curBeitrag.TabStop = False
        '
        'lblVSU
        '
        Me.lblVSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblVSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVSU.Location = New System.Drawing.Point(13, 72)
        Me.lblVSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSU.Margin = New System.Windows.Forms.Padding(4)
        Me.lblVSU.Name = "lblVSU"
        Me.lblVSU.Size = New System.Drawing.Size(378, 42)
        Me.lblVSU.TabIndex = 1
        Me.lblVSU.Text = "Listenpreis ohne Nachlässe der betriebsfertigen Geräte und" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Anlagen, die ni" & _
            "cht älter als zehn Jahre sind und nicht privat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "genutzt werden"
        '
        'bsElektronik
        '
        Me.bsElektronik.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsElektronik.EditValue = ""
        Me.bsElektronik.Fehlermeldung = Nothing
        Me.bsElektronik.HideValueByDisabling = False
        Me.bsElektronik.IsError = False
        Me.bsElektronik.IsPflichtfeld = False
        Me.bsElektronik.IsReadOnly = True
        Me.bsElektronik.KillValueByDisabling = True
        Me.bsElektronik.Location = New System.Drawing.Point(566, 75)
        Me.bsElektronik.Margin = New System.Windows.Forms.Padding(4)
        Me.bsElektronik.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsElektronik.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsElektronik.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsElektronik.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsElektronik.Name = "bsElektronik"
        Me.bsElektronik.NullByDisabled = True
        Me.bsElektronik.NumericFormat = "n3"
        Me.bsElektronik.Precision = 3
        Me.bsElektronik.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsElektronik.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsElektronik.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsElektronik.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsElektronik.Properties.Appearance.Options.UseBackColor = True
        Me.bsElektronik.Properties.Appearance.Options.UseFont = True
        Me.bsElektronik.Properties.Appearance.Options.UseForeColor = True
        Me.bsElektronik.Properties.Appearance.Options.UseTextOptions = True
        Me.bsElektronik.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsElektronik.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsElektronik.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsElektronik.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsElektronik.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsElektronik.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsElektronik.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsElektronik.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsElektronik.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsElektronik.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsElektronik.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsElektronik.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsElektronik.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsElektronik.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsElektronik.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsElektronik.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsElektronik.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsElektronik.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsElektronik.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsElektronik.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsElektronik.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsElektronik.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsElektronik.Properties.AutoHeight = False
        Me.bsElektronik.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsElektronik.Properties.DisplayFormat.FormatString = "c2"
        Me.bsElektronik.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsElektronik.Properties.EditFormat.FormatString = "c2"
        Me.bsElektronik.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsElektronik.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsElektronik.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsElektronik.Properties.ReadOnly = True
        Me.bsElektronik.Round1000 = False
        Me.bsElektronik.ShowErrorMsg = True
        Me.bsElektronik.ShowZeroValue = False
        Me.bsElektronik.Size = New System.Drawing.Size(60, 25)
        Me.bsElektronik.TabIndex = 4
        Me.bsElektronik.TabStop = False
        '
        'lblBeitrag
        '
        Me.lblBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitrag.Location = New System.Drawing.Point(816, 55)
        Me.lblBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitrag.Name = "lblBeitrag"
        Me.lblBeitrag.Size = New System.Drawing.Size(121, 14)
        Me.lblBeitrag.TabIndex = 6
        Me.lblBeitrag.Text = "Beitrag"
        '
        'unitBeitragssatz
        '
        Me.unitBeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitBeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitBeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitBeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitBeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitBeitragssatz.Location = New System.Drawing.Point(630, 80)
        Me.unitBeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitBeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitBeitragssatz.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitBeitragssatz.Name = "unitBeitragssatz"
        Me.unitBeitragssatz.Size = New System.Drawing.Size(30, 13)
        Me.unitBeitragssatz.TabIndex = 5
        Me.unitBeitragssatz.Text = "‰"
        '
        'curElektronikVSU
        '
        Me.curElektronikVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronikVSU.EditValue = "0,00"
        Me.curElektronikVSU.Fehlermeldung = Nothing
        Me.curElektronikVSU.HideValueByDisabling = False
        Me.curElektronikVSU.IsError = False
        Me.curElektronikVSU.IsPflichtfeld = False
        Me.curElektronikVSU.IsReadOnly = False
        Me.curElektronikVSU.KillValueByDisabling = True
        Me.curElektronikVSU.Location = New System.Drawing.Point(360, 172)
        Me.curElektronikVSU.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curElektronikVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curElektronikVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronikVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curElektronikVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curElektronikVSU.Name = "curElektronikVSU"
        Me.curElektronikVSU.NullByDisabled = True
        Me.curElektronikVSU.NumericFormat = "n2"
        Me.curElektronikVSU.Precision = 2
        Me.curElektronikVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curElektronikVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curElektronikVSU.Properties.Appearance.Options.UseFont = True
        Me.curElektronikVSU.Properties.Appearance.Options.UseForeColor = True
        Me.curElektronikVSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curElektronikVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronikVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronikVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curElektronikVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curElektronikVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curElektronikVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curElektronikVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curElektronikVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronikVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curElektronikVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curElektronikVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curElektronikVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronikVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curElektronikVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curElektronikVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curElektronikVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curElektronikVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curElektronikVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronikVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronikVSU.Properties.AutoHeight = False
        Me.curElektronikVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curElektronikVSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curElektronikVSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronikVSU.Properties.EditFormat.FormatString = "c2"
        Me.curElektronikVSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronikVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curElektronikVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curElektronikVSU.Round1000 = False
        Me.curElektronikVSU.ShowErrorMsg = True
        Me.curElektronikVSU.ShowZeroValue = False
        Me.curElektronikVSU.Size = New System.Drawing.Size(142, 18)
        Me.curElektronikVSU.TabIndex = 134
        '
        'curElektronikJahresbeitrag
        '
        Me.curElektronikJahresbeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronikJahresbeitrag.EditValue = "0,00"
        Me.curElektronikJahresbeitrag.Fehlermeldung = Nothing
        Me.curElektronikJahresbeitrag.HideValueByDisabling = False
        Me.curElektronikJahresbeitrag.IsError = False
        Me.curElektronikJahresbeitrag.IsPflichtfeld = False
        Me.curElektronikJahresbeitrag.IsReadOnly = True
        Me.curElektronikJahresbeitrag.KillValueByDisabling = True
        Me.curElektronikJahresbeitrag.Location = New System.Drawing.Point(614, 404)
        Me.curElektronikJahresbeitrag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curElektronikJahresbeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curElektronikJahresbeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronikJahresbeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curElektronikJahresbeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curElektronikJahresbeitrag.Name = "curElektronikJahresbeitrag"
        Me.curElektronikJahresbeitrag.NullByDisabled = True
        Me.curElektronikJahresbeitrag.NumericFormat = "n2"
        Me.curElektronikJahresbeitrag.Precision = 2
        Me.curElektronikJahresbeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curElektronikJahresbeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curElektronikJahresbeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikJahresbeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curElektronikJahresbeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curElektronikJahresbeitrag.Properties.Appearance.Options.UseFont = True
        Me.curElektronikJahresbeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curElektronikJahresbeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curElektronikJahresbeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronikJahresbeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikJahresbeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curElektronikJahresbeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronikJahresbeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronikJahresbeitrag.Properties.AutoHeight = False
        Me.curElektronikJahresbeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curElektronikJahresbeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curElektronikJahresbeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronikJahresbeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curElektronikJahresbeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronikJahresbeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curElektronikJahresbeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curElektronikJahresbeitrag.Properties.ReadOnly = True
        Me.curElektronikJahresbeitrag.Round1000 = False
        Me.curElektronikJahresbeitrag.ShowErrorMsg = True
        Me.curElektronikJahresbeitrag.ShowZeroValue = False
        Me.curElektronikJahresbeitrag.Size = New System.Drawing.Size(100, 18)
        Me.curElektronikJahresbeitrag.TabIndex = 162
        Me.curElektronikJahresbeitrag.TabStop = False
        '
        'curElektronik_Sondernachlass
        '
        Me.curElektronik_Sondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronik_Sondernachlass.EditValue = "0,00"
        Me.curElektronik_Sondernachlass.Fehlermeldung = Nothing
        Me.curElektronik_Sondernachlass.HideValueByDisabling = False
        Me.curElektronik_Sondernachlass.IsError = False
        Me.curElektronik_Sondernachlass.IsPflichtfeld = False
        Me.curElektronik_Sondernachlass.IsReadOnly = True
        Me.curElektronik_Sondernachlass.KillValueByDisabling = True
        Me.curElektronik_Sondernachlass.Location = New System.Drawing.Point(613, 436)
        Me.curElektronik_Sondernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curElektronik_Sondernachlass.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curElektronik_Sondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curElektronik_Sondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curElektronik_Sondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curElektronik_Sondernachlass.Name = "curElektronik_Sondernachlass"
        Me.curElektronik_Sondernachlass.NullByDisabled = True
        Me.curElektronik_Sondernachlass.NumericFormat = "n2"
        Me.curElektronik_Sondernachlass.Precision = 2
        Me.curElektronik_Sondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curElektronik_Sondernachlass.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curElektronik_Sondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronik_Sondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curElektronik_Sondernachlass.Properties.Appearance.Options.UseBackColor = True
        Me.curElektronik_Sondernachlass.Properties.Appearance.Options.UseFont = True
        Me.curElektronik_Sondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.curElektronik_Sondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.curElektronik_Sondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronik_Sondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronik_Sondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curElektronik_Sondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curElektronik_Sondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curElektronik_Sondernachlass.Properties.AutoHeight = False
        Me.curElektronik_Sondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curElektronik_Sondernachlass.Properties.DisplayFormat.FormatString = "c2"
        Me.curElektronik_Sondernachlass.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronik_Sondernachlass.Properties.EditFormat.FormatString = "c2"
        Me.curElektronik_Sondernachlass.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curElektronik_Sondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curElektronik_Sondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curElektronik_Sondernachlass.Properties.ReadOnly = True
        Me.curElektronik_Sondernachlass.Round1000 = False
        Me.curElektronik_Sondernachlass.ShowErrorMsg = True
        Me.curElektronik_Sondernachlass.ShowZeroValue = False
        Me.curElektronik_Sondernachlass.Size = New System.Drawing.Size(100, 18)
        Me.curElektronik_Sondernachlass.TabIndex = 187
        Me.curElektronik_Sondernachlass.TabStop = False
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
        'panelSparteElektronik
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp02Versicherungsumfang)
        Me.Controls.Add(Me.grp04Gesamtbeitrag)
        Me.Controls.Add(Me.grp01Fragen)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "panelSparteElektronik"
        Me.Size = New System.Drawing.Size(944, 448)
        CType(Me.perElektronikDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Fragen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Fragen.ResumeLayout(False)
        Me.grp01Fragen.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optEL_Frage1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optEL_Frage4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04Gesamtbeitrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04Gesamtbeitrag.ResumeLayout(False)
        Me.grp04Gesamtbeitrag.PerformLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curMindestbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02Versicherungsumfang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02Versicherungsumfang.ResumeLayout(False)
        Me.grp02Versicherungsumfang.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsElektronik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curElektronikVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curElektronikJahresbeitrag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curElektronik_Sondernachlass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
