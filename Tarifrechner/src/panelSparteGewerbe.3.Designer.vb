Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Die Designer-Prozedur ist für den Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit6.Round1000 = False
        Me.GenNumericEdit6.ShowErrorMsg = True
        Me.GenNumericEdit6.ShowZeroValue = False
        Me.GenNumericEdit6.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit6.TabIndex = 17
        Me.GenNumericEdit6.Tag = "Save"
        Me.GenNumericEdit6.Visible = False
        '
        'GenNumericEdit7
        '
        Me.GenNumericEdit7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit7.EditValue = ""
        Me.GenNumericEdit7.Fehlermeldung = Nothing
        Me.GenNumericEdit7.HideValueByDisabling = True
        Me.GenNumericEdit7.IsError = False
        Me.GenNumericEdit7.IsPflichtfeld = False
        Me.GenNumericEdit7.IsReadOnly = False
        Me.GenNumericEdit7.KillValueByDisabling = False
        Me.GenNumericEdit7.Location = New System.Drawing.Point(863, 104)
        Me.GenNumericEdit7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit7.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit7.Name = "GenNumericEdit7"
        Me.GenNumericEdit7.NullByDisabled = True
        Me.GenNumericEdit7.NumericFormat = "n0"
        Me.GenNumericEdit7.Precision = 0
        Me.GenNumericEdit7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit7.Properties.AutoHeight = False
        Me.GenNumericEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit7.Round1000 = False
        Me.GenNumericEdit7.ShowErrorMsg = True
        Me.GenNumericEdit7.ShowZeroValue = False
        Me.GenNumericEdit7.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit7.TabIndex = 12
        Me.GenNumericEdit7.Tag = "Save"
        Me.GenNumericEdit7.Visible = False
        '
        'GenNumericEdit8
        '
        Me.GenNumericEdit8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.EditValue = ""
        Me.GenNumericEdit8.Fehlermeldung = Nothing
        Me.GenNumericEdit8.HideValueByDisabling = True
        Me.GenNumericEdit8.IsError = False
        Me.GenNumericEdit8.IsPflichtfeld = False
        Me.GenNumericEdit8.IsReadOnly = False
        Me.GenNumericEdit8.KillValueByDisabling = False
        Me.GenNumericEdit8.Location = New System.Drawing.Point(863, 71)
        Me.GenNumericEdit8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit8.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit8.Name = "GenNumericEdit8"
        Me.GenNumericEdit8.NullByDisabled = True
        Me.GenNumericEdit8.NumericFormat = "n0"
        Me.GenNumericEdit8.Precision = 0
        Me.GenNumericEdit8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit8.Properties.AutoHeight = False
        Me.GenNumericEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit8.Round1000 = False
        Me.GenNumericEdit8.ShowErrorMsg = True
        Me.GenNumericEdit8.ShowZeroValue = False
        Me.GenNumericEdit8.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit8.TabIndex = 7
        Me.GenNumericEdit8.Tag = "Save"
        Me.GenNumericEdit8.Visible = False
        '
        'GenLabel22
        '
        Me.GenLabel22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel22.Location = New System.Drawing.Point(11, 113)
        Me.GenLabel22.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel22.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel22.Name = "GenLabel22"
        Me.GenLabel22.Size = New System.Drawing.Size(106, 14)
        Me.GenLabel22.TabIndex = 7
        Me.GenLabel22.Text = "Sonstige Vorräte"
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR43.Location = New System.Drawing.Point(838, 376)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR43.TabIndex = 46
        Me.GenLabelEUR43.Text = "€"
        Me.GenLabelEUR43.Visible = False
        '
        'GenLabel21
        '
        Me.GenLabel21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel21.Location = New System.Drawing.Point(524, 376)
        Me.GenLabel21.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel21.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel21.Name = "GenLabel21"
        Me.GenLabel21.Size = New System.Drawing.Size(118, 14)
        Me.GenLabel21.TabIndex = 44
        Me.GenLabel21.Text = "Schaufensterinhalt"
        Me.GenLabel21.Visible = False
        '
        'curCalc_GG_VSU2_9
        '
        Me.curCalc_GG_VSU2_9.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_9.EditValue = ""
        Me.curCalc_GG_VSU2_9.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_9.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_9.IsError = False
        Me.curCalc_GG_VSU2_9.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_9.IsReadOnly = False
        Me.curCalc_GG_VSU2_9.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_9.Location = New System.Drawing.Point(743, 371)
        Me.curCalc_GG_VSU2_9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_9.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_9.Name = "curCalc_GG_VSU2_9"
        Me.curCalc_GG_VSU2_9.NullByDisabled = True
        Me.curCalc_GG_VSU2_9.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_9.Precision = 0
        Me.curCalc_GG_VSU2_9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_9.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curCalc_GG_VSU2_9.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_9.Round1000 = False
        Me.curCalc_GG_VSU2_9.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_9.ShowZeroValue = False
        Me.curCalc_GG_VSU2_9.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_9.TabIndex = 45
        Me.curCalc_GG_VSU2_9.Tag = "Save"
        Me.curCalc_GG_VSU2_9.Visible = False
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR42.Location = New System.Drawing.Point(838, 343)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR42.TabIndex = 41
        Me.GenLabelEUR42.Text = "€"
        Me.GenLabelEUR42.Visible = False
        '
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel20.Location = New System.Drawing.Point(524, 343)
        Me.GenLabel20.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(308, 14)
        Me.GenLabel20.TabIndex = 39
        Me.GenLabel20.Text = "Außerhalb von Behältnissen, in Geschäftsräumen"
        Me.GenLabel20.Visible = False
        '
        'curCalc_GG_VSU2_8
        '
        Me.curCalc_GG_VSU2_8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_8.EditValue = ""
        Me.curCalc_GG_VSU2_8.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_8.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_8.IsError = False
        Me.curCalc_GG_VSU2_8.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_8.IsReadOnly = False
        Me.curCalc_GG_VSU2_8.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_8.Location = New System.Drawing.Point(743, 338)
        Me.curCalc_GG_VSU2_8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_8.Name = "curCalc_GG_VSU2_8"
        Me.curCalc_GG_VSU2_8.NullByDisabled = True
        Me.curCalc_GG_VSU2_8.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_8.Precision = 0
        Me.curCalc_GG_VSU2_8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_8.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curCalc_GG_VSU2_8.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_8.Round1000 = False
        Me.curCalc_GG_VSU2_8.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_8.ShowZeroValue = False
        Me.curCalc_GG_VSU2_8.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_8.TabIndex = 40
        Me.curCalc_GG_VSU2_8.Tag = "Save"
        Me.curCalc_GG_VSU2_8.Visible = False
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR41.Location = New System.Drawing.Point(838, 310)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR41.TabIndex = 36
        Me.GenLabelEUR41.Text = "€"
        Me.GenLabelEUR41.Visible = False
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel19.Location = New System.Drawing.Point(524, 274)
        Me.GenLabel19.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(282, 56)
        Me.GenLabel19.TabIndex = 34
        Me.GenLabel19.Text = "mehrwandiger fest verankerter Stahlschrank " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit einem Mindestgewicht von 300 " & _
            "kg oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eingemauerter Stahlschrank mit mehr-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "wandiger Tür; Sicherheitsstufe B!"
        Me.GenLabel19.Visible = False
        '
        'curCalc_GG_VSU2_7
        '
        Me.curCalc_GG_VSU2_7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_7.EditValue = ""
        Me.curCalc_GG_VSU2_7.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_7.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_7.IsError = False
        Me.curCalc_GG_VSU2_7.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_7.IsReadOnly = False
        Me.curCalc_GG_VSU2_7.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_7.Location = New System.Drawing.Point(743, 305)
        Me.curCalc_GG_VSU2_7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_7.Name = "curCalc_GG_VSU2_7"
        Me.curCalc_GG_VSU2_7.NullByDisabled = True
        Me.curCalc_GG_VSU2_7.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_7.Precision = 0
        Me.curCalc_GG_VSU2_7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_7.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.curCalc_GG_VSU2_7.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_7.Round1000 = False
        Me.curCalc_GG_VSU2_7.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_7.ShowZeroValue = False
        Me.curCalc_GG_VSU2_7.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_7.TabIndex = 35
        Me.curCalc_GG_VSU2_7.Tag = "Save"
        Me.curCalc_GG_VSU2_7.Visible = False
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(838, 241)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR40.TabIndex = 31
        Me.GenLabelEUR40.Text = "€"
        Me.GenLabelEUR40.Visible = False
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel18.Location = New System.Drawing.Point(524, 241)
        Me.GenLabel18.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(68, 14)
        Me.GenLabel18.TabIndex = 29
        Me.GenLabel18.Text = "VdS-Grad I"
        Me.GenLabel18.Visible = False
        '
        'curCalc_GG_VSU2_6
        '
        Me.curCalc_GG_VSU2_6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_6.EditValue = ""
        Me.curCalc_GG_VSU2_6.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_6.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_6.IsError = False
        Me.curCalc_GG_VSU2_6.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_6.IsReadOnly = False
        Me.curCalc_GG_VSU2_6.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_6.Location = New System.Drawing.Point(743, 236)
        Me.curCalc_GG_VSU2_6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_6.Name = "curCalc_GG_VSU2_6"
        Me.curCalc_GG_VSU2_6.NullByDisabled = True
        Me.curCalc_GG_VSU2_6.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_6.Precision = 0
        Me.curCalc_GG_VSU2_6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_6.Properties.Appearance.ForeColor = System.Drawing.Color.Black

    End Sub

End Class
