Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'curRechenweg_38_ED_BU
        '
        Me.curRechenweg_38_ED_BU.Fehlermeldung = Nothing
        Me.curRechenweg_38_ED_BU.HideValueByDisabling = False
        Me.curRechenweg_38_ED_BU.IsError = False
        Me.curRechenweg_38_ED_BU.IsPflichtfeld = False
        Me.curRechenweg_38_ED_BU.IsReadOnly = True
        Me.curRechenweg_38_ED_BU.KillValueByDisabling = True
        Me.curRechenweg_38_ED_BU.Location = New System.Drawing.Point(408, 129)
        Me.curRechenweg_38_ED_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_38_ED_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_38_ED_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_38_ED_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_38_ED_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_38_ED_BU.Name = "curRechenweg_38_ED_BU"
        Me.curRechenweg_38_ED_BU.NullByDisabled = True
        Me.curRechenweg_38_ED_BU.NumericFormat = "n2"
        Me.curRechenweg_38_ED_BU.Precision = 2
        Me.curRechenweg_38_ED_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_38_ED_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_38_ED_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_ED_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_ED_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_38_ED_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_38_ED_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_38_ED_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_38_ED_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_ED_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_ED_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_ED_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_ED_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_ED_BU.Properties.AutoHeight = False
        Me.curRechenweg_38_ED_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_38_ED_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_38_ED_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_ED_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_38_ED_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_ED_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_38_ED_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_38_ED_BU.Properties.ReadOnly = True
        Me.curRechenweg_38_ED_BU.Round1000 = False
        Me.curRechenweg_38_ED_BU.ShowErrorMsg = True
        Me.curRechenweg_38_ED_BU.ShowZeroValue = False
        Me.curRechenweg_38_ED_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_38_ED_BU.TabIndex = 511
        Me.curRechenweg_38_ED_BU.TabStop = False
        '
        'curRechenweg_ZS7a_F_BU
        '
        Me.curRechenweg_ZS7a_F_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_F_BU.EditValue = ""
        Me.curRechenweg_ZS7a_F_BU.Fehlermeldung = Nothing
        Me.curRechenweg_ZS7a_F_BU.HideValueByDisabling = False
        Me.curRechenweg_ZS7a_F_BU.IsError = False
        Me.curRechenweg_ZS7a_F_BU.IsPflichtfeld = False
        Me.curRechenweg_ZS7a_F_BU.IsReadOnly = True
        Me.curRechenweg_ZS7a_F_BU.KillValueByDisabling = True
        Me.curRechenweg_ZS7a_F_BU.Location = New System.Drawing.Point(302, 161)
        Me.curRechenweg_ZS7a_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_ZS7a_F_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_ZS7a_F_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_F_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_ZS7a_F_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_ZS7a_F_BU.Name = "curRechenweg_ZS7a_F_BU"
        Me.curRechenweg_ZS7a_F_BU.NullByDisabled = True
        Me.curRechenweg_ZS7a_F_BU.NumericFormat = "n2"
        Me.curRechenweg_ZS7a_F_BU.Precision = 2
        Me.curRechenweg_ZS7a_F_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_F_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_F_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_F_BU.Properties.AutoHeight = False
        Me.curRechenweg_ZS7a_F_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_ZS7a_F_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_F_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_F_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_F_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_F_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS7a_F_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS7a_F_BU.Properties.ReadOnly = True
        Me.curRechenweg_ZS7a_F_BU.Round1000 = False
        Me.curRechenweg_ZS7a_F_BU.ShowErrorMsg = True
        Me.curRechenweg_ZS7a_F_BU.ShowZeroValue = False
        Me.curRechenweg_ZS7a_F_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_ZS7a_F_BU.TabIndex = 510
        Me.curRechenweg_ZS7a_F_BU.TabStop = False
        '
        'curRechenweg_38_F_BU
        '
        Me.curRechenweg_38_F_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_38_F_BU.EditValue = ""
        Me.curRechenweg_38_F_BU.Fehlermeldung = Nothing
        Me.curRechenweg_38_F_BU.HideValueByDisabling = False
        Me.curRechenweg_38_F_BU.IsError = False
        Me.curRechenweg_38_F_BU.IsPflichtfeld = False
        Me.curRechenweg_38_F_BU.IsReadOnly = True
        Me.curRechenweg_38_F_BU.KillValueByDisabling = True
        Me.curRechenweg_38_F_BU.Location = New System.Drawing.Point(302, 129)
        Me.curRechenweg_38_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_38_F_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_38_F_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_38_F_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_38_F_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_38_F_BU.Name = "curRechenweg_38_F_BU"
        Me.curRechenweg_38_F_BU.NullByDisabled = True
        Me.curRechenweg_38_F_BU.NumericFormat = "n2"
        Me.curRechenweg_38_F_BU.Precision = 2
        Me.curRechenweg_38_F_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_38_F_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_38_F_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_38_F_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_38_F_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_38_F_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_38_F_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_F_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_F_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_F_BU.Properties.AutoHeight = False
        Me.curRechenweg_38_F_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_38_F_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_38_F_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_F_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_38_F_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_F_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_38_F_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_38_F_BU.Properties.ReadOnly = True
        Me.curRechenweg_38_F_BU.Round1000 = False
        Me.curRechenweg_38_F_BU.ShowErrorMsg = True
        Me.curRechenweg_38_F_BU.ShowZeroValue = False
        Me.curRechenweg_38_F_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_38_F_BU.TabIndex = 509
        Me.curRechenweg_38_F_BU.TabStop = False
        '
        'curRechenweg_BB_BU
        '
        Me.curRechenweg_BB_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BB_BU.EditValue = ""
        Me.curRechenweg_BB_BU.Fehlermeldung = Nothing
        Me.curRechenweg_BB_BU.HideValueByDisabling = False
        Me.curRechenweg_BB_BU.IsError = False
        Me.curRechenweg_BB_BU.IsPflichtfeld = False
        Me.curRechenweg_BB_BU.IsReadOnly = True
        Me.curRechenweg_BB_BU.KillValueByDisabling = True
        Me.curRechenweg_BB_BU.Location = New System.Drawing.Point(803, 505)
        Me.curRechenweg_BB_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_BB_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_BB_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BB_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_BB_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_BB_BU.Name = "curRechenweg_BB_BU"
        Me.curRechenweg_BB_BU.NullByDisabled = True
        Me.curRechenweg_BB_BU.NumericFormat = "n2"
        Me.curRechenweg_BB_BU.Precision = 2
        Me.curRechenweg_BB_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_BB_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_BB_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_BB_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_BB_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_BB_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_BB_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_BB_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BB_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_BB_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BB_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BB_BU.Properties.AutoHeight = False
        Me.curRechenweg_BB_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_BB_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_BB_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BB_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_BB_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BB_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_BB_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_BB_BU.Properties.ReadOnly = True
        Me.curRechenweg_BB_BU.Round1000 = False
        Me.curRechenweg_BB_BU.ShowErrorMsg = True
        Me.curRechenweg_BB_BU.ShowZeroValue = False
        Me.curRechenweg_BB_BU.Size = New System.Drawing.Size(93, 20)
        Me.curRechenweg_BB_BU.TabIndex = 508
        Me.curRechenweg_BB_BU.TabStop = False
        Me.curRechenweg_BB_BU.Visible = False
        '
        'curRechenweg_NB_BU
        '
        Me.curRechenweg_NB_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_BU.EditValue = ""
        Me.curRechenweg_NB_BU.Fehlermeldung = Nothing
        Me.curRechenweg_NB_BU.HideValueByDisabling = False
        Me.curRechenweg_NB_BU.IsError = False
        Me.curRechenweg_NB_BU.IsPflichtfeld = False
        Me.curRechenweg_NB_BU.IsReadOnly = True
        Me.curRechenweg_NB_BU.KillValueByDisabling = True
        Me.curRechenweg_NB_BU.Location = New System.Drawing.Point(832, 353)
        Me.curRechenweg_NB_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_NB_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_NB_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_NB_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_NB_BU.Name = "curRechenweg_NB_BU"
        Me.curRechenweg_NB_BU.NullByDisabled = True
        Me.curRechenweg_NB_BU.NumericFormat = "n2"
        Me.curRechenweg_NB_BU.Precision = 2
        Me.curRechenweg_NB_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_NB_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_NB_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_NB_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_NB_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_NB_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_NB_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_NB_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_NB_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_BU.Properties.AutoHeight = False
        Me.curRechenweg_NB_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_NB_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_NB_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_NB_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_NB_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_NB_BU.Properties.ReadOnly = True
        Me.curRechenweg_NB_BU.Round1000 = False
        Me.curRechenweg_NB_BU.ShowErrorMsg = True
        Me.curRechenweg_NB_BU.ShowZeroValue = False
        Me.curRechenweg_NB_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_NB_BU.TabIndex = 507
        Me.curRechenweg_NB_BU.TabStop = False
        '
        'lblRechenweg_ST_BU
        '
        Me.lblRechenweg_ST_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_ST_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_ST_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_ST_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_ST_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_ST_BU.Location = New System.Drawing.Point(620, 32)
        Me.lblRechenweg_ST_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_ST_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_ST_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_ST_BU.Name = "lblRechenweg_ST_BU"
        Me.lblRechenweg_ST_BU.Size = New System.Drawing.Size(15, 14)
        Me.lblRechenweg_ST_BU.TabIndex = 506
        Me.lblRechenweg_ST_BU.Text = STURM
        '
        'lblRechenweg_LW_BU
        '
        Me.lblRechenweg_LW_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_LW_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_LW_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_LW_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_LW_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_LW_BU.Location = New System.Drawing.Point(514, 32)
        Me.lblRechenweg_LW_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_LW_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_LW_BU.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_LW_BU.Name = "lblRechenweg_LW_BU"
        Me.lblRechenweg_LW_BU.Size = New System.Drawing.Size(20, 14)
        Me.lblRechenweg_LW_BU.TabIndex = 505
        Me.lblRechenweg_LW_BU.Text = LEITUNGSWASSER
        '
        'lblRechenweg_ED_BU
        '
        Me.lblRechenweg_ED_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_ED_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_ED_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_ED_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_ED_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_ED_BU.Location = New System.Drawing.Point(408, 32)
        Me.lblRechenweg_ED_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_ED_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_ED_BU.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_ED_BU.Name = "lblRechenweg_ED_BU"
        Me.lblRechenweg_ED_BU.Size = New System.Drawing.Size(17, 14)
        Me.lblRechenweg_ED_BU.TabIndex = 504
        Me.lblRechenweg_ED_BU.Text = EINBRUCH
        '
        'lblRechenweg_F_BU
        '
        Me.lblRechenweg_F_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_F_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_F_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_F_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_F_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_F_BU.Location = New System.Drawing.Point(304, 32)
        Me.lblRechenweg_F_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_F_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_F_BU.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_F_BU.Name = "lblRechenweg_F_BU"
        Me.lblRechenweg_F_BU.Size = New System.Drawing.Size(15, 14)
        Me.lblRechenweg_F_BU.TabIndex = 503
        Me.lblRechenweg_F_BU.Text = FEUER
        '
        'lblRechenweg_29_BU
        '
        Me.lblRechenweg_29_BU.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRechenweg_29_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_29_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_29_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_29_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_29_BU.Location = New System.Drawing.Point(14, 508)
        Me.lblRechenweg_29_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_29_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_29_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_29_BU.Name = "lblRechenweg_29_BU"
        Me.lblRechenweg_29_BU.Size = New System.Drawing.Size(139, 17)
        Me.lblRechenweg_29_BU.TabIndex = 502
        Me.lblRechenweg_29_BU.Text = "Jahresbruttobeitrag"
        Me.lblRechenweg_29_BU.Visible = False
        '
        'lblRechenweg_28_BU
        '
        Me.lblRechenweg_28_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_28_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_28_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_28_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_28_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_28_BU.Location = New System.Drawing.Point(14, 476)
        Me.lblRechenweg_28_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_28_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_28_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_28_BU.Name = "lblRechenweg_28_BU"
        Me.lblRechenweg_28_BU.Size = New System.Drawing.Size(111, 16)
        Me.lblRechenweg_28_BU.TabIndex = 501
        Me.lblRechenweg_28_BU.Text = "Versicherungsteuer"
        Me.lblRechenweg_28_BU.Visible = False
        '
        'lblRechenweg_27_BU
        '
        Me.lblRechenweg_27_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_27_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_27_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_27_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_27_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_27_BU.Location = New System.Drawing.Point(12, 358)
        Me.lblRechenweg_27_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_27_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_27_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_27_BU.Name = "lblRechenweg_27_BU"
        Me.lblRechenweg_27_BU.Size = New System.Drawing.Size(125, 14)
        Me.lblRechenweg_27_BU.TabIndex = 500
        Me.lblRechenweg_27_BU.Text = "Jahresnettobeitrag (ggf. Mindestbeitrag)"
        '
        'lblRechenweg_26_BU
        '
        Me.lblRechenweg_26_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_26_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_26_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_26_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_26_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_26_BU.Location = New System.Drawing.Point(12, 326)
        Me.lblRechenweg_26_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_26_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_26_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_26_BU.Name = "lblRechenweg_26_BU"
        Me.lblRechenweg_26_BU.Size = New System.Drawing.Size(110, 14)
        Me.lblRechenweg_26_BU.TabIndex = 499
        Me.lblRechenweg_26_BU.Text = "./. Dauernachlass"
        '
        'lblRechenweg_25_BU
        '
        Me.lblRechenweg_25_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_25_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_25_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_25_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechenweg_25_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_25_BU.Location = New System.Drawing.Point(12, 294)
        Me.lblRechenweg_25_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_25_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_25_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_25_BU.Name = "lblRechenweg_25_BU"
        Me.lblRechenweg_25_BU.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_25_BU.TabIndex = 498
        Me.lblRechenweg_25_BU.Text = "Zwischensumme 3"
        '
        'lblRechenweg_24_BU
        '
        Me.lblRechenweg_24_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class
