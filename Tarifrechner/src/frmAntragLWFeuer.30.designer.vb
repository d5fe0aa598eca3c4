Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'curRechenweg_ZS6_F
        '
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS6_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS6_F.Properties.AutoHeight = False
        Me.curRechenweg_ZS6_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_ZS6_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS6_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS6_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS6_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS6_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS6_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS6_F.Properties.ReadOnly = True
        Me.curRechenweg_ZS6_F.Round1000 = False
        Me.curRechenweg_ZS6_F.ShowErrorMsg = True
        Me.curRechenweg_ZS6_F.ShowZeroValue = False
        Me.curRechenweg_ZS6_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_ZS6_F.TabIndex = 147
        Me.curRechenweg_ZS6_F.TabStop = False
        '
        'curRechenweg_38_F
        '
        Me.curRechenweg_38_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_38_F.EditValue = ""
        Me.curRechenweg_38_F.Fehlermeldung = Nothing
        Me.curRechenweg_38_F.HideValueByDisabling = False
        Me.curRechenweg_38_F.IsError = False
        Me.curRechenweg_38_F.IsPflichtfeld = False
        Me.curRechenweg_38_F.IsReadOnly = True
        Me.curRechenweg_38_F.KillValueByDisabling = True
        Me.curRechenweg_38_F.Location = New System.Drawing.Point(302, 737)
        Me.curRechenweg_38_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_38_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_38_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_38_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_38_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_38_F.Name = "curRechenweg_38_F"
        Me.curRechenweg_38_F.NullByDisabled = True
        Me.curRechenweg_38_F.NumericFormat = "n2"
        Me.curRechenweg_38_F.Precision = 2
        Me.curRechenweg_38_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_38_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_38_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_38_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_38_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_38_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_38_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_38_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_38_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_38_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_38_F.Properties.AutoHeight = False
        Me.curRechenweg_38_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_38_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_38_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_38_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_38_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_38_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_38_F.Properties.ReadOnly = True
        Me.curRechenweg_38_F.Round1000 = False
        Me.curRechenweg_38_F.ShowErrorMsg = True
        Me.curRechenweg_38_F.ShowZeroValue = False
        Me.curRechenweg_38_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_38_F.TabIndex = 142
        Me.curRechenweg_38_F.TabStop = False
        '
        'curRechenweg_ZS5_F
        '
        Me.curRechenweg_ZS5_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS5_F.EditValue = ""
        Me.curRechenweg_ZS5_F.Fehlermeldung = Nothing
        Me.curRechenweg_ZS5_F.HideValueByDisabling = False
        Me.curRechenweg_ZS5_F.IsError = False
        Me.curRechenweg_ZS5_F.IsPflichtfeld = False
        Me.curRechenweg_ZS5_F.IsReadOnly = True
        Me.curRechenweg_ZS5_F.KillValueByDisabling = True
        Me.curRechenweg_ZS5_F.Location = New System.Drawing.Point(302, 705)
        Me.curRechenweg_ZS5_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_ZS5_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_ZS5_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS5_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_ZS5_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_ZS5_F.Name = "curRechenweg_ZS5_F"
        Me.curRechenweg_ZS5_F.NullByDisabled = True
        Me.curRechenweg_ZS5_F.NumericFormat = "n2"
        Me.curRechenweg_ZS5_F.Precision = 2
        Me.curRechenweg_ZS5_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_ZS5_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_ZS5_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS5_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS5_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_ZS5_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_ZS5_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_ZS5_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_ZS5_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS5_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS5_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS5_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS5_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS5_F.Properties.AutoHeight = False
        Me.curRechenweg_ZS5_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_ZS5_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS5_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS5_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS5_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS5_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS5_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS5_F.Properties.ReadOnly = True
        Me.curRechenweg_ZS5_F.Round1000 = False
        Me.curRechenweg_ZS5_F.ShowErrorMsg = True
        Me.curRechenweg_ZS5_F.ShowZeroValue = False
        Me.curRechenweg_ZS5_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_ZS5_F.TabIndex = 137
        Me.curRechenweg_ZS5_F.TabStop = False
        '
        'curRechenweg_342_F
        '
        Me.curRechenweg_342_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_342_F.EditValue = ""
        Me.curRechenweg_342_F.Fehlermeldung = Nothing
        Me.curRechenweg_342_F.HideValueByDisabling = False
        Me.curRechenweg_342_F.IsError = False
        Me.curRechenweg_342_F.IsPflichtfeld = False
        Me.curRechenweg_342_F.IsReadOnly = True
        Me.curRechenweg_342_F.KillValueByDisabling = True
        Me.curRechenweg_342_F.Location = New System.Drawing.Point(302, 545)
        Me.curRechenweg_342_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_342_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_342_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_342_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_342_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_342_F.Name = "curRechenweg_342_F"
        Me.curRechenweg_342_F.NullByDisabled = True
        Me.curRechenweg_342_F.NumericFormat = "n2"
        Me.curRechenweg_342_F.Precision = 2
        Me.curRechenweg_342_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_342_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_342_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_342_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_342_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_342_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_342_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_342_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_342_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_342_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_342_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_342_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_342_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_342_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_342_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_342_F.Properties.AutoHeight = False
        Me.curRechenweg_342_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_342_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_342_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_342_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_342_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_342_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_342_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_342_F.Properties.ReadOnly = True
        Me.curRechenweg_342_F.Round1000 = False
        Me.curRechenweg_342_F.ShowErrorMsg = True
        Me.curRechenweg_342_F.ShowZeroValue = False
        Me.curRechenweg_342_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_342_F.TabIndex = 122
        Me.curRechenweg_342_F.TabStop = False
        Me.curRechenweg_342_F.Visible = False
        '
        'curRechenweg_341_F
        '
        Me.curRechenweg_341_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_341_F.EditValue = ""
        Me.curRechenweg_341_F.Fehlermeldung = Nothing
        Me.curRechenweg_341_F.HideValueByDisabling = False
        Me.curRechenweg_341_F.IsError = False
        Me.curRechenweg_341_F.IsPflichtfeld = False
        Me.curRechenweg_341_F.IsReadOnly = True
        Me.curRechenweg_341_F.KillValueByDisabling = True
        Me.curRechenweg_341_F.Location = New System.Drawing.Point(302, 513)
        Me.curRechenweg_341_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_341_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_341_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_341_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_341_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_341_F.Name = "curRechenweg_341_F"
        Me.curRechenweg_341_F.NullByDisabled = True
        Me.curRechenweg_341_F.NumericFormat = "n2"
        Me.curRechenweg_341_F.Precision = 2
        Me.curRechenweg_341_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_341_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_341_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_341_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_341_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_341_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_341_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_341_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_341_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_341_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_341_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_341_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_341_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_341_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_341_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_341_F.Properties.AutoHeight = False
        Me.curRechenweg_341_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_341_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_341_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_341_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_341_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_341_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_341_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_341_F.Properties.ReadOnly = True
        Me.curRechenweg_341_F.Round1000 = False
        Me.curRechenweg_341_F.ShowErrorMsg = True
        Me.curRechenweg_341_F.ShowZeroValue = False
        Me.curRechenweg_341_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_341_F.TabIndex = 117
        Me.curRechenweg_341_F.TabStop = False
        Me.curRechenweg_341_F.Visible = False
        '
        'curRechenweg_B_F
        '
        Me.curRechenweg_B_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_F.EditValue = ""
        Me.curRechenweg_B_F.Fehlermeldung = Nothing
        Me.curRechenweg_B_F.HideValueByDisabling = False
        Me.curRechenweg_B_F.IsError = False
        Me.curRechenweg_B_F.IsPflichtfeld = False
        Me.curRechenweg_B_F.IsReadOnly = True
        Me.curRechenweg_B_F.KillValueByDisabling = True
        Me.curRechenweg_B_F.Location = New System.Drawing.Point(302, 353)
        Me.curRechenweg_B_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_F.Name = "curRechenweg_B_F"
        Me.curRechenweg_B_F.NullByDisabled = True
        Me.curRechenweg_B_F.NumericFormat = "n2"
        Me.curRechenweg_B_F.Precision = 2
        Me.curRechenweg_B_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_F.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_F.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_F.Properties.AutoHeight = False
        Me.curRechenweg_B_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_F.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_F.Properties.ReadOnly = True
        Me.curRechenweg_B_F.Round1000 = False
        Me.curRechenweg_B_F.ShowErrorMsg = True
        Me.curRechenweg_B_F.ShowZeroValue = False
        Me.curRechenweg_B_F.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_F.TabIndex = 92
        Me.curRechenweg_B_F.TabStop = False
        '
        'grpRechenweg3
        '
        Me.grpRechenweg3.AktivesPanel = False
        Me.grpRechenweg3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.grpRechenweg3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166,Byte),Integer), CType(CType(187,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.grpRechenweg3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg3.Appearance.Options.UseBackColor = True
        Me.grpRechenweg3.Appearance.Options.UseBorderColor = True
        Me.grpRechenweg3.Appearance.Options.UseFont = True
        Me.grpRechenweg3.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56,Byte),Integer), CType(CType(73,Byte),Integer), CType(CType(103,Byte),Integer))
        Me.grpRechenweg3.AppearanceCaption.Options.UseFont = True
        Me.grpRechenweg3.AppearanceCaption.Options.UseForeColor = True
        Me.grpRechenweg3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR46)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR47)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR48)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR49)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR50)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR51)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR40)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR41)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR42)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR43)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR44)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR45)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR34)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR39)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR28)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR33)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR22)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR23)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR24)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR25)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR26)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR27)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR16)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR18)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR19)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR20)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR21)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR15)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR14)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR13)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR12)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR11)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR10)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_GS)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_FE_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_NB_FE_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_FE_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_NB_FE_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl29)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_GL)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl28)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_GL_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_GL)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_GL)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_BU)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_Min)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl8)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl9)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl15)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl27)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Inhalt)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Brutto)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_VersSt)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_F)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_F)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F)
        Me.grpRechenweg3.Label = "3. Gesamtbeitrag Landwirtschaftliche Inhaltsversicherung"
        Me.grpRechenweg3.Location = New System.Drawing.Point(1, 1288)
        Me.grpRechenweg3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenweg3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenweg3.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenweg3.Name = "grpRechenweg3"
        Me.grpRechenweg3.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenweg3.Size = New System.Drawing.Size(944, 284)
        Me.grpRechenweg3.TabIndex = 442
        '
        'GenLabelEUR46
        '
        Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal

    End Sub

End Class
