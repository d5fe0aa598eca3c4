Partial Public Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Vom Windows Form-Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.NumericFormat = "n0"
        Me.GenNumericEdit6.Precision = 0
        Me.GenNumericEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AutoHeight = False
        Me.GenNumericEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit6.Properties.ReadOnly = True
        Me.GenNumericEdit6.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit6.Round1000 = False
        Me.GenNumericEdit6.ShowErrorMsg = True
        Me.GenNumericEdit6.ShowZeroValue = False
        Me.GenNumericEdit6.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit6.TabIndex = 67
        Me.GenNumericEdit6.TabStop = False
        Me.GenNumericEdit6.Tag = "Save"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR26.Location = New System.Drawing.Point(151, 205)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR26.TabIndex = 56
        Me.GenLabelEUR26.Text = "€"
        '
        'GenNumericEdit5
        '
        Me.GenNumericEdit5.DecimalValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.GenNumericEdit5.EditValue = "50.000"
        Me.GenNumericEdit5.Fehlermeldung = Nothing
        Me.GenNumericEdit5.HideValueByDisabling = True
        Me.GenNumericEdit5.IsError = False
        Me.GenNumericEdit5.IsPflichtfeld = False
        Me.GenNumericEdit5.IsReadOnly = True
        Me.GenNumericEdit5.KillValueByDisabling = False
        Me.GenNumericEdit5.Location = New System.Drawing.Point(56, 200)
        Me.GenNumericEdit5.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit5.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit5.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit5.Name = "GenNumericEdit5"
        Me.GenNumericEdit5.NullByDisabled = True
        Me.GenNumericEdit5.NumericFormat = "n0"
        Me.GenNumericEdit5.Precision = 0
        Me.GenNumericEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AutoHeight = False
        Me.GenNumericEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit5.Properties.ReadOnly = True
        Me.GenNumericEdit5.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit5.Round1000 = False
        Me.GenNumericEdit5.ShowErrorMsg = True
        Me.GenNumericEdit5.ShowZeroValue = False
        Me.GenNumericEdit5.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit5.TabIndex = 55
        Me.GenNumericEdit5.TabStop = False
        Me.GenNumericEdit5.Tag = "Save"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR25.Location = New System.Drawing.Point(151, 171)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR25.TabIndex = 44
        Me.GenLabelEUR25.Text = "€"
        '
        'GenNumericEdit4
        '
        Me.GenNumericEdit4.DecimalValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.GenNumericEdit4.EditValue = "40.000"
        Me.GenNumericEdit4.Fehlermeldung = Nothing
        Me.GenNumericEdit4.HideValueByDisabling = True
        Me.GenNumericEdit4.IsError = False
        Me.GenNumericEdit4.IsPflichtfeld = False
        Me.GenNumericEdit4.IsReadOnly = True
        Me.GenNumericEdit4.KillValueByDisabling = False
        Me.GenNumericEdit4.Location = New System.Drawing.Point(56, 166)
        Me.GenNumericEdit4.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit4.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit4.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit4.Name = "GenNumericEdit4"
        Me.GenNumericEdit4.NullByDisabled = True
        Me.GenNumericEdit4.NumericFormat = "n0"
        Me.GenNumericEdit4.Precision = 0
        Me.GenNumericEdit4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AutoHeight = False
        Me.GenNumericEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit4.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit4.Properties.ReadOnly = True
        Me.GenNumericEdit4.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit4.Round1000 = False
        Me.GenNumericEdit4.ShowErrorMsg = True
        Me.GenNumericEdit4.ShowZeroValue = False
        Me.GenNumericEdit4.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit4.TabIndex = 43
        Me.GenNumericEdit4.TabStop = False
        Me.GenNumericEdit4.Tag = "Save"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(151, 137)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR24.TabIndex = 32
        Me.GenLabelEUR24.Text = "€"
        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.DecimalValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.GenNumericEdit3.EditValue = "40.000"
        Me.GenNumericEdit3.Fehlermeldung = Nothing
        Me.GenNumericEdit3.HideValueByDisabling = True
        Me.GenNumericEdit3.IsError = False
        Me.GenNumericEdit3.IsPflichtfeld = False
        Me.GenNumericEdit3.IsReadOnly = True
        Me.GenNumericEdit3.KillValueByDisabling = False
        Me.GenNumericEdit3.Location = New System.Drawing.Point(56, 132)
        Me.GenNumericEdit3.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit3.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit3.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit3.Name = "GenNumericEdit3"
        Me.GenNumericEdit3.NullByDisabled = True
        Me.GenNumericEdit3.NumericFormat = "n0"
        Me.GenNumericEdit3.Precision = 0
        Me.GenNumericEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AutoHeight = False
        Me.GenNumericEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit3.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit3.Properties.ReadOnly = True
        Me.GenNumericEdit3.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit3.TabIndex = 31
        Me.GenNumericEdit3.TabStop = False
        Me.GenNumericEdit3.Tag = "Save"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(151, 103)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR23.TabIndex = 20
        Me.GenLabelEUR23.Text = "€"
        '
        'GenNumericEdit2
        '
        Me.GenNumericEdit2.DecimalValue = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.GenNumericEdit2.EditValue = "30.000"
        Me.GenNumericEdit2.Fehlermeldung = Nothing
        Me.GenNumericEdit2.HideValueByDisabling = True
        Me.GenNumericEdit2.IsError = False
        Me.GenNumericEdit2.IsPflichtfeld = False
        Me.GenNumericEdit2.IsReadOnly = True
        Me.GenNumericEdit2.KillValueByDisabling = False
        Me.GenNumericEdit2.Location = New System.Drawing.Point(56, 98)
        Me.GenNumericEdit2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit2.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit2.Name = "GenNumericEdit2"
        Me.GenNumericEdit2.NullByDisabled = True
        Me.GenNumericEdit2.NumericFormat = "n0"
        Me.GenNumericEdit2.Precision = 0
        Me.GenNumericEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AutoHeight = False
        Me.GenNumericEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit2.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit2.Properties.ReadOnly = True
        Me.GenNumericEdit2.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit2.Round1000 = False
        Me.GenNumericEdit2.ShowErrorMsg = True
        Me.GenNumericEdit2.ShowZeroValue = False
        Me.GenNumericEdit2.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit2.TabIndex = 19
        Me.GenNumericEdit2.TabStop = False
        Me.GenNumericEdit2.Tag = "Save"
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR22.Location = New System.Drawing.Point(151, 69)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR22.TabIndex = 8
        Me.GenLabelEUR22.Text = "€"
        '
        'curGUBInvaliditätBei100Prozent
        '
        Me.curGUBInvaliditätBei100Prozent.DecimalValue = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.EditValue = "30.000"
        Me.curGUBInvaliditätBei100Prozent.Fehlermeldung = Nothing
        Me.curGUBInvaliditätBei100Prozent.HideValueByDisabling = True
        Me.curGUBInvaliditätBei100Prozent.IsError = False
        Me.curGUBInvaliditätBei100Prozent.IsPflichtfeld = False
        Me.curGUBInvaliditätBei100Prozent.IsReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.KillValueByDisabling = False
        Me.curGUBInvaliditätBei100Prozent.Location = New System.Drawing.Point(56, 64)
        Me.curGUBInvaliditätBei100Prozent.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curGUBInvaliditätBei100Prozent.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUBInvaliditätBei100Prozent.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUBInvaliditätBei100Prozent.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsleistung " & _
            "beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curGUBInvaliditätBei100Prozent.Name = "curGUBInvaliditätBei100Prozent"
        Me.curGUBInvaliditätBei100Prozent.NullByDisabled = True
        Me.curGUBInvaliditätBei100Prozent.NumericFormat = "n0"
        Me.curGUBInvaliditätBei100Prozent.Precision = 0
        Me.curGUBInvaliditätBei100Prozent.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGUBInvaliditätBei100Prozent.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUBInvaliditätBei100Prozent.Properties.AutoHeight = False
        Me.curGUBInvaliditätBei100Prozent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatString = "c2"
        Me.curGUBInvaliditätBei100Prozent.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUBInvaliditätBei100Prozent.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUBInvaliditätBei100Prozent.Properties.ReadOnly = True
        Me.curGUBInvaliditätBei100Prozent.Properties.ValidateOnEnterKey = True
        Me.curGUBInvaliditätBei100Prozent.Round1000 = False
        Me.curGUBInvaliditätBei100Prozent.ShowErrorMsg = True
        Me.curGUBInvaliditätBei100Prozent.ShowZeroValue = False
        Me.curGUBInvaliditätBei100Prozent.Size = New System.Drawing.Size(90, 25)
        Me.curGUBInvaliditätBei100Prozent.TabIndex = 7
        Me.curGUBInvaliditätBei100Prozent.TabStop = False
        Me.curGUBInvaliditätBei100Prozent.Tag = "Save"
        '
        'optModellBauhelfer
        '
        Me.optModellBauhelfer.EditValue = CType(1, Short)
        Me.optModellBauhelfer.Location = New System.Drawing.Point(12, 57)
        Me.optModellBauhelfer.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optModellBauhelfer.Name = "optModellBauhelfer"
        Me.optModellBauhelfer.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optModellBauhelfer.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optModellBauhelfer.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optModellBauhelfer.Properties.Appearance.Options.UseBackColor = True
        Me.optModellBauhelfer.Properties.Appearance.Options.UseFont = True
        Me.optModellBauhelfer.Properties.Appearance.Options.UseForeColor = True
        Me.optModellBauhelfer.Properties.Appearance.Options.UseTextOptions = True
        Me.optModellBauhelfer.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optModellBauhelfer.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optModellBauhelfer.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optModellBauhelfer.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optModellBauhelfer.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optModellBauhelfer.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optModellBauhelfer.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optModellBauhelfer.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optModellBauhelfer.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optModellBauhelfer.Properties.AppearanceFocused.Options.UseFont = True
    End Sub

#End Region
End Class
