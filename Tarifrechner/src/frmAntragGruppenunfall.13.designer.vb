Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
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
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit7.Properties.AutoHeight = False
        Me.GenNumericEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit7.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit7.Properties.ReadOnly = True
        Me.GenNumericEdit7.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit7.Round1000 = False
        Me.GenNumericEdit7.ShowErrorMsg = True
        Me.GenNumericEdit7.ShowZeroValue = False
        Me.GenNumericEdit7.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit7.TabIndex = 69
        Me.GenNumericEdit7.TabStop = False
        Me.GenNumericEdit7.Tag = "Save"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(316, 205)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 58
        Me.GenLabelEUR29.Text = "€"
        '
        'GenNumericEdit8
        '
        Me.GenNumericEdit8.DecimalValue = New Decimal(New Integer() {175000, 0, 0, 0})
        Me.GenNumericEdit8.EditValue = "175.000"
        Me.GenNumericEdit8.Fehlermeldung = Nothing
        Me.GenNumericEdit8.HideValueByDisabling = True
        Me.GenNumericEdit8.IsError = False
        Me.GenNumericEdit8.IsPflichtfeld = False
        Me.GenNumericEdit8.IsReadOnly = True
        Me.GenNumericEdit8.KillValueByDisabling = False
        Me.GenNumericEdit8.Location = New System.Drawing.Point(221, 200)
        Me.GenNumericEdit8.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit8.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit8.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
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
        Me.GenNumericEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit8.Properties.AutoHeight = False
        Me.GenNumericEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit8.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit8.Properties.ReadOnly = True
        Me.GenNumericEdit8.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit8.Round1000 = False
        Me.GenNumericEdit8.ShowErrorMsg = True
        Me.GenNumericEdit8.ShowZeroValue = False
        Me.GenNumericEdit8.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit8.TabIndex = 57
        Me.GenNumericEdit8.TabStop = False
        Me.GenNumericEdit8.Tag = "Save"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(316, 171)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 46
        Me.GenLabelEUR30.Text = "€"
        '
        'GenNumericEdit9
        '
        Me.GenNumericEdit9.DecimalValue = New Decimal(New Integer() {140000, 0, 0, 0})
        Me.GenNumericEdit9.EditValue = "140.000"
        Me.GenNumericEdit9.Fehlermeldung = Nothing
        Me.GenNumericEdit9.HideValueByDisabling = True
        Me.GenNumericEdit9.IsError = False
        Me.GenNumericEdit9.IsPflichtfeld = False
        Me.GenNumericEdit9.IsReadOnly = True
        Me.GenNumericEdit9.KillValueByDisabling = False
        Me.GenNumericEdit9.Location = New System.Drawing.Point(221, 166)
        Me.GenNumericEdit9.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit9.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit9.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit9.Name = "GenNumericEdit9"
        Me.GenNumericEdit9.NullByDisabled = True
        Me.GenNumericEdit9.NumericFormat = "n0"
        Me.GenNumericEdit9.Precision = 0
        Me.GenNumericEdit9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit9.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit9.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit9.Properties.AutoHeight = False
        Me.GenNumericEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit9.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit9.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit9.Properties.ReadOnly = True
        Me.GenNumericEdit9.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit9.Round1000 = False
        Me.GenNumericEdit9.ShowErrorMsg = True
        Me.GenNumericEdit9.ShowZeroValue = False
        Me.GenNumericEdit9.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit9.TabIndex = 45
        Me.GenNumericEdit9.TabStop = False
        Me.GenNumericEdit9.Tag = "Save"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR31.Location = New System.Drawing.Point(316, 137)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR31.TabIndex = 34
        Me.GenLabelEUR31.Text = "€"
        '
        'GenNumericEdit10
        '
        Me.GenNumericEdit10.DecimalValue = New Decimal(New Integer() {140000, 0, 0, 0})
        Me.GenNumericEdit10.EditValue = "140.000"
        Me.GenNumericEdit10.Fehlermeldung = Nothing
        Me.GenNumericEdit10.HideValueByDisabling = True
        Me.GenNumericEdit10.IsError = False
        Me.GenNumericEdit10.IsPflichtfeld = False
        Me.GenNumericEdit10.IsReadOnly = True
        Me.GenNumericEdit10.KillValueByDisabling = False
        Me.GenNumericEdit10.Location = New System.Drawing.Point(221, 132)
        Me.GenNumericEdit10.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit10.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit10.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit10.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit10.Name = "GenNumericEdit10"
        Me.GenNumericEdit10.NullByDisabled = True
        Me.GenNumericEdit10.NumericFormat = "n0"
        Me.GenNumericEdit10.Precision = 0
        Me.GenNumericEdit10.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit10.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit10.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit10.Properties.AutoHeight = False
        Me.GenNumericEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit10.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit10.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit10.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit10.Properties.ReadOnly = True
        Me.GenNumericEdit10.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit10.Round1000 = False
        Me.GenNumericEdit10.ShowErrorMsg = True
        Me.GenNumericEdit10.ShowZeroValue = False
        Me.GenNumericEdit10.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit10.TabIndex = 33
        Me.GenNumericEdit10.TabStop = False
        Me.GenNumericEdit10.Tag = "Save"
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR32.Location = New System.Drawing.Point(316, 103)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR32.TabIndex = 22
        Me.GenLabelEUR32.Text = "€"
        '
        'GenNumericEdit11
        '
        Me.GenNumericEdit11.DecimalValue = New Decimal(New Integer() {105000, 0, 0, 0})
        Me.GenNumericEdit11.EditValue = "105.000"
        Me.GenNumericEdit11.Fehlermeldung = Nothing
        Me.GenNumericEdit11.HideValueByDisabling = True
        Me.GenNumericEdit11.IsError = False
        Me.GenNumericEdit11.IsPflichtfeld = False
        Me.GenNumericEdit11.IsReadOnly = True
        Me.GenNumericEdit11.KillValueByDisabling = False
        Me.GenNumericEdit11.Location = New System.Drawing.Point(221, 98)
        Me.GenNumericEdit11.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit11.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit11.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit11.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit11.Name = "GenNumericEdit11"
        Me.GenNumericEdit11.NullByDisabled = True
        Me.GenNumericEdit11.NumericFormat = "n0"
        Me.GenNumericEdit11.Precision = 0
        Me.GenNumericEdit11.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit11.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit11.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit11.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit11.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit11.Properties.AutoHeight = False
        Me.GenNumericEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit11.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit11.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit11.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit11.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit11.Properties.ReadOnly = True
        Me.GenNumericEdit11.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit11.Round1000 = False
        Me.GenNumericEdit11.ShowErrorMsg = True
        Me.GenNumericEdit11.ShowZeroValue = False
        Me.GenNumericEdit11.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit11.TabIndex = 21
        Me.GenNumericEdit11.TabStop = False
        Me.GenNumericEdit11.Tag = "Save"
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR33.Location = New System.Drawing.Point(316, 69)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR33.TabIndex = 10
        Me.GenLabelEUR33.Text = "€"
        '
        'GenNumericEdit12
        '
        Me.GenNumericEdit12.DecimalValue = New Decimal(New Integer() {105000, 0, 0, 0})
        Me.GenNumericEdit12.EditValue = "105.000"
        Me.GenNumericEdit12.Fehlermeldung = Nothing
        Me.GenNumericEdit12.HideValueByDisabling = True
        Me.GenNumericEdit12.IsError = False
        Me.GenNumericEdit12.IsPflichtfeld = False
        Me.GenNumericEdit12.IsReadOnly = True
        Me.GenNumericEdit12.KillValueByDisabling = False
        Me.GenNumericEdit12.Location = New System.Drawing.Point(221, 64)
        Me.GenNumericEdit12.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenNumericEdit12.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit12.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit12.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit12.Name = "GenNumericEdit12"
        Me.GenNumericEdit12.NullByDisabled = True
        Me.GenNumericEdit12.NumericFormat = "n0"
        Me.GenNumericEdit12.Precision = 0
        Me.GenNumericEdit12.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit12.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit12.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit12.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit12.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit12.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit12.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit12.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit12.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit12.Properties.AutoHeight = False
        Me.GenNumericEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit12.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit12.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit12.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit12.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit12.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit12.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit12.Properties.ReadOnly = True
        Me.GenNumericEdit12.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit12.Round1000 = False
        Me.GenNumericEdit12.ShowErrorMsg = True
        Me.GenNumericEdit12.ShowZeroValue = False
        Me.GenNumericEdit12.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit12.TabIndex = 9
        Me.GenNumericEdit12.TabStop = False
        Me.GenNumericEdit12.Tag = "Save"
        '
        'GenLabel29
        '
        Me.GenLabel29.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenLabel29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel29.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.GenLabel29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenLabel29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel29.Location = New System.Drawing.Point(174, 25)
        Me.GenLabel29.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel29.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel29.Name = "GenLabel29"
        Me.GenLabel29.Size = New System.Drawing.Size(150, 33)
        Me.GenLabel29.TabIndex = 1
        Me.GenLabel29.Text = "Leistung bei 100% Inv." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Progression 350%)"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR27.Location = New System.Drawing.Point(151, 239)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR27.TabIndex = 68
        Me.GenLabelEUR27.Text = "€"
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = "50.000"
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = True
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = True
        Me.GenNumericEdit6.KillValueByDisabling = False
        Me.GenNumericEdit6.Location = New System.Drawing.Point(56, 234)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
    End Sub

End Class
