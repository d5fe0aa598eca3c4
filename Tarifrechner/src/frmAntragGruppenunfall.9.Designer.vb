Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.curNJBModell6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell6.Properties.AutoHeight = False
        Me.curNJBModell6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell6.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell6.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell6.Properties.ReadOnly = True
        Me.curNJBModell6.Properties.ValidateOnEnterKey = True
        Me.curNJBModell6.Round1000 = False
        Me.curNJBModell6.ShowErrorMsg = True
        Me.curNJBModell6.ShowZeroValue = False
        Me.curNJBModell6.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell6.TabIndex = 77
        Me.curNJBModell6.TabStop = False
        Me.curNJBModell6.Tag = "Save"
        '
        'GenLabelEUR53
        '
        Me.GenLabelEUR53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR53.Location = New System.Drawing.Point(836, 205)
        Me.GenLabelEUR53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR53.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR53.Name = "GenLabelEUR53"
        Me.GenLabelEUR53.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR53.TabIndex = 66
        Me.GenLabelEUR53.Text = "€"
        '
        'curNJBModell5
        '
        Me.curNJBModell5.DecimalValue = New Decimal(New Integer() {505, 0, 0, 65536})
        Me.curNJBModell5.EditValue = "50,50"
        Me.curNJBModell5.Fehlermeldung = Nothing
        Me.curNJBModell5.HideValueByDisabling = True
        Me.curNJBModell5.IsError = False
        Me.curNJBModell5.IsPflichtfeld = False
        Me.curNJBModell5.IsReadOnly = True
        Me.curNJBModell5.KillValueByDisabling = False
        Me.curNJBModell5.Location = New System.Drawing.Point(741, 200)
        Me.curNJBModell5.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.curNJBModell5.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell5.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell5.Name = "curNJBModell5"
        Me.curNJBModell5.NullByDisabled = True
        Me.curNJBModell5.NumericFormat = "n2"
        Me.curNJBModell5.Precision = 2
        Me.curNJBModell5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell5.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell5.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell5.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell5.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell5.Properties.AutoHeight = False
        Me.curNJBModell5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell5.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell5.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell5.Properties.ReadOnly = True
        Me.curNJBModell5.Properties.ValidateOnEnterKey = True
        Me.curNJBModell5.Round1000 = False
        Me.curNJBModell5.ShowErrorMsg = True
        Me.curNJBModell5.ShowZeroValue = False
        Me.curNJBModell5.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell5.TabIndex = 65
        Me.curNJBModell5.TabStop = False
        Me.curNJBModell5.Tag = "Save"
        '
        'GenLabelEUR54
        '
        Me.GenLabelEUR54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR54.Location = New System.Drawing.Point(836, 171)
        Me.GenLabelEUR54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR54.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR54.Name = "GenLabelEUR54"
        Me.GenLabelEUR54.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR54.TabIndex = 54
        Me.GenLabelEUR54.Text = "€"
        '
        'curNJBModell4
        '
        Me.curNJBModell4.DecimalValue = New Decimal(New Integer() {423, 0, 0, 65536})
        Me.curNJBModell4.EditValue = "42,30"
        Me.curNJBModell4.Fehlermeldung = Nothing
        Me.curNJBModell4.HideValueByDisabling = True
        Me.curNJBModell4.IsError = False
        Me.curNJBModell4.IsPflichtfeld = False
        Me.curNJBModell4.IsReadOnly = True
        Me.curNJBModell4.KillValueByDisabling = False
        Me.curNJBModell4.Location = New System.Drawing.Point(741, 166)
        Me.curNJBModell4.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.curNJBModell4.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell4.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell4.Name = "curNJBModell4"
        Me.curNJBModell4.NullByDisabled = True
        Me.curNJBModell4.NumericFormat = "n2"
        Me.curNJBModell4.Precision = 2
        Me.curNJBModell4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell4.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell4.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell4.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell4.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell4.Properties.AutoHeight = False
        Me.curNJBModell4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell4.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell4.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell4.Properties.ReadOnly = True
        Me.curNJBModell4.Properties.ValidateOnEnterKey = True
        Me.curNJBModell4.Round1000 = False
        Me.curNJBModell4.ShowErrorMsg = True
        Me.curNJBModell4.ShowZeroValue = False
        Me.curNJBModell4.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell4.TabIndex = 53
        Me.curNJBModell4.TabStop = False
        Me.curNJBModell4.Tag = "Save"
        '
        'GenLabelEUR55
        '
        Me.GenLabelEUR55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR55.Location = New System.Drawing.Point(836, 137)
        Me.GenLabelEUR55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR55.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR55.Name = "GenLabelEUR55"
        Me.GenLabelEUR55.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR55.TabIndex = 42
        Me.GenLabelEUR55.Text = "€"
        '
        'curNJBModell3
        '
        Me.curNJBModell3.DecimalValue = New Decimal(New Integer() {398, 0, 0, 65536})
        Me.curNJBModell3.EditValue = "39,80"
        Me.curNJBModell3.Fehlermeldung = Nothing
        Me.curNJBModell3.HideValueByDisabling = True
        Me.curNJBModell3.IsError = False
        Me.curNJBModell3.IsPflichtfeld = False
        Me.curNJBModell3.IsReadOnly = True
        Me.curNJBModell3.KillValueByDisabling = False
        Me.curNJBModell3.Location = New System.Drawing.Point(741, 132)
        Me.curNJBModell3.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.curNJBModell3.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell3.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell3.Name = "curNJBModell3"
        Me.curNJBModell3.NullByDisabled = True
        Me.curNJBModell3.NumericFormat = "n2"
        Me.curNJBModell3.Precision = 2
        Me.curNJBModell3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell3.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell3.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell3.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell3.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell3.Properties.AutoHeight = False
        Me.curNJBModell3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell3.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell3.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell3.Properties.ReadOnly = True
        Me.curNJBModell3.Properties.ValidateOnEnterKey = True
        Me.curNJBModell3.Round1000 = False
        Me.curNJBModell3.ShowErrorMsg = True
        Me.curNJBModell3.ShowZeroValue = False
        Me.curNJBModell3.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell3.TabIndex = 41
        Me.curNJBModell3.TabStop = False
        Me.curNJBModell3.Tag = "Save"
        '
        'GenLabelEUR56
        '
        Me.GenLabelEUR56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR56.Location = New System.Drawing.Point(836, 103)
        Me.GenLabelEUR56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR56.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR56.Name = "GenLabelEUR56"
        Me.GenLabelEUR56.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR56.TabIndex = 30
        Me.GenLabelEUR56.Text = "€"
        '
        'curNJBModell2
        '
        Me.curNJBModell2.DecimalValue = New Decimal(New Integer() {316, 0, 0, 65536})
        Me.curNJBModell2.EditValue = "31,60"
        Me.curNJBModell2.Fehlermeldung = Nothing
        Me.curNJBModell2.HideValueByDisabling = True
        Me.curNJBModell2.IsError = False
        Me.curNJBModell2.IsPflichtfeld = False
        Me.curNJBModell2.IsReadOnly = True
        Me.curNJBModell2.KillValueByDisabling = False
        Me.curNJBModell2.Location = New System.Drawing.Point(741, 98)
        Me.curNJBModell2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.curNJBModell2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell2.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell2.Name = "curNJBModell2"
        Me.curNJBModell2.NullByDisabled = True
        Me.curNJBModell2.NumericFormat = "n2"
        Me.curNJBModell2.Precision = 2
        Me.curNJBModell2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell2.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell2.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell2.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell2.Properties.AutoHeight = False
        Me.curNJBModell2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell2.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell2.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell2.Properties.ReadOnly = True
        Me.curNJBModell2.Properties.ValidateOnEnterKey = True
        Me.curNJBModell2.Round1000 = False
        Me.curNJBModell2.ShowErrorMsg = True
        Me.curNJBModell2.ShowZeroValue = False
        Me.curNJBModell2.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell2.TabIndex = 29
        Me.curNJBModell2.TabStop = False
        Me.curNJBModell2.Tag = "Save"
        '
        'GenLabelEUR57
        '
        Me.GenLabelEUR57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR57.Location = New System.Drawing.Point(836, 69)
        Me.GenLabelEUR57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR57.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR57.Name = "GenLabelEUR57"
        Me.GenLabelEUR57.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR57.TabIndex = 18
        Me.GenLabelEUR57.Text = "€"
        '
        'curNJBModell1
        '
        Me.curNJBModell1.DecimalValue = New Decimal(New Integer() {291, 0, 0, 65536})
        Me.curNJBModell1.EditValue = "29,10"
        Me.curNJBModell1.Fehlermeldung = Nothing
        Me.curNJBModell1.HideValueByDisabling = True
        Me.curNJBModell1.IsError = False
        Me.curNJBModell1.IsPflichtfeld = False
        Me.curNJBModell1.IsReadOnly = True
        Me.curNJBModell1.KillValueByDisabling = False
        Me.curNJBModell1.Location = New System.Drawing.Point(741, 64)
        Me.curNJBModell1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curNJBModell1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.curNJBModell1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNJBModell1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNJBModell1.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.curNJBModell1.Name = "curNJBModell1"
        Me.curNJBModell1.NullByDisabled = True
        Me.curNJBModell1.NumericFormat = "n2"
        Me.curNJBModell1.Precision = 2
        Me.curNJBModell1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNJBModell1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell1.Properties.Appearance.Options.UseFont = True
        Me.curNJBModell1.Properties.Appearance.Options.UseForeColor = True
        Me.curNJBModell1.Properties.Appearance.Options.UseTextOptions = True
        Me.curNJBModell1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curNJBModell1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNJBModell1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNJBModell1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNJBModell1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNJBModell1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNJBModell1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNJBModell1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNJBModell1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNJBModell1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNJBModell1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNJBModell1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNJBModell1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNJBModell1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNJBModell1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNJBModell1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNJBModell1.Properties.AutoHeight = False
        Me.curNJBModell1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNJBModell1.Properties.DisplayFormat.FormatString = "c2"
        Me.curNJBModell1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell1.Properties.EditFormat.FormatString = "c2"
        Me.curNJBModell1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNJBModell1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNJBModell1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNJBModell1.Properties.ReadOnly = True
        Me.curNJBModell1.Properties.ValidateOnEnterKey = True
        Me.curNJBModell1.Round1000 = False
        Me.curNJBModell1.ShowErrorMsg = True
        Me.curNJBModell1.ShowZeroValue = False
        Me.curNJBModell1.Size = New System.Drawing.Size(90, 25)
        Me.curNJBModell1.TabIndex = 17
        Me.curNJBModell1.TabStop = False
        Me.curNJBModell1.Tag = "Save"
        '
        'GenLabelEUR46
        '
        Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR46.Location = New System.Drawing.Point(670, 239)
        Me.GenLabelEUR46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR46.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR46.Name = "GenLabelEUR46"
        Me.GenLabelEUR46.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR46.TabIndex = 76
        Me.GenLabelEUR46.Text = "€"
        '
        'GenNumericEdit25
        '
        Me.GenNumericEdit25.DecimalValue = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.GenNumericEdit25.EditValue = "25.000"
        Me.GenNumericEdit25.Fehlermeldung = Nothing
        Me.GenNumericEdit25.HideValueByDisabling = True
        Me.GenNumericEdit25.IsError = False
        Me.GenNumericEdit25.IsPflichtfeld = False
        Me.GenNumericEdit25.IsReadOnly = True
        Me.GenNumericEdit25.KillValueByDisabling = False
        Me.GenNumericEdit25.Location = New System.Drawing.Point(575, 234)
        Me.GenNumericEdit25.Margin = New System.Windows.Forms.Padding(5, 5, 5, 4)
        Me.GenNumericEdit25.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.GenNumericEdit25.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit25.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit25.MsgOutOfRange = "Die zu vereinbarende Grundsumme 'Invalidität' bei der gewählten Progressionsle" & _
            "istung beträgt maximal {1:n0} EUR. Bitte ändern Sie den Eintrag entsprechend."
        Me.GenNumericEdit25.Name = "GenNumericEdit25"
        Me.GenNumericEdit25.NullByDisabled = True
        Me.GenNumericEdit25.NumericFormat = "n0"
        Me.GenNumericEdit25.Precision = 0
        Me.GenNumericEdit25.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit25.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit25.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit25.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit25.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit25.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit25.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit25.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit25.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit25.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit25.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit25.Properties.AutoHeight = False
        Me.GenNumericEdit25.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit25.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit25.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit25.Properties.EditFormat.FormatString = "c2"
    End Sub

End Class
