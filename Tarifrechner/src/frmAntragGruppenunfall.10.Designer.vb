Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'GenNumericEdit25
        '
        Me.GenNumericEdit25.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit25.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit25.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit25.Properties.ReadOnly = True
        Me.GenNumericEdit25.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit25.Round1000 = False
        Me.GenNumericEdit25.ShowErrorMsg = True
        Me.GenNumericEdit25.ShowZeroValue = False
        Me.GenNumericEdit25.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit25.TabIndex = 75
        Me.GenNumericEdit25.TabStop = False
        Me.GenNumericEdit25.Tag = "Save"
        '
        'GenLabelEUR47
        '
        Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR47.Location = New System.Drawing.Point(670, 205)
        Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR47.Name = "GenLabelEUR47"
        Me.GenLabelEUR47.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR47.TabIndex = 64
        Me.GenLabelEUR47.Text = "€"
        '
        'GenNumericEdit26
        '
        Me.GenNumericEdit26.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit26.EditValue = "25.000"
        Me.GenNumericEdit26.Fehlermeldung = Nothing
        Me.GenNumericEdit26.HideValueByDisabling = True
        Me.GenNumericEdit26.IsError = False
        Me.GenNumericEdit26.IsPflichtfeld = False
        Me.GenNumericEdit26.IsReadOnly = True
        Me.GenNumericEdit26.KillValueByDisabling = False
        Me.GenNumericEdit26.Location = New System.Drawing.Point(575, 200)
        Me.GenNumericEdit26.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit26.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit26.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit26.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit26.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit26.Name = "GenNumericEdit26"
        Me.GenNumericEdit26.NullByDisabled = True
        Me.GenNumericEdit26.NumericFormat = "n0"
        Me.GenNumericEdit26.Precision = 0
        Me.GenNumericEdit26.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit26.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit26.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit26.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit26.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit26.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit26.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit26.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit26.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit26.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit26.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit26.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit26.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit26.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit26.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit26.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit26.Properties.AutoHeight = False
        Me.GenNumericEdit26.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GenNumericEdit26.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit26.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit26.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit26.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit26.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit26.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit26.Properties.ReadOnly = True
        Me.GenNumericEdit26.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit26.Round1000 = False
        Me.GenNumericEdit26.ShowErrorMsg = True
        Me.GenNumericEdit26.ShowZeroValue = False
        Me.GenNumericEdit26.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit26.TabIndex = 63
        Me.GenNumericEdit26.TabStop = False
        Me.GenNumericEdit26.Tag = "Save"
        '
        'GenLabelEUR48
        '
        Me.GenLabelEUR48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR48.Location = New System.Drawing.Point(670, 171)
        Me.GenLabelEUR48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR48.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR48.Name = "GenLabelEUR48"
        Me.GenLabelEUR48.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR48.TabIndex = 52
        Me.GenLabelEUR48.Text = "€"
        '
        'GenNumericEdit27
        '
        Me.GenNumericEdit27.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit27.EditValue = "25.000"
        Me.GenNumericEdit27.Fehlermeldung = Nothing
        Me.GenNumericEdit27.HideValueByDisabling = True
        Me.GenNumericEdit27.IsError = False
        Me.GenNumericEdit27.IsPflichtfeld = False
        Me.GenNumericEdit27.IsReadOnly = True
        Me.GenNumericEdit27.KillValueByDisabling = False
        Me.GenNumericEdit27.Location = New System.Drawing.Point(575, 166)
        Me.GenNumericEdit27.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit27.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit27.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit27.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit27.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit27.Name = "GenNumericEdit27"
        Me.GenNumericEdit27.NullByDisabled = True
        Me.GenNumericEdit27.NumericFormat = "n0"
        Me.GenNumericEdit27.Precision = 0
        Me.GenNumericEdit27.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit27.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit27.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit27.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit27.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit27.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit27.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit27.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit27.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit27.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit27.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit27.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit27.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit27.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit27.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit27.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit27.Properties.AutoHeight = False
        Me.GenNumericEdit27.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GenNumericEdit27.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit27.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit27.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit27.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit27.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit27.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit27.Properties.ReadOnly = True
        Me.GenNumericEdit27.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit27.Round1000 = False
        Me.GenNumericEdit27.ShowErrorMsg = True
        Me.GenNumericEdit27.ShowZeroValue = False
        Me.GenNumericEdit27.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit27.TabIndex = 51
        Me.GenNumericEdit27.TabStop = False
        Me.GenNumericEdit27.Tag = "Save"
        '
        'GenLabelEUR49
        '
        Me.GenLabelEUR49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR49.Location = New System.Drawing.Point(670, 137)
        Me.GenLabelEUR49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR49.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR49.Name = "GenLabelEUR49"
        Me.GenLabelEUR49.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR49.TabIndex = 40
        Me.GenLabelEUR49.Text = "€"
        '
        'GenNumericEdit28
        '
        Me.GenNumericEdit28.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit28.EditValue = "25.000"
        Me.GenNumericEdit28.Fehlermeldung = Nothing
        Me.GenNumericEdit28.HideValueByDisabling = True
        Me.GenNumericEdit28.IsError = False
        Me.GenNumericEdit28.IsPflichtfeld = False
        Me.GenNumericEdit28.IsReadOnly = True
        Me.GenNumericEdit28.KillValueByDisabling = False
        Me.GenNumericEdit28.Location = New System.Drawing.Point(575, 132)
        Me.GenNumericEdit28.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit28.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit28.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit28.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit28.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit28.Name = "GenNumericEdit28"
        Me.GenNumericEdit28.NullByDisabled = True
        Me.GenNumericEdit28.NumericFormat = "n0"
        Me.GenNumericEdit28.Precision = 0
        Me.GenNumericEdit28.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit28.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit28.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit28.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit28.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit28.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit28.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit28.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit28.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit28.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit28.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit28.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit28.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit28.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit28.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit28.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit28.Properties.AutoHeight = False
        Me.GenNumericEdit28.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GenNumericEdit28.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit28.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit28.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit28.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit28.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit28.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit28.Properties.ReadOnly = True
        Me.GenNumericEdit28.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit28.Round1000 = False
        Me.GenNumericEdit28.ShowErrorMsg = True
        Me.GenNumericEdit28.ShowZeroValue = False
        Me.GenNumericEdit28.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit28.TabIndex = 39
        Me.GenNumericEdit28.TabStop = False
        Me.GenNumericEdit28.Tag = "Save"
        '
        'GenLabelEUR50
        '
        Me.GenLabelEUR50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR50.Location = New System.Drawing.Point(670, 103)
        Me.GenLabelEUR50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR50.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR50.Name = "GenLabelEUR50"
        Me.GenLabelEUR50.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR50.TabIndex = 28
        Me.GenLabelEUR50.Text = "€"
        '
        'GenNumericEdit29
        '
        Me.GenNumericEdit29.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit29.EditValue = "25.000"
        Me.GenNumericEdit29.Fehlermeldung = Nothing
        Me.GenNumericEdit29.HideValueByDisabling = True
        Me.GenNumericEdit29.IsError = False
        Me.GenNumericEdit29.IsPflichtfeld = False
        Me.GenNumericEdit29.IsReadOnly = True
        Me.GenNumericEdit29.KillValueByDisabling = False
        Me.GenNumericEdit29.Location = New System.Drawing.Point(575, 98)
        Me.GenNumericEdit29.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit29.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit29.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit29.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit29.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit29.Name = "GenNumericEdit29"
        Me.GenNumericEdit29.NullByDisabled = True
        Me.GenNumericEdit29.NumericFormat = "n0"
        Me.GenNumericEdit29.Precision = 0
        Me.GenNumericEdit29.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit29.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit29.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit29.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit29.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit29.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit29.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit29.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit29.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit29.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit29.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit29.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit29.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit29.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit29.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit29.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit29.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit29.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit29.Properties.AutoHeight = False
        Me.GenNumericEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GenNumericEdit29.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit29.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit29.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit29.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit29.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit29.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit29.Properties.ReadOnly = True
        Me.GenNumericEdit29.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit29.Round1000 = False
        Me.GenNumericEdit29.ShowErrorMsg = True
        Me.GenNumericEdit29.ShowZeroValue = False
        Me.GenNumericEdit29.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit29.TabIndex = 27
        Me.GenNumericEdit29.TabStop = False
        Me.GenNumericEdit29.Tag = "Save"
        '
        'GenLabelEUR51
        '
        Me.GenLabelEUR51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR51.Location = New System.Drawing.Point(670, 69)
        Me.GenLabelEUR51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR51.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR51.Name = "GenLabelEUR51"
        Me.GenLabelEUR51.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR51.TabIndex = 16
        Me.GenLabelEUR51.Text = "€"
        '
        'GenNumericEdit30
        '
        Me.GenNumericEdit30.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit30.EditValue = "25.000"
        Me.GenNumericEdit30.Fehlermeldung = Nothing
        Me.GenNumericEdit30.HideValueByDisabling = True
        Me.GenNumericEdit30.IsError = False
        Me.GenNumericEdit30.IsPflichtfeld = False
        Me.GenNumericEdit30.IsReadOnly = True
        Me.GenNumericEdit30.KillValueByDisabling = False
        Me.GenNumericEdit30.Location = New System.Drawing.Point(575, 64)
        Me.GenNumericEdit30.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenNumericEdit30.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit30.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit30.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit30.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit30.Name = "GenNumericEdit30"
        Me.GenNumericEdit30.NullByDisabled = True
        Me.GenNumericEdit30.NumericFormat = "n0"
        Me.GenNumericEdit30.Precision = 0
        Me.GenNumericEdit30.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit30.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit30.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit30.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit30.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit30.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit30.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit30.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit30.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit30.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit30.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit30.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit30.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit30.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit30.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit30.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit30.Properties.AutoHeight = False
        Me.GenNumericEdit30.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GenNumericEdit30.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit30.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit30.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit30.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit30.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit30.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit30.Properties.ReadOnly = True
        Me.GenNumericEdit30.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit30.Round1000 = False
        Me.GenNumericEdit30.ShowErrorMsg = True
        Me.GenNumericEdit30.ShowZeroValue = False
        Me.GenNumericEdit30.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit30.TabIndex = 15
        Me.GenNumericEdit30.TabStop = False
        Me.GenNumericEdit30.Tag = "Save"
        '
        'GenLabel32
        '
        Me.GenLabel32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenLabel32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel32.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.GenLabel32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenLabel32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel32.Location = New System.Drawing.Point(575, 39)
        Me.GenLabel32.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel32.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel32.Name = "GenLabel32"
        Me.GenLabel32.Size = New System.Drawing.Size(103, 14)
        Me.GenLabel32.TabIndex = 4
        Me.GenLabel32.Text = "Bergungskosten"
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(552, 239)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR40.TabIndex = 74
        Me.GenLabelEUR40.Text = "€"
        '
        'GenNumericEdit19
        '
        Me.GenNumericEdit19.DecimalValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.GenNumericEdit19.EditValue = "20"
        Me.GenNumericEdit19.Fehlermeldung = Nothing
        Me.GenNumericEdit19.HideValueByDisabling = True
        Me.GenNumericEdit19.IsError = False
        Me.GenNumericEdit19.IsPflichtfeld = False
        Me.GenNumericEdit19.IsReadOnly = True
        Me.GenNumericEdit19.KillValueByDisabling = False
        Me.GenNumericEdit19.Location = New System.Drawing.Point(457, 234)
        Me.GenNumericEdit19.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit19.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit19.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit19.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit19.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit19.Name = "GenNumericEdit19"
        Me.GenNumericEdit19.NullByDisabled = True
        Me.GenNumericEdit19.NumericFormat = "n0"
        Me.GenNumericEdit19.Precision = 0
        Me.GenNumericEdit19.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit19.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit19.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit19.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit19.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit19.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit19.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit19.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit19.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit19.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit19.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit19.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit19.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit19.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit19.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit19.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit19.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit19.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit19.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit19.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit19.Properties.AppearanceReadOnly.Options.UseFont = True

    End Sub

End Class
