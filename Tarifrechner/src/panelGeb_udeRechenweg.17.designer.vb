Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.curCalc_SBNL_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_SBNL_GL.Name = "curCalc_SBNL_GL"
        Me.curCalc_SBNL_GL.NullByDisabled = True
        Me.curCalc_SBNL_GL.NumericFormat = "n2"
        Me.curCalc_SBNL_GL.Precision = 2
        Me.curCalc_SBNL_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_SBNL_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_SBNL_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_SBNL_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_SBNL_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_SBNL_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_SBNL_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_SBNL_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_SBNL_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_SBNL_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_SBNL_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_SBNL_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_SBNL_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_SBNL_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_SBNL_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_SBNL_GL.Properties.AutoHeight = False
        Me.curCalc_SBNL_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_SBNL_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_SBNL_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_SBNL_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_SBNL_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_SBNL_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_SBNL_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_SBNL_GL.Properties.ReadOnly = True
        Me.curCalc_SBNL_GL.Round1000 = False
        Me.curCalc_SBNL_GL.ShowErrorMsg = True
        Me.curCalc_SBNL_GL.ShowZeroValue = False
        Me.curCalc_SBNL_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_SBNL_GL.TabIndex = 641
        Me.curCalc_SBNL_GL.TabStop = False
        '
        'GenLabelEUR61
        '
        Me.GenLabelEUR61.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR61.Location = New System.Drawing.Point(435, 341)
        Me.GenLabelEUR61.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR61.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR61.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR61.Name = "GenLabelEUR61"
        Me.GenLabelEUR61.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR61.TabIndex = 642
        Me.GenLabelEUR61.Text = "€"
        '
        'GenLabel94
        '
        Me.GenLabel94.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel94.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel94.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel94.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel94.Location = New System.Drawing.Point(12, 341)
        Me.GenLabel94.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel94.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel94.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel94.Name = "GenLabel94"
        Me.GenLabel94.Size = New System.Drawing.Size(157, 14)
        Me.GenLabel94.TabIndex = 640
        Me.GenLabel94.Text = "./. Selbstbehalt-Nachlass"
        '
        'curCalc_ZS4_GL
        '
        Me.curCalc_ZS4_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS4_GL.EditValue = ""
        Me.curCalc_ZS4_GL.Fehlermeldung = Nothing
        Me.curCalc_ZS4_GL.HideValueByDisabling = False
        Me.curCalc_ZS4_GL.IsError = False
        Me.curCalc_ZS4_GL.IsPflichtfeld = False
        Me.curCalc_ZS4_GL.IsReadOnly = True
        Me.curCalc_ZS4_GL.KillValueByDisabling = True
        Me.curCalc_ZS4_GL.Location = New System.Drawing.Point(340, 303)
        Me.curCalc_ZS4_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS4_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS4_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS4_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS4_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS4_GL.Name = "curCalc_ZS4_GL"
        Me.curCalc_ZS4_GL.NullByDisabled = True
        Me.curCalc_ZS4_GL.NumericFormat = "n2"
        Me.curCalc_ZS4_GL.Precision = 2
        Me.curCalc_ZS4_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS4_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS4_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS4_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS4_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS4_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS4_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS4_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS4_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS4_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS4_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS4_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS4_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS4_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS4_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS4_GL.Properties.AutoHeight = False
        Me.curCalc_ZS4_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS4_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS4_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS4_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS4_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS4_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS4_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS4_GL.Properties.ReadOnly = True
        Me.curCalc_ZS4_GL.Round1000 = False
        Me.curCalc_ZS4_GL.ShowErrorMsg = True
        Me.curCalc_ZS4_GL.ShowZeroValue = False
        Me.curCalc_ZS4_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS4_GL.TabIndex = 638
        Me.curCalc_ZS4_GL.TabStop = False
        '
        'GenLabelEUR57
        '
        Me.GenLabelEUR57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR57.Location = New System.Drawing.Point(435, 309)
        Me.GenLabelEUR57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR57.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR57.Name = "GenLabelEUR57"
        Me.GenLabelEUR57.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR57.TabIndex = 639
        Me.GenLabelEUR57.Text = "€"
        '
        'GenLabel83
        '
        Me.GenLabel83.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel83.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel83.Location = New System.Drawing.Point(12, 309)
        Me.GenLabel83.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel83.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel83.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel83.Name = "GenLabel83"
        Me.GenLabel83.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel83.TabIndex = 637
        Me.GenLabel83.Text = "Zwischensumme"
        '
        'curCalc_WA_GL
        '
        Me.curCalc_WA_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_WA_GL.EditValue = ""
        Me.curCalc_WA_GL.Fehlermeldung = Nothing
        Me.curCalc_WA_GL.HideValueByDisabling = False
        Me.curCalc_WA_GL.IsError = False
        Me.curCalc_WA_GL.IsPflichtfeld = False
        Me.curCalc_WA_GL.IsReadOnly = True
        Me.curCalc_WA_GL.KillValueByDisabling = True
        Me.curCalc_WA_GL.Location = New System.Drawing.Point(340, 271)
        Me.curCalc_WA_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_WA_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_WA_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_WA_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_WA_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_WA_GL.Name = "curCalc_WA_GL"
        Me.curCalc_WA_GL.NullByDisabled = True
        Me.curCalc_WA_GL.NumericFormat = "n2"
        Me.curCalc_WA_GL.Precision = 2
        Me.curCalc_WA_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_WA_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_WA_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_WA_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_WA_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_WA_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_WA_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_WA_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_WA_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_WA_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_WA_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_WA_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_WA_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_WA_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_WA_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_WA_GL.Properties.AutoHeight = False
        Me.curCalc_WA_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_WA_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_WA_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_WA_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_WA_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_WA_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_WA_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_WA_GL.Properties.ReadOnly = True
        Me.curCalc_WA_GL.Round1000 = False
        Me.curCalc_WA_GL.ShowErrorMsg = True
        Me.curCalc_WA_GL.ShowZeroValue = False
        Me.curCalc_WA_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_WA_GL.TabIndex = 635
        Me.curCalc_WA_GL.TabStop = False
        '
        'GenLabelEUR58
        '
        Me.GenLabelEUR58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR58.Location = New System.Drawing.Point(435, 277)
        Me.GenLabelEUR58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR58.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR58.Name = "GenLabelEUR58"
        Me.GenLabelEUR58.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR58.TabIndex = 636
        Me.GenLabelEUR58.Text = "€"
        '
        'GenLabel85
        '
        Me.GenLabel85.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel85.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel85.Location = New System.Drawing.Point(12, 277)
        Me.GenLabel85.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel85.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel85.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel85.Name = "GenLabel85"
        Me.GenLabel85.Size = New System.Drawing.Size(93, 14)
        Me.GenLabel85.TabIndex = 634
        Me.GenLabel85.Text = "Werbeanlagen"
        '
        'curCalc_ZS3_GL
        '
        Me.curCalc_ZS3_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS3_GL.EditValue = ""
        Me.curCalc_ZS3_GL.Fehlermeldung = Nothing
        Me.curCalc_ZS3_GL.HideValueByDisabling = False
        Me.curCalc_ZS3_GL.IsError = False
        Me.curCalc_ZS3_GL.IsPflichtfeld = False
        Me.curCalc_ZS3_GL.IsReadOnly = True
        Me.curCalc_ZS3_GL.KillValueByDisabling = True
        Me.curCalc_ZS3_GL.Location = New System.Drawing.Point(340, 239)
        Me.curCalc_ZS3_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS3_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS3_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS3_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS3_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS3_GL.Name = "curCalc_ZS3_GL"
        Me.curCalc_ZS3_GL.NullByDisabled = True
        Me.curCalc_ZS3_GL.NumericFormat = "n2"
        Me.curCalc_ZS3_GL.Precision = 2
        Me.curCalc_ZS3_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS3_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS3_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS3_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS3_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS3_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS3_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS3_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS3_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS3_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS3_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS3_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS3_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS3_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS3_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS3_GL.Properties.AutoHeight = False
        Me.curCalc_ZS3_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS3_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS3_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS3_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS3_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS3_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS3_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS3_GL.Properties.ReadOnly = True
        Me.curCalc_ZS3_GL.Round1000 = False
        Me.curCalc_ZS3_GL.ShowErrorMsg = True
        Me.curCalc_ZS3_GL.ShowZeroValue = False
        Me.curCalc_ZS3_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS3_GL.TabIndex = 632
        Me.curCalc_ZS3_GL.TabStop = False
        '
        'GenLabelEUR87
        '
        Me.GenLabelEUR87.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR87.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR87.Location = New System.Drawing.Point(435, 245)
        Me.GenLabelEUR87.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR87.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR87.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR87.Name = "GenLabelEUR87"
        Me.GenLabelEUR87.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR87.TabIndex = 633
        Me.GenLabelEUR87.Text = "€"
        '
        'GenLabel80
        '
        Me.GenLabel80.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel80.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel80.Location = New System.Drawing.Point(12, 245)
        Me.GenLabel80.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel80.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel80.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel80.Name = "GenLabel80"
        Me.GenLabel80.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel80.TabIndex = 631
        Me.GenLabel80.Text = "Zwischensumme"
        '
        'curCalc_GebNL_GL
        '
        Me.curCalc_GebNL_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GebNL_GL.EditValue = ""
        Me.curCalc_GebNL_GL.Fehlermeldung = Nothing
        Me.curCalc_GebNL_GL.HideValueByDisabling = False
        Me.curCalc_GebNL_GL.IsError = False
        Me.curCalc_GebNL_GL.IsPflichtfeld = False
        Me.curCalc_GebNL_GL.IsReadOnly = True
        Me.curCalc_GebNL_GL.KillValueByDisabling = True
        Me.curCalc_GebNL_GL.Location = New System.Drawing.Point(340, 207)
        Me.curCalc_GebNL_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_GebNL_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GebNL_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GebNL_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GebNL_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GebNL_GL.Name = "curCalc_GebNL_GL"
        Me.curCalc_GebNL_GL.NullByDisabled = True
        Me.curCalc_GebNL_GL.NumericFormat = "n2"
        Me.curCalc_GebNL_GL.Precision = 2
        Me.curCalc_GebNL_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GebNL_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_GebNL_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GebNL_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GebNL_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_GebNL_GL.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GebNL_GL.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GebNL_GL.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GebNL_GL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GebNL_GL.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GebNL_GL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GebNL_GL.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GebNL_GL.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GebNL_GL.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_GebNL_GL.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GebNL_GL.Properties.AutoHeight = False
        Me.curCalc_GebNL_GL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_GebNL_GL.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GebNL_GL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GebNL_GL.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_GebNL_GL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GebNL_GL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GebNL_GL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GebNL_GL.Properties.ReadOnly = True
        Me.curCalc_GebNL_GL.Round1000 = False
        Me.curCalc_GebNL_GL.ShowErrorMsg = True
        Me.curCalc_GebNL_GL.ShowZeroValue = False
        Me.curCalc_GebNL_GL.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GebNL_GL.TabIndex = 629
        Me.curCalc_GebNL_GL.TabStop = False
        '
        'GenLabelEUR88
        '
        Me.GenLabelEUR88.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR88.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR88.Location = New System.Drawing.Point(435, 213)
        Me.GenLabelEUR88.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR88.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR88.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR88.Name = "GenLabelEUR88"
        Me.GenLabelEUR88.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR88.TabIndex = 630
        Me.GenLabelEUR88.Text = "€"
        '
        'GenLabel81
        '
        Me.GenLabel81.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel81.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel81.Location = New System.Drawing.Point(12, 213)
        Me.GenLabel81.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel81.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel81.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel81.Name = "GenLabel81"
        Me.GenLabel81.Size = New System.Drawing.Size(225, 14)
        Me.GenLabel81.TabIndex = 628
        Me.GenLabel81.Text = "./. Nachlass für bestimmte Gebäude"
        '
        'curCalc_ZS2_GL
        '
        Me.curCalc_ZS2_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_GL.EditValue = ""
        Me.curCalc_ZS2_GL.Fehlermeldung = Nothing
        Me.curCalc_ZS2_GL.HideValueByDisabling = False
        Me.curCalc_ZS2_GL.IsError = False
        Me.curCalc_ZS2_GL.IsPflichtfeld = False
        Me.curCalc_ZS2_GL.IsReadOnly = True
        Me.curCalc_ZS2_GL.KillValueByDisabling = True
        Me.curCalc_ZS2_GL.Location = New System.Drawing.Point(340, 175)
        Me.curCalc_ZS2_GL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS2_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS2_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"

    End Sub

End Class
