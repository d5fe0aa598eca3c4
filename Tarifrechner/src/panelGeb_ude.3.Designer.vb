Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.curCalc_ZS2_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS2_GL.Name = "curCalc_ZS2_GL"
        Me.curCalc_ZS2_GL.NullByDisabled = True
        Me.curCalc_ZS2_GL.NumericFormat = "n2"
        Me.curCalc_ZS2_GL.Precision = 2
        Me.curCalc_ZS2_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS2_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS2_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS2_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS2_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS2_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS2_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS2_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS2_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_GL.Properties.AutoHeight = False
        Me.curCalc_ZS2_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS2_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS2_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS2_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS2_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS2_GL.Properties.ReadOnly = True
        Me.curCalc_ZS2_GL.Round1000 = False
        Me.curCalc_ZS2_GL.ShowErrorMsg = True
        Me.curCalc_ZS2_GL.ShowZeroValue = False
        Me.curCalc_ZS2_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS2_GL.TabIndex = 626
        Me.curCalc_ZS2_GL.TabStop = False
        '
        'GenLabelEUR84
        '
        Me.GenLabelEUR84.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR84.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR84.Location = New System.Drawing.Point(435, 181)
        Me.GenLabelEUR84.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR84.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR84.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR84.Name = "GenLabelEUR84"
        Me.GenLabelEUR84.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR84.TabIndex = 627
        Me.GenLabelEUR84.Text = "€"
        '
        'GenLabel63
        '
        Me.GenLabel63.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel63.Location = New System.Drawing.Point(12, 181)
        Me.GenLabel63.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel63.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel63.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel63.Name = "GenLabel63"
        Me.GenLabel63.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel63.TabIndex = 625
        Me.GenLabel63.Text = "Zwischensumme"
        '
        'curCalc_BesEins_GL
        '
        Me.curCalc_BesEins_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BesEins_GL.EditValue = ""
        Me.curCalc_BesEins_GL.Fehlermeldung = Nothing
        Me.curCalc_BesEins_GL.HideValueByDisabling = False
        Me.curCalc_BesEins_GL.IsError = False
        Me.curCalc_BesEins_GL.IsPflichtfeld = False
        Me.curCalc_BesEins_GL.IsReadOnly = True
        Me.curCalc_BesEins_GL.KillValueByDisabling = True
        Me.curCalc_BesEins_GL.Location = New System.Drawing.Point(340, 143)
        Me.curCalc_BesEins_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_BesEins_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_BesEins_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_BesEins_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_BesEins_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_BesEins_GL.Name = "curCalc_BesEins_GL"
        Me.curCalc_BesEins_GL.NullByDisabled = True
        Me.curCalc_BesEins_GL.NumericFormat = "n2"
        Me.curCalc_BesEins_GL.Precision = 2
        Me.curCalc_BesEins_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_BesEins_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_BesEins_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BesEins_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BesEins_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_BesEins_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_BesEins_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_BesEins_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_BesEins_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_BesEins_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BesEins_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BesEins_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BesEins_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_BesEins_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_BesEins_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_BesEins_GL.Properties.AutoHeight = False
        Me.curCalc_BesEins_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_BesEins_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_BesEins_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BesEins_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_BesEins_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_BesEins_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_BesEins_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_BesEins_GL.Properties.ReadOnly = True
        Me.curCalc_BesEins_GL.Round1000 = False
        Me.curCalc_BesEins_GL.ShowErrorMsg = True
        Me.curCalc_BesEins_GL.ShowZeroValue = False
        Me.curCalc_BesEins_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_BesEins_GL.TabIndex = 623
        Me.curCalc_BesEins_GL.TabStop = False
        '
        'GenLabelEUR85
        '
        Me.GenLabelEUR85.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR85.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR85.Location = New System.Drawing.Point(435, 149)
        Me.GenLabelEUR85.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR85.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR85.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR85.Name = "GenLabelEUR85"
        Me.GenLabelEUR85.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR85.TabIndex = 624
        Me.GenLabelEUR85.Text = "€"
        '
        'GenLabel79
        '
        Me.GenLabel79.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel79.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel79.Location = New System.Drawing.Point(12, 149)
        Me.GenLabel79.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel79.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel79.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel79.Name = "GenLabel79"
        Me.GenLabel79.Size = New System.Drawing.Size(145, 14)
        Me.GenLabel79.TabIndex = 622
        Me.GenLabel79.Text = "Besondere Einschlüsse"
        '
        'curCalc_ZS1_GL
        '
        Me.curCalc_ZS1_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_GL.EditValue = ""
        Me.curCalc_ZS1_GL.Fehlermeldung = Nothing
        Me.curCalc_ZS1_GL.HideValueByDisabling = False
        Me.curCalc_ZS1_GL.IsError = False
        Me.curCalc_ZS1_GL.IsPflichtfeld = False
        Me.curCalc_ZS1_GL.IsReadOnly = True
        Me.curCalc_ZS1_GL.KillValueByDisabling = True
        Me.curCalc_ZS1_GL.Location = New System.Drawing.Point(340, 111)
        Me.curCalc_ZS1_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_GL.Name = "curCalc_ZS1_GL"
        Me.curCalc_ZS1_GL.NullByDisabled = True
        Me.curCalc_ZS1_GL.NumericFormat = "n2"
        Me.curCalc_ZS1_GL.Precision = 2
        Me.curCalc_ZS1_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_GL.Properties.AutoHeight = False
        Me.curCalc_ZS1_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_GL.Properties.ReadOnly = True
        Me.curCalc_ZS1_GL.Round1000 = False
        Me.curCalc_ZS1_GL.ShowErrorMsg = True
        Me.curCalc_ZS1_GL.ShowZeroValue = False
        Me.curCalc_ZS1_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_GL.TabIndex = 620
        Me.curCalc_ZS1_GL.TabStop = False
        '
        'GenLabelEUR92
        '
        Me.GenLabelEUR92.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR92.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR92.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR92.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR92.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR92.Location = New System.Drawing.Point(435, 117)
        Me.GenLabelEUR92.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR92.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR92.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR92.Name = "GenLabelEUR92"
        Me.GenLabelEUR92.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR92.TabIndex = 621
        Me.GenLabelEUR92.Text = "€"
        '
        'GenLabel62
        '
        Me.GenLabel62.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel62.Location = New System.Drawing.Point(12, 117)
        Me.GenLabel62.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel62.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel62.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel62.Name = "GenLabel62"
        Me.GenLabel62.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel62.TabIndex = 619
        Me.GenLabel62.Text = "Zwischensumme"
        '
        'curCalc_ZusEins_GL
        '
        Me.curCalc_ZusEins_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZusEins_GL.EditValue = ""
        Me.curCalc_ZusEins_GL.Fehlermeldung = Nothing
        Me.curCalc_ZusEins_GL.HideValueByDisabling = False
        Me.curCalc_ZusEins_GL.IsError = False
        Me.curCalc_ZusEins_GL.IsPflichtfeld = False
        Me.curCalc_ZusEins_GL.IsReadOnly = True
        Me.curCalc_ZusEins_GL.KillValueByDisabling = True
        Me.curCalc_ZusEins_GL.Location = New System.Drawing.Point(340, 79)
        Me.curCalc_ZusEins_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZusEins_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZusEins_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZusEins_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZusEins_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZusEins_GL.Name = "curCalc_ZusEins_GL"
        Me.curCalc_ZusEins_GL.NullByDisabled = True
        Me.curCalc_ZusEins_GL.NumericFormat = "n2"
        Me.curCalc_ZusEins_GL.Precision = 2
        Me.curCalc_ZusEins_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZusEins_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZusEins_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZusEins_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZusEins_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZusEins_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZusEins_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZusEins_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZusEins_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZusEins_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZusEins_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZusEins_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZusEins_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZusEins_GL.Properties.AutoHeight = False
        Me.curCalc_ZusEins_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZusEins_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZusEins_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZusEins_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZusEins_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZusEins_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZusEins_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZusEins_GL.Properties.ReadOnly = True
        Me.curCalc_ZusEins_GL.Round1000 = False
        Me.curCalc_ZusEins_GL.ShowErrorMsg = True
        Me.curCalc_ZusEins_GL.ShowZeroValue = False
        Me.curCalc_ZusEins_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZusEins_GL.TabIndex = 613
        Me.curCalc_ZusEins_GL.TabStop = False
        '
        'GenLabelEUR89
        '
        Me.GenLabelEUR89.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR89.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR89.Location = New System.Drawing.Point(435, 85)
        Me.GenLabelEUR89.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR89.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR89.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR89.Name = "GenLabelEUR89"
        Me.GenLabelEUR89.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR89.TabIndex = 614
        Me.GenLabelEUR89.Text = "€"
        '
        'GenLabel61
        '
        Me.GenLabel61.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel61.Location = New System.Drawing.Point(12, 85)
        Me.GenLabel61.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel61.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel61.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel61.Name = "GenLabel61"
        Me.GenLabel61.Size = New System.Drawing.Size(148, 14)
        Me.GenLabel61.TabIndex = 612
        Me.GenLabel61.Text = "Zusätzliche Einschlüsse"
        '
        'curCalc_Beitrag_GL
        '
        Me.curCalc_Beitrag_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_GL.EditValue = ""
        Me.curCalc_Beitrag_GL.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_GL.HideValueByDisabling = False
        Me.curCalc_Beitrag_GL.IsError = False
        Me.curCalc_Beitrag_GL.IsPflichtfeld = False
        Me.curCalc_Beitrag_GL.IsReadOnly = True
        Me.curCalc_Beitrag_GL.KillValueByDisabling = True
        Me.curCalc_Beitrag_GL.Location = New System.Drawing.Point(340, 47)
        Me.curCalc_Beitrag_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_GL.Name = "curCalc_Beitrag_GL"
        Me.curCalc_Beitrag_GL.NullByDisabled = True
        Me.curCalc_Beitrag_GL.NumericFormat = "n2"
        Me.curCalc_Beitrag_GL.Precision = 2
        Me.curCalc_Beitrag_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_GL.Properties.AutoHeight = False
        Me.curCalc_Beitrag_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Beitrag_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_GL.Properties.ReadOnly = True
        Me.curCalc_Beitrag_GL.Round1000 = False
        Me.curCalc_Beitrag_GL.ShowErrorMsg = True
        Me.curCalc_Beitrag_GL.ShowZeroValue = False
        Me.curCalc_Beitrag_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_GL.TabIndex = 606
        Me.curCalc_Beitrag_GL.TabStop = False
        '
        'GenLabelEUR86
        '
        Me.GenLabelEUR86.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR86.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR86.Location = New System.Drawing.Point(435, 53)
        Me.GenLabelEUR86.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR86.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR86.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR86.Name = "GenLabelEUR86"
        Me.GenLabelEUR86.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR86.TabIndex = 607
        Me.GenLabelEUR86.Text = "€"
        '
        'GenLabel60
        '
        Me.GenLabel60.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel60.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel60.Location = New System.Drawing.Point(12, 53)
        Me.GenLabel60.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel60.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel60.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel60.Name = "GenLabel60"
        Me.GenLabel60.Size = New System.Drawing.Size(226, 14)
        Me.GenLabel60.TabIndex = 605
        Me.GenLabel60.Text = "Gebäude-Glaspauschalversicherung"
        '
        'curCalc_DNL_GL
        '
        Me.curCalc_DNL_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_GL.EditValue = ""
        Me.curCalc_DNL_GL.Fehlermeldung = Nothing
        Me.curCalc_DNL_GL.HideValueByDisabling = False
        Me.curCalc_DNL_GL.IsError = False
        Me.curCalc_DNL_GL.IsPflichtfeld = False
        Me.curCalc_DNL_GL.IsReadOnly = True
        Me.curCalc_DNL_GL.KillValueByDisabling = True
        Me.curCalc_DNL_GL.Location = New System.Drawing.Point(340, 399)
    End Sub

End Class
