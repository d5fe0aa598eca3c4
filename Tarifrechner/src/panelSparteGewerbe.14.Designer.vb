Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'perCalc_SN_ST
        '
        Me.perCalc_SN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_SN_ST.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_SN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_SN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_SN_ST.Name = "perCalc_SN_ST"
        Me.perCalc_SN_ST.NullByDisabled = True
        Me.perCalc_SN_ST.NumericFormat = "n2"
        Me.perCalc_SN_ST.Precision = 2
        Me.perCalc_SN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_SN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_SN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_SN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_SN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_SN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_SN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_ST.Properties.AutoHeight = False
        Me.perCalc_SN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_SN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_SN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_SN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_SN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_SN_ST.Round1000 = False
        Me.perCalc_SN_ST.ShowErrorMsg = True
        Me.perCalc_SN_ST.ShowZeroValue = False
        Me.perCalc_SN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_SN_ST.TabIndex = 11
        Me.perCalc_SN_ST.Tag = "Save"
        '
        'unitCalc_SN_LW
        '
        Me.unitCalc_SN_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_SN_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_SN_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_SN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_SN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_SN_LW.Location = New System.Drawing.Point(644, 54)
        Me.unitCalc_SN_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_SN_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_SN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_SN_LW.Name = "unitCalc_SN_LW"
        Me.unitCalc_SN_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_SN_LW.TabIndex = 9
        Me.unitCalc_SN_LW.Text = "%"
        '
        'perCalc_SN_LW
        '
        Me.perCalc_SN_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_LW.EditValue = ""
        Me.perCalc_SN_LW.Enabled = False
        Me.perCalc_SN_LW.Fehlermeldung = Nothing
        Me.perCalc_SN_LW.HideValueByDisabling = True
        Me.perCalc_SN_LW.IsError = False
        Me.perCalc_SN_LW.IsPflichtfeld = False
        Me.perCalc_SN_LW.IsReadOnly = False
        Me.perCalc_SN_LW.KillValueByDisabling = False
        Me.perCalc_SN_LW.Location = New System.Drawing.Point(580, 49)
        Me.perCalc_SN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_SN_LW.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_SN_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_SN_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_SN_LW.Name = "perCalc_SN_LW"
        Me.perCalc_SN_LW.NullByDisabled = True
        Me.perCalc_SN_LW.NumericFormat = "n2"
        Me.perCalc_SN_LW.Precision = 2
        Me.perCalc_SN_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_SN_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_SN_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_SN_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_SN_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_SN_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_SN_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_LW.Properties.AutoHeight = False
        Me.perCalc_SN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_SN_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_SN_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_SN_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_SN_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_SN_LW.Round1000 = False
        Me.perCalc_SN_LW.ShowErrorMsg = True
        Me.perCalc_SN_LW.ShowZeroValue = False
        Me.perCalc_SN_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_SN_LW.TabIndex = 8
        Me.perCalc_SN_LW.Tag = "Save"
        '
        'unitCalc_SN_ED
        '
        Me.unitCalc_SN_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_SN_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_SN_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_SN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_SN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_SN_ED.Location = New System.Drawing.Point(524, 54)
        Me.unitCalc_SN_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_SN_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_SN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_SN_ED.Name = "unitCalc_SN_ED"
        Me.unitCalc_SN_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_SN_ED.TabIndex = 6
        Me.unitCalc_SN_ED.Text = "%"
        '
        'perCalc_SN_ED
        '
        Me.perCalc_SN_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_ED.EditValue = ""
        Me.perCalc_SN_ED.Enabled = False
        Me.perCalc_SN_ED.Fehlermeldung = Nothing
        Me.perCalc_SN_ED.HideValueByDisabling = True
        Me.perCalc_SN_ED.IsError = False
        Me.perCalc_SN_ED.IsPflichtfeld = False
        Me.perCalc_SN_ED.IsReadOnly = False
        Me.perCalc_SN_ED.KillValueByDisabling = False
        Me.perCalc_SN_ED.Location = New System.Drawing.Point(460, 49)
        Me.perCalc_SN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_SN_ED.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_SN_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_SN_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_SN_ED.Name = "perCalc_SN_ED"
        Me.perCalc_SN_ED.NullByDisabled = True
        Me.perCalc_SN_ED.NumericFormat = "n2"
        Me.perCalc_SN_ED.Precision = 2
        Me.perCalc_SN_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_SN_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_SN_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_SN_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_SN_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_SN_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_SN_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_ED.Properties.AutoHeight = False
        Me.perCalc_SN_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_SN_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_SN_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_SN_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_SN_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_SN_ED.Round1000 = False
        Me.perCalc_SN_ED.ShowErrorMsg = True
        Me.perCalc_SN_ED.ShowZeroValue = False
        Me.perCalc_SN_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_SN_ED.TabIndex = 5
        Me.perCalc_SN_ED.Tag = "Save"
        '
        'perCalc_SN_F
        '
        Me.perCalc_SN_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_F.EditValue = ""
        Me.perCalc_SN_F.Enabled = False
        Me.perCalc_SN_F.Fehlermeldung = Nothing
        Me.perCalc_SN_F.HideValueByDisabling = True
        Me.perCalc_SN_F.IsError = False
        Me.perCalc_SN_F.IsPflichtfeld = False
        Me.perCalc_SN_F.IsReadOnly = False
        Me.perCalc_SN_F.KillValueByDisabling = False
        Me.perCalc_SN_F.Location = New System.Drawing.Point(340, 49)
        Me.perCalc_SN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_SN_F.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_SN_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_SN_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_SN_F.Name = "perCalc_SN_F"
        Me.perCalc_SN_F.NullByDisabled = True
        Me.perCalc_SN_F.NumericFormat = "n2"
        Me.perCalc_SN_F.Precision = 2
        Me.perCalc_SN_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_SN_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_SN_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_F.Properties.AutoHeight = False
        Me.perCalc_SN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_SN_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_SN_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_SN_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_SN_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_SN_F.Round1000 = False
        Me.perCalc_SN_F.ShowErrorMsg = True
        Me.perCalc_SN_F.ShowZeroValue = False
        Me.perCalc_SN_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_SN_F.TabIndex = 2
        Me.perCalc_SN_F.Tag = "Save"
        '
        'perCalc_BN_ED
        '
        Me.perCalc_BN_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_ED.EditValue = ""
        Me.perCalc_BN_ED.Fehlermeldung = Nothing
        Me.perCalc_BN_ED.HideValueByDisabling = False
        Me.perCalc_BN_ED.IsError = False
        Me.perCalc_BN_ED.IsPflichtfeld = False
        Me.perCalc_BN_ED.IsReadOnly = True
        Me.perCalc_BN_ED.KillValueByDisabling = True
        Me.perCalc_BN_ED.Location = New System.Drawing.Point(460, 115)
        Me.perCalc_BN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BN_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BN_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BN_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BN_ED.Name = "perCalc_BN_ED"
        Me.perCalc_BN_ED.NullByDisabled = True
        Me.perCalc_BN_ED.NumericFormat = "n0"
        Me.perCalc_BN_ED.Precision = 0
        Me.perCalc_BN_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BN_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BN_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BN_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BN_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BN_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BN_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BN_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BN_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_ED.Properties.AutoHeight = False
        Me.perCalc_BN_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_BN_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BN_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BN_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BN_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BN_ED.Properties.ReadOnly = True
        Me.perCalc_BN_ED.Round1000 = False
        Me.perCalc_BN_ED.ShowErrorMsg = True
        Me.perCalc_BN_ED.ShowZeroValue = False
        Me.perCalc_BN_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BN_ED.TabIndex = 25
        Me.perCalc_BN_ED.TabStop = False
        '
        'lblExistengruendernachlass
        '
        Me.lblExistengruendernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblExistengruendernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblExistengruendernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblExistengruendernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblExistengruendernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblExistengruendernachlass.Location = New System.Drawing.Point(12, 153)
        Me.lblExistengruendernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblExistengruendernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExistengruendernachlass.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblExistengruendernachlass.Name = "lblExistengruendernachlass"
        Me.lblExistengruendernachlass.Size = New System.Drawing.Size(158, 14)
        Me.lblExistengruendernachlass.TabIndex = 31
        Me.lblExistengruendernachlass.Text = "Existenzgründernachlass"
        '
        'unitCalc_EGN_F
        '
        Me.unitCalc_EGN_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_EGN_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_EGN_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_EGN_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_EGN_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_EGN_F.Location = New System.Drawing.Point(404, 153)
        Me.unitCalc_EGN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_EGN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_EGN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_EGN_F.Name = "unitCalc_EGN_F"
        Me.unitCalc_EGN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_EGN_F.TabIndex = 33
        Me.unitCalc_EGN_F.Text = "%"
        '
        'unitCalc_EGN_ST
        '
        Me.unitCalc_EGN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_EGN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_EGN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_EGN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_EGN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_EGN_ST.Location = New System.Drawing.Point(764, 153)
        Me.unitCalc_EGN_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_EGN_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_EGN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_EGN_ST.Name = "unitCalc_EGN_ST"
        Me.unitCalc_EGN_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_EGN_ST.TabIndex = 39
        Me.unitCalc_EGN_ST.Text = "%"
        '
        'perCalc_EGN_ST
        '
        Me.perCalc_EGN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_ST.EditValue = ""
        Me.perCalc_EGN_ST.Fehlermeldung = Nothing
        Me.perCalc_EGN_ST.HideValueByDisabling = False
        Me.perCalc_EGN_ST.IsError = False
        Me.perCalc_EGN_ST.IsPflichtfeld = False
        Me.perCalc_EGN_ST.IsReadOnly = True
        Me.perCalc_EGN_ST.KillValueByDisabling = True
        Me.perCalc_EGN_ST.Location = New System.Drawing.Point(700, 148)
        Me.perCalc_EGN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_EGN_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_EGN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_EGN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_EGN_ST.Name = "perCalc_EGN_ST"
        Me.perCalc_EGN_ST.NullByDisabled = True
        Me.perCalc_EGN_ST.NumericFormat = "n0"
        Me.perCalc_EGN_ST.Precision = 0
        Me.perCalc_EGN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_EGN_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_EGN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_EGN_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_EGN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_EGN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_EGN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_EGN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_EGN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_ST.Properties.AutoHeight = False
        Me.perCalc_EGN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_EGN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_EGN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_EGN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_EGN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_EGN_ST.Properties.ReadOnly = True
        Me.perCalc_EGN_ST.Round1000 = False
        Me.perCalc_EGN_ST.ShowErrorMsg = True
        Me.perCalc_EGN_ST.ShowZeroValue = False
        Me.perCalc_EGN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_EGN_ST.TabIndex = 38
        Me.perCalc_EGN_ST.TabStop = False
        '
        'unitCalc_EGN_LW
        '
        Me.unitCalc_EGN_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_EGN_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_EGN_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_EGN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_EGN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_EGN_LW.Location = New System.Drawing.Point(644, 153)
        Me.unitCalc_EGN_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_EGN_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_EGN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_EGN_LW.Name = "unitCalc_EGN_LW"
        Me.unitCalc_EGN_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_EGN_LW.TabIndex = 37
        Me.unitCalc_EGN_LW.Text = "%"
        '
        'perCalc_EGN_LW
        '
        Me.perCalc_EGN_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_LW.EditValue = ""
        Me.perCalc_EGN_LW.Fehlermeldung = Nothing
        Me.perCalc_EGN_LW.HideValueByDisabling = False
        Me.perCalc_EGN_LW.IsError = False
        Me.perCalc_EGN_LW.IsPflichtfeld = False
        Me.perCalc_EGN_LW.IsReadOnly = True
        Me.perCalc_EGN_LW.KillValueByDisabling = True
        Me.perCalc_EGN_LW.Location = New System.Drawing.Point(580, 148)
        Me.perCalc_EGN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_EGN_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_EGN_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_EGN_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_EGN_LW.Name = "perCalc_EGN_LW"
        Me.perCalc_EGN_LW.NullByDisabled = True
        Me.perCalc_EGN_LW.NumericFormat = "n0"
        Me.perCalc_EGN_LW.Precision = 0
        Me.perCalc_EGN_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_EGN_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_EGN_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_LW.Properties.Appearance.Options.UseBackColor = True
    End Sub
End Class
