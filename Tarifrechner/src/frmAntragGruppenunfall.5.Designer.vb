Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'curBruttojahresbeitragSV
        '
        Me.curBruttojahresbeitragSV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttojahresbeitragSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttojahresbeitragSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttojahresbeitragSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttojahresbeitragSV.Properties.AutoHeight = False
        Me.curBruttojahresbeitragSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttojahresbeitragSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttojahresbeitragSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttojahresbeitragSV.Properties.ReadOnly = True
        Me.curBruttojahresbeitragSV.Round1000 = False
        Me.curBruttojahresbeitragSV.ShowErrorMsg = True
        Me.curBruttojahresbeitragSV.ShowZeroValue = False
        Me.curBruttojahresbeitragSV.Size = New System.Drawing.Size(80, 25)
        Me.curBruttojahresbeitragSV.TabIndex = 40
        Me.curBruttojahresbeitragSV.TabStop = False
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(315, 260)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 41
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabel13
        '
        Me.GenLabel13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel13.Location = New System.Drawing.Point(17, 228)
        Me.GenLabel13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel13.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel13.Name = "GenLabel13"
        Me.GenLabel13.Size = New System.Drawing.Size(120, 14)
        Me.GenLabel13.TabIndex = 36
        Me.GenLabel13.Text = "Nettojahresbeitrag"
        '
        'curNettojahresbeitragSV
        '
        Me.curNettojahresbeitragSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettojahresbeitragSV.EditValue = ""
        Me.curNettojahresbeitragSV.Fehlermeldung = Nothing
        Me.curNettojahresbeitragSV.HideValueByDisabling = False
        Me.curNettojahresbeitragSV.IsError = False
        Me.curNettojahresbeitragSV.IsPflichtfeld = False
        Me.curNettojahresbeitragSV.IsReadOnly = True
        Me.curNettojahresbeitragSV.KillValueByDisabling = True
        Me.curNettojahresbeitragSV.Location = New System.Drawing.Point(231, 224)
        Me.curNettojahresbeitragSV.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.curNettojahresbeitragSV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNettojahresbeitragSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNettojahresbeitragSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNettojahresbeitragSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNettojahresbeitragSV.Name = "curNettojahresbeitragSV"
        Me.curNettojahresbeitragSV.NullByDisabled = True
        Me.curNettojahresbeitragSV.NumericFormat = "n2"
        Me.curNettojahresbeitragSV.Precision = 2
        Me.curNettojahresbeitragSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNettojahresbeitragSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragSV.Properties.Appearance.Options.UseFont = True
        Me.curNettojahresbeitragSV.Properties.Appearance.Options.UseForeColor = True
        Me.curNettojahresbeitragSV.Properties.Appearance.Options.UseTextOptions = True
        Me.curNettojahresbeitragSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNettojahresbeitragSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNettojahresbeitragSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curNettojahresbeitragSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNettojahresbeitragSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNettojahresbeitragSV.Properties.AutoHeight = False
        Me.curNettojahresbeitragSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curNettojahresbeitragSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNettojahresbeitragSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNettojahresbeitragSV.Properties.ReadOnly = True
        Me.curNettojahresbeitragSV.Round1000 = False
        Me.curNettojahresbeitragSV.ShowErrorMsg = True
        Me.curNettojahresbeitragSV.ShowZeroValue = False
        Me.curNettojahresbeitragSV.Size = New System.Drawing.Size(80, 25)
        Me.curNettojahresbeitragSV.TabIndex = 37
        Me.curNettojahresbeitragSV.TabStop = False
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(315, 228)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR10.TabIndex = 38
        Me.GenLabelEUR10.Text = "€"
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel14.Location = New System.Drawing.Point(17, 180)
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(93, 14)
        Me.GenLabel14.TabIndex = 33
        Me.GenLabel14.Text = "Dauernachlass"
        '
        'perDauernachlassSV
        '
        Me.perDauernachlassSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlassSV.EditValue = ""
        Me.perDauernachlassSV.Fehlermeldung = Nothing
        Me.perDauernachlassSV.HideValueByDisabling = False
        Me.perDauernachlassSV.IsError = False
        Me.perDauernachlassSV.IsPflichtfeld = False
        Me.perDauernachlassSV.IsReadOnly = True
        Me.perDauernachlassSV.KillValueByDisabling = True
        Me.perDauernachlassSV.Location = New System.Drawing.Point(231, 176)
        Me.perDauernachlassSV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perDauernachlassSV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perDauernachlassSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perDauernachlassSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perDauernachlassSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perDauernachlassSV.Name = "perDauernachlassSV"
        Me.perDauernachlassSV.NullByDisabled = True
        Me.perDauernachlassSV.NumericFormat = "n0"
        Me.perDauernachlassSV.Precision = 0
        Me.perDauernachlassSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perDauernachlassSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassSV.Properties.Appearance.Options.UseFont = True
        Me.perDauernachlassSV.Properties.Appearance.Options.UseForeColor = True
        Me.perDauernachlassSV.Properties.Appearance.Options.UseTextOptions = True
        Me.perDauernachlassSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perDauernachlassSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perDauernachlassSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perDauernachlassSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perDauernachlassSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perDauernachlassSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perDauernachlassSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.perDauernachlassSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perDauernachlassSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perDauernachlassSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perDauernachlassSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perDauernachlassSV.Properties.AutoHeight = False
        Me.perDauernachlassSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perDauernachlassSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perDauernachlassSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perDauernachlassSV.Properties.ReadOnly = True
        Me.perDauernachlassSV.Round1000 = False
        Me.perDauernachlassSV.ShowErrorMsg = True
        Me.perDauernachlassSV.ShowZeroValue = False
        Me.perDauernachlassSV.Size = New System.Drawing.Size(80, 25)
        Me.perDauernachlassSV.TabIndex = 34
        Me.perDauernachlassSV.TabStop = False
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(315, 180)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR11.TabIndex = 35
        Me.GenLabelEUR11.Text = "%"
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel15.Location = New System.Drawing.Point(17, 148)
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(100, 14)
        Me.GenLabel15.TabIndex = 30
        Me.GenLabel15.Text = "Sondernachlass"
        '
        'perSondernachlassSV
        '
        Me.perSondernachlassSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlassSV.EditValue = ""
        Me.perSondernachlassSV.Fehlermeldung = Nothing
        Me.perSondernachlassSV.HideValueByDisabling = False
        Me.perSondernachlassSV.IsError = False
        Me.perSondernachlassSV.IsPflichtfeld = False
        Me.perSondernachlassSV.IsReadOnly = False
        Me.perSondernachlassSV.KillValueByDisabling = True
        Me.perSondernachlassSV.Location = New System.Drawing.Point(231, 144)
        Me.perSondernachlassSV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSondernachlassSV.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSondernachlassSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlassSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlassSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 99 ein!"
        Me.perSondernachlassSV.Name = "perSondernachlassSV"
        Me.perSondernachlassSV.NullByDisabled = True
        Me.perSondernachlassSV.NumericFormat = "n0"
        Me.perSondernachlassSV.Precision = 0
        Me.perSondernachlassSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlassSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassSV.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlassSV.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlassSV.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlassSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSondernachlassSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlassSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlassSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlassSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlassSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlassSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlassSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlassSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSondernachlassSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlassSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSondernachlassSV.Properties.AutoHeight = False
        Me.perSondernachlassSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.perSondernachlassSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSondernachlassSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSondernachlassSV.Round1000 = False
        Me.perSondernachlassSV.ShowErrorMsg = True
        Me.perSondernachlassSV.ShowZeroValue = False
        Me.perSondernachlassSV.Size = New System.Drawing.Size(80, 25)
        Me.perSondernachlassSV.TabIndex = 31
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(315, 148)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR12.TabIndex = 32
        Me.GenLabelEUR12.Text = "%"
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel16.Location = New System.Drawing.Point(17, 116)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel16.TabIndex = 27
        Me.GenLabel16.Text = "Risikozuschlag"
        '
        'perRisikozuschlagSV
        '
        Me.perRisikozuschlagSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlagSV.EditValue = ""
        Me.perRisikozuschlagSV.Fehlermeldung = Nothing
        Me.perRisikozuschlagSV.HideValueByDisabling = False
        Me.perRisikozuschlagSV.IsError = False
        Me.perRisikozuschlagSV.IsPflichtfeld = False
        Me.perRisikozuschlagSV.IsReadOnly = False
        Me.perRisikozuschlagSV.KillValueByDisabling = True
        Me.perRisikozuschlagSV.Location = New System.Drawing.Point(231, 112)
        Me.perRisikozuschlagSV.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.perRisikozuschlagSV.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.perRisikozuschlagSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlagSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlagSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 999 ein!"
        Me.perRisikozuschlagSV.Name = "perRisikozuschlagSV"
        Me.perRisikozuschlagSV.NullByDisabled = True
        Me.perRisikozuschlagSV.NumericFormat = "n0"
        Me.perRisikozuschlagSV.Precision = 0
        Me.perRisikozuschlagSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlagSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagSV.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlagSV.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlagSV.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlagSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlagSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlagSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perRisikozuschlagSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRisikozuschlagSV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlagSV.Properties.AutoHeight = False
        Me.perRisikozuschlagSV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.perRisikozuschlagSV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlagSV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlagSV.Round1000 = False
        Me.perRisikozuschlagSV.ShowErrorMsg = True
        Me.perRisikozuschlagSV.ShowZeroValue = False
        Me.perRisikozuschlagSV.Size = New System.Drawing.Size(80, 25)
        Me.perRisikozuschlagSV.TabIndex = 28
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(315, 116)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR13.TabIndex = 29
        Me.GenLabelEUR13.Text = "%"
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel17.Location = New System.Drawing.Point(17, 68)
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(97, 14)
        Me.GenLabel17.TabIndex = 24
        Me.GenLabel17.Text = "Beitragssumme"
        '
        'curBeitragssummeSV
        '
        Me.curBeitragssummeSV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragssummeSV.EditValue = ""
        Me.curBeitragssummeSV.Fehlermeldung = Nothing
        Me.curBeitragssummeSV.HideValueByDisabling = False
        Me.curBeitragssummeSV.IsError = False
        Me.curBeitragssummeSV.IsPflichtfeld = False
        Me.curBeitragssummeSV.IsReadOnly = True
        Me.curBeitragssummeSV.KillValueByDisabling = True
        Me.curBeitragssummeSV.Location = New System.Drawing.Point(231, 64)
        Me.curBeitragssummeSV.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragssummeSV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragssummeSV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragssummeSV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragssummeSV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragssummeSV.Name = "curBeitragssummeSV"
        Me.curBeitragssummeSV.NullByDisabled = True
        Me.curBeitragssummeSV.NumericFormat = "n2"
        Me.curBeitragssummeSV.Precision = 2
        Me.curBeitragssummeSV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragssummeSV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeSV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeSV.Properties.Appearance.Options.UseFont = True
        Me.curBeitragssummeSV.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragssummeSV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragssummeSV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragssummeSV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragssummeSV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeSV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeSV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeSV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragssummeSV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragssummeSV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBeitragssummeSV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeSV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragssummeSV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeSV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeSV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragssummeSV.Properties.AppearanceReadOnly.Options.UseFont = True
    End Sub
End Class
