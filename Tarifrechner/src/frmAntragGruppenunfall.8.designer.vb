Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.curBeitragssummeV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragssummeV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragssummeV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragssummeV.Properties.AutoHeight = False
        Me.curBeitragssummeV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragssummeV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragssummeV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragssummeV.Properties.ReadOnly = True
        Me.curBeitragssummeV.Round1000 = False
        Me.curBeitragssummeV.ShowErrorMsg = True
        Me.curBeitragssummeV.ShowZeroValue = False
        Me.curBeitragssummeV.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragssummeV.TabIndex = 25
        Me.curBeitragssummeV.TabStop = False
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(315, 68)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR20.TabIndex = 26
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabel25
        '
        Me.GenLabel25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel25.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel25.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel25.Name = "GenLabel25"
        Me.GenLabel25.Size = New System.Drawing.Size(154, 14)
        Me.GenLabel25.TabIndex = 0
        Me.GenLabel25.Text = "Gesamtanzahl Personen"
        '
        'intAnzPersonenV
        '
        Me.intAnzPersonenV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenV.EditValue = ""
        Me.intAnzPersonenV.Fehlermeldung = Nothing
        Me.intAnzPersonenV.HideValueByDisabling = False
        Me.intAnzPersonenV.IsError = False
        Me.intAnzPersonenV.IsPflichtfeld = False
        Me.intAnzPersonenV.IsReadOnly = True
        Me.intAnzPersonenV.KillValueByDisabling = True
        Me.intAnzPersonenV.Location = New System.Drawing.Point(231, 32)
        Me.intAnzPersonenV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intAnzPersonenV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intAnzPersonenV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intAnzPersonenV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intAnzPersonenV.Name = "intAnzPersonenV"
        Me.intAnzPersonenV.NullByDisabled = True
        Me.intAnzPersonenV.NumericFormat = "n0"
        Me.intAnzPersonenV.Precision = 0
        Me.intAnzPersonenV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intAnzPersonenV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenV.Properties.Appearance.Options.UseFont = True
        Me.intAnzPersonenV.Properties.Appearance.Options.UseForeColor = True
        Me.intAnzPersonenV.Properties.Appearance.Options.UseTextOptions = True
        Me.intAnzPersonenV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intAnzPersonenV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intAnzPersonenV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intAnzPersonenV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intAnzPersonenV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intAnzPersonenV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenV.Properties.AppearanceFocused.Options.UseFont = True
        Me.intAnzPersonenV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intAnzPersonenV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intAnzPersonenV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intAnzPersonenV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intAnzPersonenV.Properties.AutoHeight = False
        Me.intAnzPersonenV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.intAnzPersonenV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intAnzPersonenV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intAnzPersonenV.Properties.ReadOnly = True
        Me.intAnzPersonenV.Round1000 = False
        Me.intAnzPersonenV.ShowErrorMsg = True
        Me.intAnzPersonenV.ShowZeroValue = False
        Me.intAnzPersonenV.Size = New System.Drawing.Size(80, 25)
        Me.intAnzPersonenV.TabIndex = 22
        Me.intAnzPersonenV.TabStop = False
        '
        'GenGroupBox3
        '
        Me.GenGroupBox3.AktivesPanel = True
        Me.GenGroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox3.Appearance.Options.UseBackColor = True
        Me.GenGroupBox3.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox3.Appearance.Options.UseFont = True
        Me.GenGroupBox3.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox3.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox3.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox3.Controls.Add(Me.GenLabel1)
        Me.GenGroupBox3.Controls.Add(Me.GenLabel2)
        Me.GenGroupBox3.Label = "Versicherte Risiken"
        Me.GenGroupBox3.Location = New System.Drawing.Point(5, 5)
        Me.GenGroupBox3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox3.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox3.Name = "GenGroupBox3"
        Me.GenGroupBox3.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox3.Size = New System.Drawing.Size(510, 74)
        Me.GenGroupBox3.TabIndex = 16
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(17, 54)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(468, 14)
        Me.GenLabel1.TabIndex = 2
        Me.GenLabel1.Text = "Es müssen insgesamt mindest drei Personen versichert werden."
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(468, 14)
        Me.GenLabel2.TabIndex = 1
        Me.GenLabel2.Text = "Bitte erfassen Sie mindestens eine und bis zu zwanzig Gruppen im Verein."
        '
        'GenGroupBox4
        '
        Me.GenGroupBox4.AktivesPanel = True
        Me.GenGroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GenGroupBox4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GenGroupBox4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox4.Appearance.Options.UseBackColor = True
        Me.GenGroupBox4.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox4.Appearance.Options.UseFont = True
        Me.GenGroupBox4.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenGroupBox4.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GenGroupBox4.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox4.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox4.Controls.Add(Me.GenLabel3)
        Me.GenGroupBox4.Controls.Add(Me.curGUVBruttoVereine)
        Me.GenGroupBox4.Controls.Add(Me.GenLabelEUR2)
        Me.GenGroupBox4.Label = "Jahresbruttobeiträge"
        Me.GenGroupBox4.Location = New System.Drawing.Point(525, 5)
        Me.GenGroupBox4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox4.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox4.Name = "GenGroupBox4"
        Me.GenGroupBox4.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox4.Size = New System.Drawing.Size(459, 74)
        Me.GenGroupBox4.TabIndex = 15
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(106, 16)
        Me.GenLabel3.TabIndex = 0
        Me.GenLabel3.Text = "GUV"
        '
        'curGUVBruttoVereine
        '
        Me.curGUVBruttoVereine.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoVereine.EditValue = ""
        Me.curGUVBruttoVereine.Fehlermeldung = Nothing
        Me.curGUVBruttoVereine.HideValueByDisabling = False
        Me.curGUVBruttoVereine.IsError = False
        Me.curGUVBruttoVereine.IsPflichtfeld = False
        Me.curGUVBruttoVereine.IsReadOnly = True
        Me.curGUVBruttoVereine.KillValueByDisabling = True
        Me.curGUVBruttoVereine.Location = New System.Drawing.Point(127, 32)
        Me.curGUVBruttoVereine.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curGUVBruttoVereine.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGUVBruttoVereine.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoVereine.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUVBruttoVereine.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGUVBruttoVereine.Name = "curGUVBruttoVereine"
        Me.curGUVBruttoVereine.NullByDisabled = True
        Me.curGUVBruttoVereine.NumericFormat = "n2"
        Me.curGUVBruttoVereine.Precision = 2
        Me.curGUVBruttoVereine.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUVBruttoVereine.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoVereine.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoVereine.Properties.Appearance.Options.UseFont = True
        Me.curGUVBruttoVereine.Properties.Appearance.Options.UseForeColor = True
        Me.curGUVBruttoVereine.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUVBruttoVereine.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUVBruttoVereine.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUVBruttoVereine.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curGUVBruttoVereine.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGUVBruttoVereine.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUVBruttoVereine.Properties.AutoHeight = False
        Me.curGUVBruttoVereine.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGUVBruttoVereine.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUVBruttoVereine.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUVBruttoVereine.Properties.ReadOnly = True
        Me.curGUVBruttoVereine.Round1000 = False
        Me.curGUVBruttoVereine.ShowErrorMsg = True
        Me.curGUVBruttoVereine.ShowZeroValue = False
        Me.curGUVBruttoVereine.Size = New System.Drawing.Size(80, 25)
        Me.curGUVBruttoVereine.TabIndex = 22
        Me.curGUVBruttoVereine.TabStop = False
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(211, 36)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR2.TabIndex = 23
        Me.GenLabelEUR2.Text = "€"
        '
        'pg01KalkulationBauhelfer
        '
        Me.pg01KalkulationBauhelfer.Controls.Add(Me.XtraTabControl1)
        Me.pg01KalkulationBauhelfer.Controls.Add(Me.grpBauhelfer01)
        Me.pg01KalkulationBauhelfer.Controls.Add(Me.grpBauhelfer02)
        Me.pg01KalkulationBauhelfer.Name = "pg01KalkulationBauhelfer"
        Me.pg01KalkulationBauhelfer.PageEnabled = False
        Me.pg01KalkulationBauhelfer.Size = New System.Drawing.Size(989, 619)
        Me.pg01KalkulationBauhelfer.Text = "Kalkulation (Bauhelfer)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XtraTabControl1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Appearance.Options.UseBorderColor = True
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.XtraTabControl1.AppearancePage.PageClient.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.PageClient.Options.UseFont = True
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 84)
        Me.XtraTabControl1.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabBauhelfer1
        Me.XtraTabControl1.Size = New System.Drawing.Size(979, 539)
        Me.XtraTabControl1.TabIndex = 18
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabBauhelfer1, Me.tabBauhelfer2})
        Me.XtraTabControl1.TabStop = False
        '
        'tabBauhelfer1
        '
        Me.tabBauhelfer1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabBauhelfer1.Appearance.PageClient.Options.UseBackColor = True
        Me.tabBauhelfer1.AutoScroll = True
        Me.tabBauhelfer1.Controls.Add(Me.grpBauhelfer03)
        Me.tabBauhelfer1.Controls.Add(Me.grpBauhelfer05)
        Me.tabBauhelfer1.Controls.Add(Me.grpBauhelfer04)
        Me.tabBauhelfer1.Name = "tabBauhelfer1"
        Me.tabBauhelfer1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.tabBauhelfer1.Size = New System.Drawing.Size(974, 504)
        Me.tabBauhelfer1.Text = "Bauhelfer"
        '
        'grpBauhelfer03
        '
        Me.grpBauhelfer03.AktivesPanel = False
        Me.grpBauhelfer03.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBauhelfer03.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpBauhelfer03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer03.Appearance.Options.UseBackColor = True
        Me.grpBauhelfer03.Appearance.Options.UseBorderColor = True
        Me.grpBauhelfer03.Appearance.Options.UseFont = True
        Me.grpBauhelfer03.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer03.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpBauhelfer03.AppearanceCaption.Options.UseFont = True
        Me.grpBauhelfer03.AppearanceCaption.Options.UseForeColor = True
        Me.grpBauhelfer03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBauhelfer03.Controls.Add(Me.GenLabel33)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR52)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell6)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR53)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell5)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR54)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell4)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR55)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell3)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR56)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell2)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR57)
        Me.grpBauhelfer03.Controls.Add(Me.curNJBModell1)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR46)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit25)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR47)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit26)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR48)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit27)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR49)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit28)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR50)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit29)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR51)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit30)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabel32)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR40)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit19)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR41)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit20)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR42)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit21)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR43)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit22)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR44)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit23)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR45)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit24)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabel31)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR34)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit13)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR35)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit14)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR36)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit15)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR37)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit16)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR38)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit17)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR39)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit18)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabel30)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR28)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit7)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR29)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit8)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR30)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit9)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR31)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit10)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR32)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit11)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR33)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit12)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabel29)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR27)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit6)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR26)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit5)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR25)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit4)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR24)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit3)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR23)
        Me.grpBauhelfer03.Controls.Add(Me.GenNumericEdit2)
        Me.grpBauhelfer03.Controls.Add(Me.GenLabelEUR22)
        Me.grpBauhelfer03.Controls.Add(Me.curGUBInvaliditätBei100Prozent)
        Me.grpBauhelfer03.Controls.Add(Me.optModellBauhelfer)
        Me.grpBauhelfer03.Controls.Add(Me.lblGUBProgression)
        Me.grpBauhelfer03.Controls.Add(Me.infoBauhelfer1)
        Me.grpBauhelfer03.FireScrollEventOnMouseWheel = True
        Me.grpBauhelfer03.Label = "Bauen in eigener Regie ohne Wegeunfälle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBauhelfer03.Location = New System.Drawing.Point(0, 5)
        Me.grpBauhelfer03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBauhelfer03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBauhelfer03.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer03.Name = "grpBauhelfer03"
        Me.grpBauhelfer03.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer03.Size = New System.Drawing.Size(974, 278)
        Me.grpBauhelfer03.TabIndex = 2
        Me.grpBauhelfer03.UseDisabledStatePainter = False
        '
        'GenLabel33
        '
        Me.GenLabel33.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenLabel33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel33.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.GenLabel33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenLabel33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel33.Location = New System.Drawing.Point(741, 20)
        Me.GenLabel33.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel33.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel33.Name = "GenLabel33"
        Me.GenLabel33.Size = New System.Drawing.Size(103, 33)
        Me.GenLabel33.TabIndex = 5
        Me.GenLabel33.Text = "Jahresbeitrag" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "je VP"
        '
        'GenLabelEUR52
        '
        Me.GenLabelEUR52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR52.Location = New System.Drawing.Point(836, 239)
        Me.GenLabelEUR52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR52.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR52.Name = "GenLabelEUR52"
        Me.GenLabelEUR52.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR52.TabIndex = 78
        Me.GenLabelEUR52.Text = "€"
        '
        'curNJBModell6
        '
        Me.curNJBModell6.DecimalValue = New Decimal(New Integer() {555, 0, 0, 65536})
        Me.curNJBModell6.EditValue = "55,50"
        Me.curNJBModell6.Fehlermeldung = Nothing
        Me.curNJBModell6.HideValueByDisabling = True
        Me.curNJBModell6.IsError = False
        Me.curNJBModell6.IsPflichtfeld = False
        Me.curNJBModell6.IsReadOnly = True
        Me.curNJBModell6.KillValueByDisabling = False
        Me.curNJBModell6.Location = New System.Drawing.Point(741, 234)
        Me.curNJBModell6.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.curNJBModell6.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell6.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" &
    "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell6.Name = "curNJBModell6"
        Me.curNJBModell6.NullByDisabled = True
        Me.curNJBModell6.NumericFormat = "n2"
        Me.curNJBModell6.Precision = 2
        Me.curNJBModell6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell6.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell6.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell6.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell6.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
