Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        curBeitragssummeSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        curBeitragssummeSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        curBeitragssummeSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        curBeitragssummeSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        curBeitragssummeSV.Properties.AutoHeight = False
        curBeitragssummeSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        curBeitragssummeSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        curBeitragssummeSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        curBeitragssummeSV.Properties.ReadOnly = True
        curBeitragssummeSV.Round1000 = False
        curBeitragssummeSV.ShowErrorMsg = True
        curBeitragssummeSV.ShowZeroValue = False
        Me.curBeitragssummeSV.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragssummeSV.TabIndex = 25
        Me.curBeitragssummeSV.TabStop = False
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(315, 68)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR14.TabIndex = 26
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel18.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(154, 14)
        Me.GenLabel18.TabIndex = 0
        Me.GenLabel18.Text = "Gesamtanzahl Personen"
        '
        'intAnzPersonenSV
        '
        Me.intAnzPersonenSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenSV.EditValue = ""
        Me.intAnzPersonenSV.Fehlermeldung = Nothing
        Me.intAnzPersonenSV.HideValueByDisabling = False
        Me.intAnzPersonenSV.IsError = False
        Me.intAnzPersonenSV.IsPflichtfeld = False
        Me.intAnzPersonenSV.IsReadOnly = True
        Me.intAnzPersonenSV.KillValueByDisabling = True
        Me.intAnzPersonenSV.Location = New System.Drawing.Point(231, 32)
        Me.intAnzPersonenSV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intAnzPersonenSV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intAnzPersonenSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intAnzPersonenSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intAnzPersonenSV.Name = "intAnzPersonenSV"
        Me.intAnzPersonenSV.NullByDisabled = True
        Me.intAnzPersonenSV.NumericFormat = "n0"
        Me.intAnzPersonenSV.Precision = 0
        Me.intAnzPersonenSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intAnzPersonenSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenSV.Properties.Appearance.Options.UseFont = True
        Me.intAnzPersonenSV.Properties.Appearance.Options.UseForeColor = True
        Me.intAnzPersonenSV.Properties.Appearance.Options.UseTextOptions = True
        Me.intAnzPersonenSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intAnzPersonenSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intAnzPersonenSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.intAnzPersonenSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intAnzPersonenSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intAnzPersonenSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intAnzPersonenSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intAnzPersonenSV.Properties.AutoHeight = False
        Me.intAnzPersonenSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.intAnzPersonenSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intAnzPersonenSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intAnzPersonenSV.Properties.ReadOnly = True
        Me.intAnzPersonenSV.Round1000 = False
        Me.intAnzPersonenSV.ShowErrorMsg = True
        Me.intAnzPersonenSV.ShowZeroValue = False
        Me.intAnzPersonenSV.Size = New System.Drawing.Size(80, 25)
        Me.intAnzPersonenSV.TabIndex = 22
        Me.intAnzPersonenSV.TabStop = False
        '
        'GenGroupBox1
        '
        Me.GenGroupBox1.AktivesPanel = True
        Me.GenGroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox1.Appearance.Options.UseBackColor = True
        Me.GenGroupBox1.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox1.Appearance.Options.UseFont = True
        Me.GenGroupBox1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox1.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox1.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox1.Controls.Add(Me.txtHinweisVereine2)
        Me.GenGroupBox1.Controls.Add(Me.txtHinweisVereine)
        Me.GenGroupBox1.Label = "Versicherte Risiken"
        Me.GenGroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GenGroupBox1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox1.Name = "GenGroupBox1"
        Me.GenGroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox1.Size = New System.Drawing.Size(510, 74)
        Me.GenGroupBox1.TabIndex = 13
        '
        'txtHinweisVereine2
        '
        Me.txtHinweisVereine2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHinweisVereine2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtHinweisVereine2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtHinweisVereine2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtHinweisVereine2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtHinweisVereine2.Location = New System.Drawing.Point(17, 54)
        Me.txtHinweisVereine2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtHinweisVereine2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHinweisVereine2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.txtHinweisVereine2.Name = "txtHinweisVereine2"
        Me.txtHinweisVereine2.Size = New System.Drawing.Size(468, 14)
        Me.txtHinweisVereine2.TabIndex = 2
        Me.txtHinweisVereine2.Text = "Es müssen insgesamt mindest drei Personen versichert werden."
        '
        'txtHinweisVereine
        '
        Me.txtHinweisVereine.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHinweisVereine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtHinweisVereine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtHinweisVereine.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtHinweisVereine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtHinweisVereine.Location = New System.Drawing.Point(17, 36)
        Me.txtHinweisVereine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtHinweisVereine.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHinweisVereine.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.txtHinweisVereine.Name = "txtHinweisVereine"
        Me.txtHinweisVereine.Size = New System.Drawing.Size(468, 14)
        Me.txtHinweisVereine.TabIndex = 1
        Me.txtHinweisVereine.Text = "Bitte erfassen Sie mindestens eine und bis zu zwanzig Gruppen im Verein."
        '
        'GenGroupBox2
        '
        Me.GenGroupBox2.AktivesPanel = True
        Me.GenGroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox2.Appearance.Options.UseBackColor = True
        Me.GenGroupBox2.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox2.Appearance.Options.UseFont = True
        Me.GenGroupBox2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox2.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox2.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox2.Controls.Add(Me.GenLabel10)
        Me.GenGroupBox2.Controls.Add(Me.curGUVBruttoSportvereine)
        Me.GenGroupBox2.Controls.Add(Me.GenLabelEUR1)
        Me.GenGroupBox2.Label = "Jahresbruttobeiträge"
        Me.GenGroupBox2.Location = New System.Drawing.Point(525, 5)
        Me.GenGroupBox2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox2.Name = "GenGroupBox2"
        Me.GenGroupBox2.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox2.Size = New System.Drawing.Size(459, 74)
        Me.GenGroupBox2.TabIndex = 12
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(106, 16)
        Me.GenLabel10.TabIndex = 0
        Me.GenLabel10.Text = "GUV"
        '
        'curGUVBruttoSportvereine
        '
        Me.curGUVBruttoSportvereine.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoSportvereine.EditValue = ""
        Me.curGUVBruttoSportvereine.Fehlermeldung = Nothing
        Me.curGUVBruttoSportvereine.HideValueByDisabling = False
        Me.curGUVBruttoSportvereine.IsError = False
        Me.curGUVBruttoSportvereine.IsPflichtfeld = False
        Me.curGUVBruttoSportvereine.IsReadOnly = True
        Me.curGUVBruttoSportvereine.KillValueByDisabling = True
        Me.curGUVBruttoSportvereine.Location = New System.Drawing.Point(127, 32)
        Me.curGUVBruttoSportvereine.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curGUVBruttoSportvereine.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGUVBruttoSportvereine.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoSportvereine.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUVBruttoSportvereine.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGUVBruttoSportvereine.Name = "curGUVBruttoSportvereine"
        Me.curGUVBruttoSportvereine.NullByDisabled = True
        Me.curGUVBruttoSportvereine.NumericFormat = "n2"
        Me.curGUVBruttoSportvereine.Precision = 2
        Me.curGUVBruttoSportvereine.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUVBruttoSportvereine.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoSportvereine.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoSportvereine.Properties.Appearance.Options.UseFont = True
        Me.curGUVBruttoSportvereine.Properties.Appearance.Options.UseForeColor = True
        Me.curGUVBruttoSportvereine.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUVBruttoSportvereine.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUVBruttoSportvereine.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGUVBruttoSportvereine.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUVBruttoSportvereine.Properties.AutoHeight = False
        Me.curGUVBruttoSportvereine.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGUVBruttoSportvereine.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUVBruttoSportvereine.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUVBruttoSportvereine.Properties.ReadOnly = True
        Me.curGUVBruttoSportvereine.Round1000 = False
        Me.curGUVBruttoSportvereine.ShowErrorMsg = True
        Me.curGUVBruttoSportvereine.ShowZeroValue = False
        Me.curGUVBruttoSportvereine.Size = New System.Drawing.Size(80, 25)
        Me.curGUVBruttoSportvereine.TabIndex = 22
        Me.curGUVBruttoSportvereine.TabStop = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(211, 36)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 23
        Me.GenLabelEUR1.Text = "€"
        '
        'pg01KalkulationVerein
        '
        Me.pg01KalkulationVerein.Controls.Add(Me.objTabKalkulationVereine)
        Me.pg01KalkulationVerein.Controls.Add(Me.GenGroupBox3)
        Me.pg01KalkulationVerein.Controls.Add(Me.GenGroupBox4)
        Me.pg01KalkulationVerein.Name = "pg01KalkulationVerein"
        Me.pg01KalkulationVerein.PageEnabled = False
        Me.pg01KalkulationVerein.Size = New System.Drawing.Size(989, 619)
        Me.pg01KalkulationVerein.Text = "Kalkulation (Verein)"
        '
        'objTabKalkulationVereine
        '
        Me.objTabKalkulationVereine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.objTabKalkulationVereine.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationVereine.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabKalkulationVereine.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.Appearance.Options.UseBackColor = True
        Me.objTabKalkulationVereine.Appearance.Options.UseBorderColor = True
        Me.objTabKalkulationVereine.Appearance.Options.UseFont = True
        Me.objTabKalkulationVereine.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabKalkulationVereine.AppearancePage.Header.Options.UseFont = True
        Me.objTabKalkulationVereine.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabKalkulationVereine.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabKalkulationVereine.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabKalkulationVereine.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabKalkulationVereine.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabKalkulationVereine.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabKalkulationVereine.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabKalkulationVereine.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabKalkulationVereine.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulationVereine.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulationVereine.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabKalkulationVereine.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabKalkulationVereine.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.objTabKalkulationVereine.Location = New System.Drawing.Point(5, 84)
        Me.objTabKalkulationVereine.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabKalkulationVereine.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabKalkulationVereine.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabKalkulationVereine.Name = "objTabKalkulationVereine"
        Me.objTabKalkulationVereine.SelectedTabPage = Me.page21Risiken
        Me.objTabKalkulationVereine.Size = New System.Drawing.Size(979, 539)
        Me.objTabKalkulationVereine.TabIndex = 17
        Me.objTabKalkulationVereine.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.page21Risiken, Me.page22Leistungsumfang, Me.page23Leistungsumfang, Me.page24Beitragsermittlung})
        Me.objTabKalkulationVereine.TabStop = False
        '
        'page21Risiken
        '
        Me.page21Risiken.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.page21Risiken.Appearance.PageClient.Options.UseBackColor = True
        Me.page21Risiken.AutoScroll = True
        Me.page21Risiken.Controls.Add(Me.objGUVVereine)
        Me.page21Risiken.Name = "page21Risiken"
        Me.page21Risiken.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.page21Risiken.Size = New System.Drawing.Size(974, 504)
        Me.page21Risiken.Text = "Gruppen"
        '
        'objGUVVereine
        '
        Me.objGUVVereine.AutoSize = True
        Me.objGUVVereine.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGUVVereine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGUVVereine.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGUVVereine.Location = New System.Drawing.Point(0, 3)
        Me.objGUVVereine.Name = "objGUVVereine"
        Me.objGUVVereine.Size = New System.Drawing.Size(951, 1042)
        Me.objGUVVereine.TabIndex = 0
        '
        'page22Leistungsumfang
        '
        Me.page22Leistungsumfang.AutoScroll = True
        Me.page22Leistungsumfang.Controls.Add(Me.cmd22Auf)
        Me.page22Leistungsumfang.Controls.Add(Me.cmd22Zu)
        Me.page22Leistungsumfang.Name = "page22Leistungsumfang"
        Me.page22Leistungsumfang.PageEnabled = False
        Me.page22Leistungsumfang.Size = New System.Drawing.Size(974, 504)
        Me.page22Leistungsumfang.Text = "Leistungsumfang (Organe und Mitglieder)"
        '
        'cmd22Auf
        '
        Me.cmd22Auf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd22Auf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd22Auf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd22Auf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd22Auf.Appearance.Options.UseBackColor = True
        Me.cmd22Auf.Appearance.Options.UseFont = True
        Me.cmd22Auf.Appearance.Options.UseForeColor = True
        Me.cmd22Auf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd22Auf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd22Auf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmd22Auf.Location = New System.Drawing.Point(570, 5)
        Me.cmd22Auf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd22Auf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd22Auf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd22Auf.Name = "cmd22Auf"
        Me.cmd22Auf.Size = New System.Drawing.Size(173, 20)
        Me.cmd22Auf.TabIndex = 15
        Me.cmd22Auf.TabStop = False
        Me.cmd22Auf.Text = "Alle Gruppen aufklappen"
        '
        'cmd22Zu
        '
        Me.cmd22Zu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd22Zu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd22Zu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd22Zu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd22Zu.Appearance.Options.UseBackColor = True
        Me.cmd22Zu.Appearance.Options.UseFont = True
        Me.cmd22Zu.Appearance.Options.UseForeColor = True
        Me.cmd22Zu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd22Zu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd22Zu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmd22Zu.Location = New System.Drawing.Point(753, 5)
        Me.cmd22Zu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd22Zu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd22Zu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd22Zu.Name = "cmd22Zu"
        Me.cmd22Zu.Size = New System.Drawing.Size(170, 20)
        Me.cmd22Zu.TabIndex = 14
        Me.cmd22Zu.TabStop = False
        Me.cmd22Zu.Text = "Alle Gruppen zuklappen"
        '
        'page23Leistungsumfang
        '
        Me.page23Leistungsumfang.Controls.Add(Me.cmd23Auf)
        Me.page23Leistungsumfang.Controls.Add(Me.cmd23Zu)
        Me.page23Leistungsumfang.Name = "page23Leistungsumfang"
        Me.page23Leistungsumfang.PageEnabled = False
        Me.page23Leistungsumfang.Size = New System.Drawing.Size(974, 504)
        Me.page23Leistungsumfang.Text = "Leistungsumfang (Mitarbeiter)"
        '
        'cmd23Auf
        '
        Me.cmd23Auf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd23Auf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd23Auf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd23Auf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd23Auf.Appearance.Options.UseBackColor = True
        Me.cmd23Auf.Appearance.Options.UseFont = True
        Me.cmd23Auf.Appearance.Options.UseForeColor = True
        Me.cmd23Auf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd23Auf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd23Auf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmd23Auf.Location = New System.Drawing.Point(570, 5)
        Me.cmd23Auf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd23Auf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd23Auf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd23Auf.Name = "cmd23Auf"
        Me.cmd23Auf.Size = New System.Drawing.Size(173, 20)
        Me.cmd23Auf.TabIndex = 17
        Me.cmd23Auf.TabStop = False
        Me.cmd23Auf.Text = "Alle Gruppen aufklappen"
        '
        'cmd23Zu
        '
        Me.cmd23Zu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd23Zu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmd23Zu.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmd23Zu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmd23Zu.Appearance.Options.UseBackColor = True
        Me.cmd23Zu.Appearance.Options.UseFont = True
        Me.cmd23Zu.Appearance.Options.UseForeColor = True
        Me.cmd23Zu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmd23Zu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd23Zu.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmd23Zu.Location = New System.Drawing.Point(753, 5)
        Me.cmd23Zu.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmd23Zu.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd23Zu.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmd23Zu.Name = "cmd23Zu"
        Me.cmd23Zu.Size = New System.Drawing.Size(170, 20)
        Me.cmd23Zu.TabIndex = 16
        Me.cmd23Zu.TabStop = False
        Me.cmd23Zu.Text = "Alle Gruppen zuklappen"
        '
        'page24Beitragsermittlung
        '
        Me.page24Beitragsermittlung.Controls.Add(Me.GenGroupBox7)
        Me.page24Beitragsermittlung.Name = "page24Beitragsermittlung"
        Me.page24Beitragsermittlung.Size = New System.Drawing.Size(974, 504)
        Me.page24Beitragsermittlung.Text = "Beitragsermittlung"
        '
        'GenGroupBox7
        '
        Me.GenGroupBox7.AktivesPanel = True
        Me.GenGroupBox7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox7.Appearance.Options.UseBackColor = True
        Me.GenGroupBox7.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox7.Appearance.Options.UseFont = True
        Me.GenGroupBox7.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox7.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox7.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox7.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox7.Controls.Add(Me.GenLabel19)
        Me.GenGroupBox7.Controls.Add(Me.curBruttojahresbeitragV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR15)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel20)
        Me.GenGroupBox7.Controls.Add(Me.curNettojahresbeitragV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR16)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel21)
        Me.GenGroupBox7.Controls.Add(Me.perDauernachlassV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR17)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel22)
        Me.GenGroupBox7.Controls.Add(Me.perSondernachlassV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR18)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel23)
        Me.GenGroupBox7.Controls.Add(Me.perRisikozuschlagV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR19)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel24)
        Me.GenGroupBox7.Controls.Add(Me.curBeitragssummeV)
        Me.GenGroupBox7.Controls.Add(Me.GenLabelEUR20)
        Me.GenGroupBox7.Controls.Add(Me.GenLabel25)
        Me.GenGroupBox7.Controls.Add(Me.intAnzPersonenV)
        Me.GenGroupBox7.Label = "Beitragsermittlung"
        Me.GenGroupBox7.Location = New System.Drawing.Point(1, 5)
        Me.GenGroupBox7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox7.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox7.Name = "GenGroupBox7"
        Me.GenGroupBox7.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox7.Size = New System.Drawing.Size(968, 299)
        Me.GenGroupBox7.TabIndex = 3
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel19.Location = New System.Drawing.Point(17, 260)
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(124, 14)
        Me.GenLabel19.TabIndex = 39
        Me.GenLabel19.Text = "Bruttojahresbeitrag"
        '
        'curBruttojahresbeitragV
        '
        Me.curBruttojahresbeitragV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragV.EditValue = ""
        Me.curBruttojahresbeitragV.Fehlermeldung = Nothing
        Me.curBruttojahresbeitragV.HideValueByDisabling = False
        Me.curBruttojahresbeitragV.IsError = False
        Me.curBruttojahresbeitragV.IsPflichtfeld = False
        Me.curBruttojahresbeitragV.IsReadOnly = True
        Me.curBruttojahresbeitragV.KillValueByDisabling = True
        Me.curBruttojahresbeitragV.Location = New System.Drawing.Point(231, 256)
        Me.curBruttojahresbeitragV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttojahresbeitragV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttojahresbeitragV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttojahresbeitragV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttojahresbeitragV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttojahresbeitragV.Name = "curBruttojahresbeitragV"
        Me.curBruttojahresbeitragV.NullByDisabled = True
        Me.curBruttojahresbeitragV.NumericFormat = "n2"
        Me.curBruttojahresbeitragV.Precision = 2
        Me.curBruttojahresbeitragV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttojahresbeitragV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragV.Properties.Appearance.Options.UseFont = True
    End Sub

End Class
