Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
            '
            'GenNumericEdit19
            '
            Me.GenNumericEdit19.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit19.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit19.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit19.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit19.Properties.AutoHeight = False
            Me.GenNumericEdit19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit19.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit19.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit19.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit19.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit19.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit19.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit19.Properties.ReadOnly = True
            Me.GenNumericEdit19.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit19.Round1000 = False
            Me.GenNumericEdit19.ShowErrorMsg = True
            Me.GenNumericEdit19.ShowZeroValue = False
            Me.GenNumericEdit19.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit19.TabIndex = 73
            Me.GenNumericEdit19.TabStop = False
            Me.GenNumericEdit19.Tag = "Save"
            '
            'GenLabelEUR41
            '
            Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR41.Location = New System.Drawing.Point(552, 205)
            Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR41.Name = "GenLabelEUR41"
            Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR41.TabIndex = 62
            Me.GenLabelEUR41.Text = "€"
            '
            'GenNumericEdit20
            '
            Me.GenNumericEdit20.DecimalValue = New Decimal(New Integer() {20, 0, 0, 0})
            Me.GenNumericEdit20.EditValue = "20"
            Me.GenNumericEdit20.Fehlermeldung = Nothing
            Me.GenNumericEdit20.HideValueByDisabling = True
            Me.GenNumericEdit20.IsError = False
            Me.GenNumericEdit20.IsPflichtfeld = False
            Me.GenNumericEdit20.IsReadOnly = True
            Me.GenNumericEdit20.KillValueByDisabling = False
            Me.GenNumericEdit20.Location = New System.Drawing.Point(457, 200)
            Me.GenNumericEdit20.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
            Me.GenNumericEdit20.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit20.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit20.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit20.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit20.Name = "GenNumericEdit20"
            Me.GenNumericEdit20.NullByDisabled = True
            Me.GenNumericEdit20.NumericFormat = "n0"
            Me.GenNumericEdit20.Precision = 0
            Me.GenNumericEdit20.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit20.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit20.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit20.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit20.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit20.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit20.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit20.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit20.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit20.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit20.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit20.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit20.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit20.Properties.AppearanceFocused.Options.UseFont = True
            Me.GenNumericEdit20.Properties.AppearanceFocused.Options.UseForeColor = True
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.Options.UseBackColor = True
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.Options.UseFont = True
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit20.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit20.Properties.AutoHeight = False
            Me.GenNumericEdit20.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit20.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit20.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit20.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit20.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit20.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit20.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit20.Properties.ReadOnly = True
            Me.GenNumericEdit20.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit20.Round1000 = False
            Me.GenNumericEdit20.ShowErrorMsg = True
            Me.GenNumericEdit20.ShowZeroValue = False
            Me.GenNumericEdit20.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit20.TabIndex = 61
            Me.GenNumericEdit20.TabStop = False
            Me.GenNumericEdit20.Tag = "Save"
            '
            'GenLabelEUR42
            '
            Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR42.Location = New System.Drawing.Point(552, 171)
            Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR42.Name = "GenLabelEUR42"
            Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR42.TabIndex = 50
            Me.GenLabelEUR42.Text = "€"
            '
            'GenNumericEdit21
            '
            Me.GenNumericEdit21.DecimalValue = New Decimal(New Integer() {15, 0, 0, 0})
            Me.GenNumericEdit21.EditValue = "15"
            Me.GenNumericEdit21.Fehlermeldung = Nothing
            Me.GenNumericEdit21.HideValueByDisabling = True
            Me.GenNumericEdit21.IsError = False
            Me.GenNumericEdit21.IsPflichtfeld = False
            Me.GenNumericEdit21.IsReadOnly = True
            Me.GenNumericEdit21.KillValueByDisabling = False
            Me.GenNumericEdit21.Location = New System.Drawing.Point(457, 166)
            Me.GenNumericEdit21.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
            Me.GenNumericEdit21.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit21.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit21.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit21.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit21.Name = "GenNumericEdit21"
            Me.GenNumericEdit21.NullByDisabled = True
            Me.GenNumericEdit21.NumericFormat = "n0"
            Me.GenNumericEdit21.Precision = 0
            Me.GenNumericEdit21.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit21.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit21.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit21.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit21.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit21.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit21.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit21.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit21.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit21.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit21.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit21.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit21.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit21.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit21.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit21.Properties.AppearanceFocused.Options.UseFont = True
            Me.GenNumericEdit21.Properties.AppearanceFocused.Options.UseForeColor = True
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.Options.UseBackColor = True
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.Options.UseFont = True
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit21.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit21.Properties.AutoHeight = False
            Me.GenNumericEdit21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit21.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit21.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit21.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit21.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit21.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit21.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit21.Properties.ReadOnly = True
            Me.GenNumericEdit21.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit21.Round1000 = False
            Me.GenNumericEdit21.ShowErrorMsg = True
            Me.GenNumericEdit21.ShowZeroValue = False
            Me.GenNumericEdit21.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit21.TabIndex = 49
            Me.GenNumericEdit21.TabStop = False
            Me.GenNumericEdit21.Tag = "Save"
            '
            'GenLabelEUR43
            '
            Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR43.Location = New System.Drawing.Point(552, 137)
            Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR43.Name = "GenLabelEUR43"
            Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR43.TabIndex = 38
            Me.GenLabelEUR43.Text = "€"
            '
            'GenNumericEdit22
            '
            Me.GenNumericEdit22.DecimalValue = New Decimal(New Integer() {15, 0, 0, 0})
            Me.GenNumericEdit22.EditValue = "15"
            Me.GenNumericEdit22.Fehlermeldung = Nothing
            Me.GenNumericEdit22.HideValueByDisabling = True
            Me.GenNumericEdit22.IsError = False
            Me.GenNumericEdit22.IsPflichtfeld = False
            Me.GenNumericEdit22.IsReadOnly = True
            Me.GenNumericEdit22.KillValueByDisabling = False
            Me.GenNumericEdit22.Location = New System.Drawing.Point(457, 132)
            Me.GenNumericEdit22.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
            Me.GenNumericEdit22.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit22.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit22.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit22.Name = "GenNumericEdit22"
            Me.GenNumericEdit22.NullByDisabled = True
            Me.GenNumericEdit22.NumericFormat = "n0"
            Me.GenNumericEdit22.Precision = 0
            Me.GenNumericEdit22.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit22.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit22.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit22.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit22.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit22.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit22.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit22.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit22.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit22.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit22.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit22.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit22.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit22.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit22.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit22.Properties.AppearanceFocused.Options.UseFont = True
            Me.GenNumericEdit22.Properties.AppearanceFocused.Options.UseForeColor = True
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.Options.UseBackColor = True
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.Options.UseFont = True
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit22.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit22.Properties.AutoHeight = False
            Me.GenNumericEdit22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit22.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit22.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit22.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit22.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit22.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit22.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit22.Properties.ReadOnly = True
            Me.GenNumericEdit22.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit22.Round1000 = False
            Me.GenNumericEdit22.ShowErrorMsg = True
            Me.GenNumericEdit22.ShowZeroValue = False
            Me.GenNumericEdit22.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit22.TabIndex = 37
            Me.GenNumericEdit22.TabStop = False
            Me.GenNumericEdit22.Tag = "Save"
            '
            'GenLabelEUR44
            '
            Me.GenLabelEUR44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR44.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR44.Location = New System.Drawing.Point(552, 103)
            Me.GenLabelEUR44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR44.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR44.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR44.Name = "GenLabelEUR44"
            Me.GenLabelEUR44.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR44.TabIndex = 26
            Me.GenLabelEUR44.Text = "€"
            '
            'GenNumericEdit23
            '
            Me.GenNumericEdit23.DecimalValue = New Decimal(New Integer() {10, 0, 0, 0})
            Me.GenNumericEdit23.EditValue = "10"
            Me.GenNumericEdit23.Fehlermeldung = Nothing
            Me.GenNumericEdit23.HideValueByDisabling = True
            Me.GenNumericEdit23.IsError = False
            Me.GenNumericEdit23.IsPflichtfeld = False
            Me.GenNumericEdit23.IsReadOnly = True
            Me.GenNumericEdit23.KillValueByDisabling = False
            Me.GenNumericEdit23.Location = New System.Drawing.Point(457, 98)
            Me.GenNumericEdit23.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
            Me.GenNumericEdit23.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit23.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit23.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit23.Name = "GenNumericEdit23"
            Me.GenNumericEdit23.NullByDisabled = True
            Me.GenNumericEdit23.NumericFormat = "n0"
            Me.GenNumericEdit23.Precision = 0
            Me.GenNumericEdit23.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit23.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit23.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit23.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit23.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit23.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit23.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit23.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit23.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit23.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit23.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit23.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit23.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit23.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit23.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit23.Properties.AppearanceFocused.Options.UseFont = True
            Me.GenNumericEdit23.Properties.AppearanceFocused.Options.UseForeColor = True
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.Options.UseBackColor = True
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.Options.UseFont = True
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit23.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit23.Properties.AutoHeight = False
            Me.GenNumericEdit23.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit23.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit23.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit23.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit23.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit23.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit23.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit23.Properties.ReadOnly = True
            Me.GenNumericEdit23.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit23.Round1000 = False
            Me.GenNumericEdit23.ShowErrorMsg = True
            Me.GenNumericEdit23.ShowZeroValue = False
            Me.GenNumericEdit23.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit23.TabIndex = 25
            Me.GenNumericEdit23.TabStop = False
            Me.GenNumericEdit23.Tag = "Save"
            '
            'GenLabelEUR45
            '
            Me.GenLabelEUR45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR45.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR45.Location = New System.Drawing.Point(552, 69)
            Me.GenLabelEUR45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR45.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR45.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR45.Name = "GenLabelEUR45"
            Me.GenLabelEUR45.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR45.TabIndex = 14
            Me.GenLabelEUR45.Text = "€"
            '
            'GenNumericEdit24
            '
            Me.GenNumericEdit24.DecimalValue = New Decimal(New Integer() {10, 0, 0, 0})
            Me.GenNumericEdit24.EditValue = "10"
            Me.GenNumericEdit24.Fehlermeldung = Nothing
            Me.GenNumericEdit24.HideValueByDisabling = True
            Me.GenNumericEdit24.IsError = False
            Me.GenNumericEdit24.IsPflichtfeld = False
            Me.GenNumericEdit24.IsReadOnly = True
            Me.GenNumericEdit24.KillValueByDisabling = False
            Me.GenNumericEdit24.Location = New System.Drawing.Point(457, 64)
            Me.GenNumericEdit24.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
            Me.GenNumericEdit24.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit24.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit24.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit24.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit24.Name = "GenNumericEdit24"
            Me.GenNumericEdit24.NullByDisabled = True
            Me.GenNumericEdit24.NumericFormat = "n0"
            Me.GenNumericEdit24.Precision = 0
            Me.GenNumericEdit24.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit24.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit24.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit24.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit24.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit24.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit24.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit24.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit24.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit24.Properties.AppearanceFocused.Options.UseFont = True
            Me.GenNumericEdit24.Properties.AppearanceFocused.Options.UseForeColor = True
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.Options.UseBackColor = True
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.Options.UseFont = True
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.Options.UseForeColor = True
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.Options.UseTextOptions = True
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenNumericEdit24.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit24.Properties.AutoHeight = False
            Me.GenNumericEdit24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
            Me.GenNumericEdit24.Properties.DisplayFormat.FormatString = "c2"
            Me.GenNumericEdit24.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit24.Properties.EditFormat.FormatString = "c2"
            Me.GenNumericEdit24.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.GenNumericEdit24.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenNumericEdit24.Properties.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenNumericEdit24.Properties.ReadOnly = True
            Me.GenNumericEdit24.Properties.ValidateOnEnterKey = True
            Me.GenNumericEdit24.Round1000 = False
            Me.GenNumericEdit24.ShowErrorMsg = True
            Me.GenNumericEdit24.ShowZeroValue = False
            Me.GenNumericEdit24.Size = New System.Drawing.Size(90, 25)
            Me.GenNumericEdit24.TabIndex = 13
            Me.GenNumericEdit24.TabStop = False
            Me.GenNumericEdit24.Tag = "Save"
            '
            'GenLabel31
            '
            Me.GenLabel31.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.GenLabel31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenLabel31.Appearance.ForeColor = System.Drawing.Color.Maroon
            Me.GenLabel31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.GenLabel31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabel31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabel31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
            Me.GenLabel31.Location = New System.Drawing.Point(513, 39)
            Me.GenLabel31.LookAndFeel.SkinName = "Office 2007 Blue"
            Me.GenLabel31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabel31.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabel31.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
            Me.GenLabel31.Name = "GenLabel31"
            Me.GenLabel31.Size = New System.Drawing.Size(47, 14)
            Me.GenLabel31.TabIndex = 3
            Me.GenLabel31.Text = "KHT/GG"
            '
            'GenLabelEUR34
            '
            Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
            Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
            Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
            Me.GenLabelEUR34.Location = New System.Drawing.Point(434, 239)
            Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
            Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
            Me.GenLabelEUR34.Name = "GenLabelEUR34"
            Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 14)
            Me.GenLabelEUR34.TabIndex = 72
            Me.GenLabelEUR34.Text = "€"
            '
            'GenNumericEdit13
            '
            Me.GenNumericEdit13.DecimalValue = New Decimal(New Integer() {5000, 0, 0, 0})
            Me.GenNumericEdit13.EditValue = "5.000"
            Me.GenNumericEdit13.Fehlermeldung = Nothing
            Me.GenNumericEdit13.HideValueByDisabling = True
            Me.GenNumericEdit13.IsError = False
            Me.GenNumericEdit13.IsPflichtfeld = False
            Me.GenNumericEdit13.IsReadOnly = True
            Me.GenNumericEdit13.KillValueByDisabling = False
            Me.GenNumericEdit13.Location = New System.Drawing.Point(339, 234)
            Me.GenNumericEdit13.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
            Me.GenNumericEdit13.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.GenNumericEdit13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.GenNumericEdit13.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
            Me.GenNumericEdit13.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionslei" & _
                "stung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
            Me.GenNumericEdit13.Name = "GenNumericEdit13"
            Me.GenNumericEdit13.NullByDisabled = True
            Me.GenNumericEdit13.NumericFormat = "n0"
            Me.GenNumericEdit13.Precision = 0
            Me.GenNumericEdit13.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
            Me.GenNumericEdit13.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit13.Properties.Appearance.Options.UseFont = True
            Me.GenNumericEdit13.Properties.Appearance.Options.UseForeColor = True
            Me.GenNumericEdit13.Properties.Appearance.Options.UseTextOptions = True
            Me.GenNumericEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            Me.GenNumericEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
            Me.GenNumericEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
            Me.GenNumericEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
            Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
            Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseFont = True
            Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
            Me.GenNumericEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
            Me.GenNumericEdit13.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.GenNumericEdit13.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class
