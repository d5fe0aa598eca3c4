Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel6.Location = New System.Drawing.Point(764, 87)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel6.TabIndex = 21
        Me.GenLabel6.Text = "%"
        '
        'perCalc_RiZ_ST
        '
        Me.perCalc_RiZ_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ST.EditValue = ""
        Me.perCalc_RiZ_ST.Enabled = False
        Me.perCalc_RiZ_ST.Fehlermeldung = Nothing
        Me.perCalc_RiZ_ST.HideValueByDisabling = True
        Me.perCalc_RiZ_ST.IsError = False
        Me.perCalc_RiZ_ST.IsPflichtfeld = False
        Me.perCalc_RiZ_ST.IsReadOnly = False
        Me.perCalc_RiZ_ST.KillValueByDisabling = False
        Me.perCalc_RiZ_ST.Location = New System.Drawing.Point(700, 82)
        Me.perCalc_RiZ_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_ST.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_ST.Name = "perCalc_RiZ_ST"
        Me.perCalc_RiZ_ST.NullByDisabled = True
        Me.perCalc_RiZ_ST.NumericFormat = "n2"
        Me.perCalc_RiZ_ST.Precision = 2
        Me.perCalc_RiZ_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ST.Properties.AutoHeight = False
        Me.perCalc_RiZ_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_ST.Round1000 = False
        Me.perCalc_RiZ_ST.ShowErrorMsg = True
        Me.perCalc_RiZ_ST.ShowZeroValue = False
        Me.perCalc_RiZ_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_ST.TabIndex = 20
        Me.perCalc_RiZ_ST.Tag = "Save"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel7.Location = New System.Drawing.Point(644, 87)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel7.TabIndex = 19
        Me.GenLabel7.Text = "%"
        '
        'perCalc_RiZ_LW
        '
        Me.perCalc_RiZ_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_LW.EditValue = ""
        Me.perCalc_RiZ_LW.Enabled = False
        Me.perCalc_RiZ_LW.Fehlermeldung = Nothing
        Me.perCalc_RiZ_LW.HideValueByDisabling = True
        Me.perCalc_RiZ_LW.IsError = False
        Me.perCalc_RiZ_LW.IsPflichtfeld = False
        Me.perCalc_RiZ_LW.IsReadOnly = False
        Me.perCalc_RiZ_LW.KillValueByDisabling = False
        Me.perCalc_RiZ_LW.Location = New System.Drawing.Point(580, 82)
        Me.perCalc_RiZ_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_LW.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_LW.Name = "perCalc_RiZ_LW"
        Me.perCalc_RiZ_LW.NullByDisabled = True
        Me.perCalc_RiZ_LW.NumericFormat = "n2"
        Me.perCalc_RiZ_LW.Precision = 2
        Me.perCalc_RiZ_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_LW.Properties.AutoHeight = False
        Me.perCalc_RiZ_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_LW.Round1000 = False
        Me.perCalc_RiZ_LW.ShowErrorMsg = True
        Me.perCalc_RiZ_LW.ShowZeroValue = False
        Me.perCalc_RiZ_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_LW.TabIndex = 18
        Me.perCalc_RiZ_LW.Tag = "Save"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel8.Location = New System.Drawing.Point(524, 87)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel8.TabIndex = 17
        Me.GenLabel8.Text = "%"
        '
        'perCalc_RiZ_ED
        '
        Me.perCalc_RiZ_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ED.EditValue = ""
        Me.perCalc_RiZ_ED.Enabled = False
        Me.perCalc_RiZ_ED.Fehlermeldung = Nothing
        Me.perCalc_RiZ_ED.HideValueByDisabling = True
        Me.perCalc_RiZ_ED.IsError = False
        Me.perCalc_RiZ_ED.IsPflichtfeld = False
        Me.perCalc_RiZ_ED.IsReadOnly = False
        Me.perCalc_RiZ_ED.KillValueByDisabling = False
        Me.perCalc_RiZ_ED.Location = New System.Drawing.Point(460, 82)
        Me.perCalc_RiZ_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_ED.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_ED.Name = "perCalc_RiZ_ED"
        Me.perCalc_RiZ_ED.NullByDisabled = True
        Me.perCalc_RiZ_ED.NumericFormat = "n2"
        Me.perCalc_RiZ_ED.Precision = 2
        Me.perCalc_RiZ_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ED.Properties.AutoHeight = False
        Me.perCalc_RiZ_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_ED.Round1000 = False
        Me.perCalc_RiZ_ED.ShowErrorMsg = True
        Me.perCalc_RiZ_ED.ShowZeroValue = False
        Me.perCalc_RiZ_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_ED.TabIndex = 16
        Me.perCalc_RiZ_ED.Tag = "Save"
        '
        'perCalc_RiZ_F
        '
        Me.perCalc_RiZ_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_F.EditValue = ""
        Me.perCalc_RiZ_F.Enabled = False
        Me.perCalc_RiZ_F.Fehlermeldung = Nothing
        Me.perCalc_RiZ_F.HideValueByDisabling = True
        Me.perCalc_RiZ_F.IsError = False
        Me.perCalc_RiZ_F.IsPflichtfeld = False
        Me.perCalc_RiZ_F.IsReadOnly = False
        Me.perCalc_RiZ_F.KillValueByDisabling = False
        Me.perCalc_RiZ_F.Location = New System.Drawing.Point(340, 82)
        Me.perCalc_RiZ_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_F.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_F.Name = "perCalc_RiZ_F"
        Me.perCalc_RiZ_F.NullByDisabled = True
        Me.perCalc_RiZ_F.NumericFormat = "n2"
        Me.perCalc_RiZ_F.Precision = 2
        Me.perCalc_RiZ_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_F.Properties.AutoHeight = False
        Me.perCalc_RiZ_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_F.Round1000 = False
        Me.perCalc_RiZ_F.ShowErrorMsg = True
        Me.perCalc_RiZ_F.ShowZeroValue = False
        Me.perCalc_RiZ_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_F.TabIndex = 14
        Me.perCalc_RiZ_F.Tag = "Save"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(700, 27)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl21.TabIndex = 10
        Me.LabelControl21.Text = "ST"
        Me.LabelControl21.ToolTip = "Sturm/Hagel"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(175, 153)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox12.TabIndex = 475
        Me.PictureBox12.TabStop = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(580, 27)
        Me.LabelControl22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl22.TabIndex = 7
        Me.LabelControl22.Text = "LW"
        Me.LabelControl22.ToolTip = "Leitungswasser"
        '
        'unitTerrorWEBU
        '
        Me.unitTerrorWEBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitTerrorWEBU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitTerrorWEBU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitTerrorWEBU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitTerrorWEBU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitTerrorWEBU.Location = New System.Drawing.Point(404, 252)
        Me.unitTerrorWEBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitTerrorWEBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitTerrorWEBU.Name = "unitTerrorWEBU"
        Me.unitTerrorWEBU.Size = New System.Drawing.Size(19, 17)
        Me.unitTerrorWEBU.TabIndex = 54
        Me.unitTerrorWEBU.Text = "‰"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(116, 120)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox11.TabIndex = 474
        Me.PictureBox11.TabStop = False
        '
        'unitTerrorWE
        '
        Me.unitTerrorWE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitTerrorWE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitTerrorWE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitTerrorWE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitTerrorWE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitTerrorWE.Location = New System.Drawing.Point(404, 219)
        Me.unitTerrorWE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitTerrorWE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitTerrorWE.Name = "unitTerrorWE"
        Me.unitTerrorWE.Size = New System.Drawing.Size(19, 17)
        Me.unitTerrorWE.TabIndex = 51
        Me.unitTerrorWE.Text = "‰"
        '
        'bsTerrorWEBU
        '
        Me.bsTerrorWEBU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWEBU.EditValue = ""
        Me.bsTerrorWEBU.Fehlermeldung = Nothing
        Me.bsTerrorWEBU.HideValueByDisabling = False
        Me.bsTerrorWEBU.IsError = False
        Me.bsTerrorWEBU.IsPflichtfeld = False
        Me.bsTerrorWEBU.IsReadOnly = False
        Me.bsTerrorWEBU.KillValueByDisabling = True
        Me.bsTerrorWEBU.Location = New System.Drawing.Point(340, 247)
        Me.bsTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsTerrorWEBU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTerrorWEBU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWEBU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTerrorWEBU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTerrorWEBU.Name = "bsTerrorWEBU"
        Me.bsTerrorWEBU.NullByDisabled = True
        Me.bsTerrorWEBU.NumericFormat = "n3"
        Me.bsTerrorWEBU.Precision = 3
        Me.bsTerrorWEBU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTerrorWEBU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWEBU.Properties.AutoHeight = False
        Me.bsTerrorWEBU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsTerrorWEBU.Properties.DisplayFormat.FormatString = "n2"
        Me.bsTerrorWEBU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTerrorWEBU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsTerrorWEBU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsTerrorWEBU.Round1000 = False
        Me.bsTerrorWEBU.ShowErrorMsg = True
        Me.bsTerrorWEBU.ShowZeroValue = False
        Me.bsTerrorWEBU.Size = New System.Drawing.Size(60, 25)
        Me.bsTerrorWEBU.TabIndex = 53
        Me.bsTerrorWEBU.Tag = "Save"
        '
        'lblTerrorWE
        '
        Me.lblTerrorWE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblTerrorWE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTerrorWE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTerrorWE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTerrorWE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTerrorWE.Location = New System.Drawing.Point(12, 219)
        Me.lblTerrorWE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTerrorWE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblTerrorWE.Name = "lblTerrorWE"
        Me.lblTerrorWE.Size = New System.Drawing.Size(277, 14)
        Me.lblTerrorWE.TabIndex = 49
        Me.lblTerrorWE.Text = "Wiedereinschluss Schäden durch Terrorakte"
        '
        'lblTerrorWEBU
        '
        Me.lblTerrorWEBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblTerrorWEBU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTerrorWEBU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTerrorWEBU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTerrorWEBU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTerrorWEBU.Location = New System.Drawing.Point(12, 252)
        Me.lblTerrorWEBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTerrorWEBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblTerrorWEBU.Name = "lblTerrorWEBU"
        Me.lblTerrorWEBU.Size = New System.Drawing.Size(308, 14)
        Me.lblTerrorWEBU.TabIndex = 52
        Me.lblTerrorWEBU.Text = "Wiedereinschluss Schäden durch Terrorakte (BU)"
        '
        'bsTerrorWE
        '
        Me.bsTerrorWE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWE.EditValue = ""
        Me.bsTerrorWE.Fehlermeldung = Nothing
        Me.bsTerrorWE.HideValueByDisabling = False
        Me.bsTerrorWE.IsError = False
        Me.bsTerrorWE.IsPflichtfeld = False
        Me.bsTerrorWE.IsReadOnly = False
        Me.bsTerrorWE.KillValueByDisabling = True
        Me.bsTerrorWE.Location = New System.Drawing.Point(340, 214)
        Me.bsTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsTerrorWE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTerrorWE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTerrorWE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTerrorWE.Name = "bsTerrorWE"
        Me.bsTerrorWE.NullByDisabled = True
        Me.bsTerrorWE.NumericFormat = "n3"
        Me.bsTerrorWE.Precision = 3
        Me.bsTerrorWE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTerrorWE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWE.Properties.Appearance.Options.UseFont = True
        Me.bsTerrorWE.Properties.Appearance.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsTerrorWE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
