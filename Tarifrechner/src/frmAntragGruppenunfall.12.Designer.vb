Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.GenNumericEdit13.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit13.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit13.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit13.Properties.AutoHeight = False
        Me.GenNumericEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit13.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit13.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit13.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit13.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit13.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit13.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit13.Properties.ReadOnly = True
        Me.GenNumericEdit13.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit13.Round1000 = False
        Me.GenNumericEdit13.ShowErrorMsg = True
        Me.GenNumericEdit13.ShowZeroValue = False
        Me.GenNumericEdit13.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit13.TabIndex = 71
        Me.GenNumericEdit13.TabStop = False
        Me.GenNumericEdit13.Tag = "Save"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR35.Location = New System.Drawing.Point(434, 205)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR35.TabIndex = 60
        Me.GenLabelEUR35.Text = "€"
        '
        'GenNumericEdit14
        '
        Me.GenNumericEdit14.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit14.EditValue = ""
        Me.GenNumericEdit14.Fehlermeldung = Nothing
        Me.GenNumericEdit14.HideValueByDisabling = True
        Me.GenNumericEdit14.IsError = False
        Me.GenNumericEdit14.IsPflichtfeld = False
        Me.GenNumericEdit14.IsReadOnly = True
        Me.GenNumericEdit14.KillValueByDisabling = False
        Me.GenNumericEdit14.Location = New System.Drawing.Point(339, 200)
        Me.GenNumericEdit14.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit14.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit14.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit14.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit14.Name = "GenNumericEdit14"
        Me.GenNumericEdit14.NullByDisabled = True
        Me.GenNumericEdit14.NumericFormat = "n0"
        Me.GenNumericEdit14.Precision = 0
        Me.GenNumericEdit14.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit14.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit14.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit14.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit14.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit14.Properties.AutoHeight = False
        Me.GenNumericEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit14.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit14.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit14.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit14.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit14.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit14.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit14.Properties.ReadOnly = True
        Me.GenNumericEdit14.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit14.Round1000 = False
        Me.GenNumericEdit14.ShowErrorMsg = True
        Me.GenNumericEdit14.ShowZeroValue = False
        Me.GenNumericEdit14.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit14.TabIndex = 59
        Me.GenNumericEdit14.TabStop = False
        Me.GenNumericEdit14.Tag = "Save"
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR36.Location = New System.Drawing.Point(434, 171)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR36.TabIndex = 48
        Me.GenLabelEUR36.Text = "€"
        '
        'GenNumericEdit15
        '
        Me.GenNumericEdit15.DecimalValue = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GenNumericEdit15.EditValue = "5.000"
        Me.GenNumericEdit15.Fehlermeldung = Nothing
        Me.GenNumericEdit15.HideValueByDisabling = True
        Me.GenNumericEdit15.IsError = False
        Me.GenNumericEdit15.IsPflichtfeld = False
        Me.GenNumericEdit15.IsReadOnly = True
        Me.GenNumericEdit15.KillValueByDisabling = False
        Me.GenNumericEdit15.Location = New System.Drawing.Point(339, 166)
        Me.GenNumericEdit15.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit15.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit15.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit15.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit15.Name = "GenNumericEdit15"
        Me.GenNumericEdit15.NullByDisabled = True
        Me.GenNumericEdit15.NumericFormat = "n0"
        Me.GenNumericEdit15.Precision = 0
        Me.GenNumericEdit15.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit15.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit15.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit15.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit15.Properties.AutoHeight = False
        Me.GenNumericEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit15.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit15.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit15.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit15.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit15.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit15.Properties.ReadOnly = True
        Me.GenNumericEdit15.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit15.Round1000 = False
        Me.GenNumericEdit15.ShowErrorMsg = True
        Me.GenNumericEdit15.ShowZeroValue = False
        Me.GenNumericEdit15.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit15.TabIndex = 47
        Me.GenNumericEdit15.TabStop = False
        Me.GenNumericEdit15.Tag = "Save"
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR37.Location = New System.Drawing.Point(434, 137)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR37.TabIndex = 36
        Me.GenLabelEUR37.Text = "€"
        '
        'GenNumericEdit16
        '
        Me.GenNumericEdit16.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit16.EditValue = ""
        Me.GenNumericEdit16.Fehlermeldung = Nothing
        Me.GenNumericEdit16.HideValueByDisabling = True
        Me.GenNumericEdit16.IsError = False
        Me.GenNumericEdit16.IsPflichtfeld = False
        Me.GenNumericEdit16.IsReadOnly = True
        Me.GenNumericEdit16.KillValueByDisabling = False
        Me.GenNumericEdit16.Location = New System.Drawing.Point(339, 132)
        Me.GenNumericEdit16.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit16.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit16.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit16.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit16.Name = "GenNumericEdit16"
        Me.GenNumericEdit16.NullByDisabled = True
        Me.GenNumericEdit16.NumericFormat = "n0"
        Me.GenNumericEdit16.Precision = 0
        Me.GenNumericEdit16.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit16.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit16.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit16.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit16.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit16.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit16.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit16.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit16.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit16.Properties.AutoHeight = False
        Me.GenNumericEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit16.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit16.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit16.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit16.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit16.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit16.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit16.Properties.ReadOnly = True
        Me.GenNumericEdit16.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit16.Round1000 = False
        Me.GenNumericEdit16.ShowErrorMsg = True
        Me.GenNumericEdit16.ShowZeroValue = False
        Me.GenNumericEdit16.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit16.TabIndex = 35
        Me.GenNumericEdit16.TabStop = False
        Me.GenNumericEdit16.Tag = "Save"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR38.Location = New System.Drawing.Point(434, 103)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR38.TabIndex = 24
        Me.GenLabelEUR38.Text = "€"
        '
        'GenNumericEdit17
        '
        Me.GenNumericEdit17.DecimalValue = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GenNumericEdit17.EditValue = "5.000"
        Me.GenNumericEdit17.Fehlermeldung = Nothing
        Me.GenNumericEdit17.HideValueByDisabling = True
        Me.GenNumericEdit17.IsError = False
        Me.GenNumericEdit17.IsPflichtfeld = False
        Me.GenNumericEdit17.IsReadOnly = True
        Me.GenNumericEdit17.KillValueByDisabling = False
        Me.GenNumericEdit17.Location = New System.Drawing.Point(339, 98)
        Me.GenNumericEdit17.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit17.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit17.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit17.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit17.Name = "GenNumericEdit17"
        Me.GenNumericEdit17.NullByDisabled = True
        Me.GenNumericEdit17.NumericFormat = "n0"
        Me.GenNumericEdit17.Precision = 0
        Me.GenNumericEdit17.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit17.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit17.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit17.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit17.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit17.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit17.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit17.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit17.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit17.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit17.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit17.Properties.AutoHeight = False
        Me.GenNumericEdit17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit17.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit17.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit17.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit17.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit17.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit17.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit17.Properties.ReadOnly = True
        Me.GenNumericEdit17.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit17.Round1000 = False
        Me.GenNumericEdit17.ShowErrorMsg = True
        Me.GenNumericEdit17.ShowZeroValue = False
        Me.GenNumericEdit17.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit17.TabIndex = 23
        Me.GenNumericEdit17.TabStop = False
        Me.GenNumericEdit17.Tag = "Save"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR39.Location = New System.Drawing.Point(434, 69)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR39.TabIndex = 12
        Me.GenLabelEUR39.Text = "€"
        '
        'GenNumericEdit18
        '
        Me.GenNumericEdit18.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit18.EditValue = ""
        Me.GenNumericEdit18.Fehlermeldung = Nothing
        Me.GenNumericEdit18.HideValueByDisabling = True
        Me.GenNumericEdit18.IsError = False
        Me.GenNumericEdit18.IsPflichtfeld = False
        Me.GenNumericEdit18.IsReadOnly = True
        Me.GenNumericEdit18.KillValueByDisabling = False
        Me.GenNumericEdit18.Location = New System.Drawing.Point(339, 64)
        Me.GenNumericEdit18.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenNumericEdit18.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit18.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit18.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit18.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit18.Name = "GenNumericEdit18"
        Me.GenNumericEdit18.NullByDisabled = True
        Me.GenNumericEdit18.NumericFormat = "n0"
        Me.GenNumericEdit18.Precision = 0
        Me.GenNumericEdit18.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit18.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit18.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit18.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit18.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit18.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit18.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit18.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit18.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit18.Properties.AutoHeight = False
        Me.GenNumericEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit18.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit18.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit18.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit18.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit18.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit18.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit18.Properties.ReadOnly = True
        Me.GenNumericEdit18.Properties.ValidateOnEnterKey = True
        Me.GenNumericEdit18.Round1000 = False
        Me.GenNumericEdit18.ShowErrorMsg = True
        Me.GenNumericEdit18.ShowZeroValue = False
        Me.GenNumericEdit18.Size = New System.Drawing.Size(90, 25)
        Me.GenNumericEdit18.TabIndex = 11
        Me.GenNumericEdit18.TabStop = False
        Me.GenNumericEdit18.Tag = "Save"
        '
        'GenLabel30
        '
        Me.GenLabel30.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GenLabel30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.GenLabel30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenLabel30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel30.Location = New System.Drawing.Point(386, 39)
        Me.GenLabel30.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel30.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel30.Name = "GenLabel30"
        Me.GenLabel30.Size = New System.Drawing.Size(56, 14)
        Me.GenLabel30.TabIndex = 2
        Me.GenLabel30.Text = "Todesfall"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR28.Location = New System.Drawing.Point(316, 239)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR28.TabIndex = 70
        Me.GenLabelEUR28.Text = "€"
        '
        'GenNumericEdit7
        '
        Me.GenNumericEdit7.DecimalValue = New Decimal(New Integer() {175000, 0, 0, 0})
        Me.GenNumericEdit7.EditValue = "175.000"
        Me.GenNumericEdit7.Fehlermeldung = Nothing
        Me.GenNumericEdit7.HideValueByDisabling = True
        Me.GenNumericEdit7.IsError = False
        Me.GenNumericEdit7.IsPflichtfeld = False
        Me.GenNumericEdit7.IsReadOnly = True
        Me.GenNumericEdit7.KillValueByDisabling = False
        Me.GenNumericEdit7.Location = New System.Drawing.Point(221, 234)
        Me.GenNumericEdit7.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit7.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit7.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsl" & _
            "eistung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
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
        Me.GenNumericEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    End Sub

End Class
