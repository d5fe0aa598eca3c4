Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'unitCalc_DN_LW
        '
        Me.unitCalc_DN_LW.Name = "unitCalc_DN_LW"
        Me.unitCalc_DN_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_LW.TabIndex = 46
        Me.unitCalc_DN_LW.Text = "%"
        '
        'perCalc_DN_LW
        '
        Me.perCalc_DN_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_LW.EditValue = ""
        Me.perCalc_DN_LW.Fehlermeldung = Nothing
        Me.perCalc_DN_LW.HideValueByDisabling = False
        Me.perCalc_DN_LW.IsError = False
        Me.perCalc_DN_LW.IsPflichtfeld = False
        Me.perCalc_DN_LW.IsReadOnly = True
        Me.perCalc_DN_LW.KillValueByDisabling = True
        Me.perCalc_DN_LW.Location = New System.Drawing.Point(500, 115)
        Me.perCalc_DN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_DN_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_DN_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_DN_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_DN_LW.Name = "perCalc_DN_LW"
        Me.perCalc_DN_LW.NullByDisabled = True
        Me.perCalc_DN_LW.NumericFormat = "n0"
        Me.perCalc_DN_LW.Precision = 0
        Me.perCalc_DN_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_DN_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_DN_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_DN_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_DN_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_DN_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_DN_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_DN_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_DN_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_LW.Properties.AutoHeight = False
        Me.perCalc_DN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_DN_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_DN_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_DN_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_DN_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_DN_LW.Properties.ReadOnly = True
        Me.perCalc_DN_LW.Round1000 = False
        Me.perCalc_DN_LW.ShowErrorMsg = True
        Me.perCalc_DN_LW.ShowZeroValue = False
        Me.perCalc_DN_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_DN_LW.TabIndex = 45
        Me.perCalc_DN_LW.TabStop = False
        '
        'unitCalc_DN_ED
        '
        Me.unitCalc_DN_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_DN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_DN_ED.Location = New System.Drawing.Point(444, 120)
        Me.unitCalc_DN_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_DN_ED.Name = "unitCalc_DN_ED"
        Me.unitCalc_DN_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_ED.TabIndex = 44
        Me.unitCalc_DN_ED.Text = "%"
        '
        'perCalc_DN_ED
        '
        Me.perCalc_DN_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ED.EditValue = ""
        Me.perCalc_DN_ED.Fehlermeldung = Nothing
        Me.perCalc_DN_ED.HideValueByDisabling = False
        Me.perCalc_DN_ED.IsError = False
        Me.perCalc_DN_ED.IsPflichtfeld = False
        Me.perCalc_DN_ED.IsReadOnly = True
        Me.perCalc_DN_ED.KillValueByDisabling = True
        Me.perCalc_DN_ED.Location = New System.Drawing.Point(380, 115)
        Me.perCalc_DN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_DN_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_DN_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_DN_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_DN_ED.Name = "perCalc_DN_ED"
        Me.perCalc_DN_ED.NullByDisabled = True
        Me.perCalc_DN_ED.NumericFormat = "n0"
        Me.perCalc_DN_ED.Precision = 0
        Me.perCalc_DN_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_DN_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_DN_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_DN_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_DN_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_DN_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_DN_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_DN_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_DN_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ED.Properties.AutoHeight = False
        Me.perCalc_DN_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_DN_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_DN_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_DN_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_DN_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_DN_ED.Properties.ReadOnly = True
        Me.perCalc_DN_ED.Round1000 = False
        Me.perCalc_DN_ED.ShowErrorMsg = True
        Me.perCalc_DN_ED.ShowZeroValue = False
        Me.perCalc_DN_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_DN_ED.TabIndex = 43
        Me.perCalc_DN_ED.TabStop = False
        '
        'unitCalc_SN_ST
        '
        Me.unitCalc_SN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_SN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_SN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_SN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_SN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_SN_ST.Location = New System.Drawing.Point(684, 54)
        Me.unitCalc_SN_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_SN_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_SN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_SN_ST.Name = "unitCalc_SN_ST"
        Me.unitCalc_SN_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_SN_ST.TabIndex = 12
        Me.unitCalc_SN_ST.Text = "%"
        '
        'perCalc_SN_ST
        '
        Me.perCalc_SN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_ST.EditValue = ""
        Me.perCalc_SN_ST.Fehlermeldung = Nothing
        Me.perCalc_SN_ST.HideValueByDisabling = True
        Me.perCalc_SN_ST.IsError = False
        Me.perCalc_SN_ST.IsPflichtfeld = False
        Me.perCalc_SN_ST.IsReadOnly = False
        Me.perCalc_SN_ST.KillValueByDisabling = False
        Me.perCalc_SN_ST.Location = New System.Drawing.Point(620, 49)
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
        Me.unitCalc_SN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_SN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_SN_LW.Location = New System.Drawing.Point(564, 54)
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
        Me.perCalc_SN_LW.Fehlermeldung = Nothing
        Me.perCalc_SN_LW.HideValueByDisabling = True
        Me.perCalc_SN_LW.IsError = False
        Me.perCalc_SN_LW.IsPflichtfeld = False
        Me.perCalc_SN_LW.IsReadOnly = False
        Me.perCalc_SN_LW.KillValueByDisabling = False
        Me.perCalc_SN_LW.Location = New System.Drawing.Point(500, 49)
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
        Me.unitCalc_SN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_SN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_SN_ED.Location = New System.Drawing.Point(444, 54)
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
        Me.perCalc_SN_ED.Fehlermeldung = Nothing
        Me.perCalc_SN_ED.HideValueByDisabling = True
        Me.perCalc_SN_ED.IsError = False
        Me.perCalc_SN_ED.IsPflichtfeld = False
        Me.perCalc_SN_ED.IsReadOnly = False
        Me.perCalc_SN_ED.KillValueByDisabling = False
        Me.perCalc_SN_ED.Location = New System.Drawing.Point(380, 49)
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
        'grp11_EE
        '
        Me.grp11_EE.AktivesPanel = False
        Me.grp11_EE.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp11_EE.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp11_EE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp11_EE.Appearance.Options.UseBackColor = True
        Me.grp11_EE.Appearance.Options.UseBorderColor = True
        Me.grp11_EE.Appearance.Options.UseFont = True
        Me.grp11_EE.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp11_EE.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp11_EE.AppearanceCaption.Options.UseFont = True
        Me.grp11_EE.AppearanceCaption.Options.UseForeColor = True
        Me.grp11_EE.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_BU_ST)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR15)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR14)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR13)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR12)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR11)
        Me.grp11_EE.Controls.Add(Me.GenLabelEUR10)
        Me.grp11_EE.Controls.Add(Me.chkPauschaldeklaration)
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_BU_LW)
        Me.grp11_EE.Controls.Add(Me.LabelControl4)
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_BU_ED)
        Me.grp11_EE.Controls.Add(Me.lblCalc_EE_ST)
        Me.grp11_EE.Controls.Add(Me.lblCalc_EE_LW)
        Me.grp11_EE.Controls.Add(Me.lblCalc_EE_ED)
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_ST)
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_LW)
        Me.grp11_EE.Controls.Add(Me.lblBeitragsfreieEinschlüsse)
        Me.grp11_EE.Controls.Add(Me.curCalc_EE_ED)
        Me.grp11_EE.Label = "Erhöhung Entschädigungsgrenzen/beitragsfreien Einschlüsse gem. Angaben auf Karteika" & _
            "rte ""Pauschaldeklaration"" (gemäß Ziffer 3.8)"
        Me.grp11_EE.Location = New System.Drawing.Point(0, 1298)
        Me.grp11_EE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp11_EE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp11_EE.Margin = New System.Windows.Forms.Padding(5)
        Me.grp11_EE.Name = "grp11_EE"
        Me.grp11_EE.Padding = New System.Windows.Forms.Padding(5)
        Me.grp11_EE.Size = New System.Drawing.Size(944, 121)
        Me.grp11_EE.TabIndex = 20
        Me.grp11_EE.UseDisabledStatePainter = False
        Me.grp11_EE.Visible = False
        '
        'curCalc_EE_BU_ST
        '
        Me.curCalc_EE_BU_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_ST.EditValue = ""
        Me.curCalc_EE_BU_ST.Fehlermeldung = Nothing
        Me.curCalc_EE_BU_ST.HideValueByDisabling = False
        Me.curCalc_EE_BU_ST.IsError = False
        Me.curCalc_EE_BU_ST.IsPflichtfeld = False
        Me.curCalc_EE_BU_ST.IsReadOnly = True
        Me.curCalc_EE_BU_ST.KillValueByDisabling = True
        Me.curCalc_EE_BU_ST.Location = New System.Drawing.Point(620, 81)
        Me.curCalc_EE_BU_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_BU_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_BU_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_BU_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_BU_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_BU_ST.Name = "curCalc_EE_BU_ST"
        Me.curCalc_EE_BU_ST.NullByDisabled = True
        Me.curCalc_EE_BU_ST.NumericFormat = "n2"
        Me.curCalc_EE_BU_ST.Precision = 2
        Me.curCalc_EE_BU_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_BU_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_BU_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_BU_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_BU_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_BU_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_BU_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_BU_ST.Properties.AutoHeight = False
        Me.curCalc_EE_BU_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_BU_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_BU_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_BU_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_BU_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_BU_ST.Properties.ReadOnly = True
        Me.curCalc_EE_BU_ST.Round1000 = False
        Me.curCalc_EE_BU_ST.ShowErrorMsg = True
        Me.curCalc_EE_BU_ST.ShowZeroValue = False
    End Sub

End Class
