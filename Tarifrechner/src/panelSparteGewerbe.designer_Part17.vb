Partial Class panelSparteGewerbe
	Inherits System.Windows.Forms.UserControl

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart17()

        Me.perCalc_EGN_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_EGN_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_EGN_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_EGN_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_EGN_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_EGN_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_LW.Properties.AutoHeight = False
        Me.perCalc_EGN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_EGN_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_EGN_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_EGN_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_EGN_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_EGN_LW.Properties.ReadOnly = True
        Me.perCalc_EGN_LW.Round1000 = False
        Me.perCalc_EGN_LW.ShowErrorMsg = True
        Me.perCalc_EGN_LW.ShowZeroValue = False
        Me.perCalc_EGN_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_EGN_LW.TabIndex = 36
        Me.perCalc_EGN_LW.TabStop = False
        '
        'unitCalc_EGN_ED
        '
        Me.unitCalc_EGN_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_EGN_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_EGN_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_EGN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_EGN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_EGN_ED.Location = New System.Drawing.Point(524, 153)
        Me.unitCalc_EGN_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_EGN_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_EGN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_EGN_ED.Name = "unitCalc_EGN_ED"
        Me.unitCalc_EGN_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_EGN_ED.TabIndex = 35
        Me.unitCalc_EGN_ED.Text = "%"
        '
        'perCalc_EGN_ED
        '
        Me.perCalc_EGN_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_ED.EditValue = ""
        Me.perCalc_EGN_ED.Fehlermeldung = Nothing
        Me.perCalc_EGN_ED.HideValueByDisabling = False
        Me.perCalc_EGN_ED.IsError = False
        Me.perCalc_EGN_ED.IsPflichtfeld = False
        Me.perCalc_EGN_ED.IsReadOnly = True
        Me.perCalc_EGN_ED.KillValueByDisabling = True
        Me.perCalc_EGN_ED.Location = New System.Drawing.Point(460, 148)
        Me.perCalc_EGN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_EGN_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_EGN_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_EGN_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_EGN_ED.Name = "perCalc_EGN_ED"
        Me.perCalc_EGN_ED.NullByDisabled = True
        Me.perCalc_EGN_ED.NumericFormat = "n0"
        Me.perCalc_EGN_ED.Precision = 0
        Me.perCalc_EGN_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_EGN_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_EGN_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_EGN_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_EGN_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_EGN_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_EGN_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_EGN_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_EGN_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_ED.Properties.AutoHeight = False
        Me.perCalc_EGN_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_EGN_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_EGN_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_EGN_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_EGN_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_EGN_ED.Properties.ReadOnly = True
        Me.perCalc_EGN_ED.Round1000 = False
        Me.perCalc_EGN_ED.ShowErrorMsg = True
        Me.perCalc_EGN_ED.ShowZeroValue = False
        Me.perCalc_EGN_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_EGN_ED.TabIndex = 34
        Me.perCalc_EGN_ED.TabStop = False
        '
        'perCalc_EGN_F
        '
        Me.perCalc_EGN_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_F.EditValue = ""
        Me.perCalc_EGN_F.Fehlermeldung = Nothing
        Me.perCalc_EGN_F.HideValueByDisabling = False
        Me.perCalc_EGN_F.IsError = False
        Me.perCalc_EGN_F.IsPflichtfeld = False
        Me.perCalc_EGN_F.IsReadOnly = True
        Me.perCalc_EGN_F.KillValueByDisabling = True
        Me.perCalc_EGN_F.Location = New System.Drawing.Point(340, 148)
        Me.perCalc_EGN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_EGN_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_EGN_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_EGN_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_EGN_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_EGN_F.Name = "perCalc_EGN_F"
        Me.perCalc_EGN_F.NullByDisabled = True
        Me.perCalc_EGN_F.NumericFormat = "n0"
        Me.perCalc_EGN_F.Precision = 0
        Me.perCalc_EGN_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_EGN_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_EGN_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_EGN_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_EGN_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_EGN_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_EGN_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_EGN_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_EGN_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_EGN_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_EGN_F.Properties.AutoHeight = False
        Me.perCalc_EGN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_EGN_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_EGN_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_EGN_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_EGN_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_EGN_F.Properties.ReadOnly = True
        Me.perCalc_EGN_F.Round1000 = False
        Me.perCalc_EGN_F.ShowErrorMsg = True
        Me.perCalc_EGN_F.ShowZeroValue = False
        Me.perCalc_EGN_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_EGN_F.TabIndex = 32
        Me.perCalc_EGN_F.TabStop = False
        '
        'unitCalc_BN_F
        '
        Me.unitCalc_BN_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BN_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BN_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BN_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_BN_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_BN_F.Location = New System.Drawing.Point(404, 120)
        Me.unitCalc_BN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_BN_F.Name = "unitCalc_BN_F"
        Me.unitCalc_BN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BN_F.TabIndex = 24
        Me.unitCalc_BN_F.Text = "%"
        '
        'unitCalc_BN_ST
        '
        Me.unitCalc_BN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_BN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_BN_ST.Location = New System.Drawing.Point(764, 120)
        Me.unitCalc_BN_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BN_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_BN_ST.Name = "unitCalc_BN_ST"
        Me.unitCalc_BN_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BN_ST.TabIndex = 30
        Me.unitCalc_BN_ST.Text = "%"
        '
        'lblBündelnachlass
        '
        Me.lblBündelnachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBündelnachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBündelnachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBündelnachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBündelnachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBündelnachlass.Location = New System.Drawing.Point(13, 120)
        Me.lblBündelnachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBündelnachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBündelnachlass.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBündelnachlass.Name = "lblBündelnachlass"
        Me.lblBündelnachlass.Size = New System.Drawing.Size(98, 14)
        Me.lblBündelnachlass.TabIndex = 22
        Me.lblBündelnachlass.Text = "Bündelnachlass"
        '
        'perCalc_BN_ST
        '
        Me.perCalc_BN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_ST.EditValue = ""
        Me.perCalc_BN_ST.Fehlermeldung = Nothing
        Me.perCalc_BN_ST.HideValueByDisabling = False
        Me.perCalc_BN_ST.IsError = False
        Me.perCalc_BN_ST.IsPflichtfeld = False
        Me.perCalc_BN_ST.IsReadOnly = True
        Me.perCalc_BN_ST.KillValueByDisabling = True
        Me.perCalc_BN_ST.Location = New System.Drawing.Point(700, 115)
        Me.perCalc_BN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BN_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BN_ST.Name = "perCalc_BN_ST"
        Me.perCalc_BN_ST.NullByDisabled = True
        Me.perCalc_BN_ST.NumericFormat = "n0"
        Me.perCalc_BN_ST.Precision = 0
        Me.perCalc_BN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BN_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BN_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_ST.Properties.AutoHeight = False
        Me.perCalc_BN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_BN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BN_ST.Properties.ReadOnly = True
        Me.perCalc_BN_ST.Round1000 = False
        Me.perCalc_BN_ST.ShowErrorMsg = True
        Me.perCalc_BN_ST.ShowZeroValue = False
        Me.perCalc_BN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BN_ST.TabIndex = 29
        Me.perCalc_BN_ST.TabStop = False
        '
        'unitCalc_BN_LW
        '
        Me.unitCalc_BN_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BN_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BN_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_BN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_BN_LW.Location = New System.Drawing.Point(644, 120)
        Me.unitCalc_BN_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BN_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_BN_LW.Name = "unitCalc_BN_LW"
        Me.unitCalc_BN_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BN_LW.TabIndex = 28
        Me.unitCalc_BN_LW.Text = "%"
        '
        'perCalc_BN_LW
        '
        Me.perCalc_BN_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_LW.EditValue = ""
        Me.perCalc_BN_LW.Fehlermeldung = Nothing
        Me.perCalc_BN_LW.HideValueByDisabling = False
        Me.perCalc_BN_LW.IsError = False
        Me.perCalc_BN_LW.IsPflichtfeld = False
        Me.perCalc_BN_LW.IsReadOnly = True
        Me.perCalc_BN_LW.KillValueByDisabling = True
        Me.perCalc_BN_LW.Location = New System.Drawing.Point(580, 115)
        Me.perCalc_BN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BN_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BN_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BN_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BN_LW.Name = "perCalc_BN_LW"
        Me.perCalc_BN_LW.NullByDisabled = True
        Me.perCalc_BN_LW.NumericFormat = "n0"
        Me.perCalc_BN_LW.Precision = 0
        Me.perCalc_BN_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BN_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BN_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BN_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BN_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BN_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BN_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BN_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BN_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_LW.Properties.AutoHeight = False
        Me.perCalc_BN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_BN_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BN_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BN_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BN_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BN_LW.Properties.ReadOnly = True
        Me.perCalc_BN_LW.Round1000 = False
        Me.perCalc_BN_LW.ShowErrorMsg = True
        Me.perCalc_BN_LW.ShowZeroValue = False
        Me.perCalc_BN_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BN_LW.TabIndex = 27
        Me.perCalc_BN_LW.TabStop = False
        '
        'unitCalc_BN_ED
        '
        Me.unitCalc_BN_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_BN_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_BN_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_BN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_BN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_BN_ED.Location = New System.Drawing.Point(524, 120)
        Me.unitCalc_BN_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_BN_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_BN_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_BN_ED.Name = "unitCalc_BN_ED"
        Me.unitCalc_BN_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_BN_ED.TabIndex = 26
        Me.unitCalc_BN_ED.Text = "%"
        '
        'grpCalc_11_EE
        '
        Me.grpCalc_11_EE.AktivesPanel = False
        Me.grpCalc_11_EE.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_11_EE.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_11_EE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_11_EE.Appearance.Options.UseBackColor = True
        Me.grpCalc_11_EE.Appearance.Options.UseBorderColor = True
        Me.grpCalc_11_EE.Appearance.Options.UseFont = True
        Me.grpCalc_11_EE.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_11_EE.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_11_EE.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_11_EE.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_11_EE.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_BU_ST)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR15)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR14)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR13)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR12)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR11)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR10)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR9)
        Me.grpCalc_11_EE.Controls.Add(Me.GenLabelEUR8)
        Me.grpCalc_11_EE.Controls.Add(Me.chkPauschaldeklaration)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_BU_F)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_BU_LW)
        Me.grpCalc_11_EE.Controls.Add(Me.LabelControl4)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_BU_ED)
        Me.grpCalc_11_EE.Controls.Add(Me.lblCalc_EE_ST)
        Me.grpCalc_11_EE.Controls.Add(Me.lblCalc_EE_LW)
        Me.grpCalc_11_EE.Controls.Add(Me.lblCalc_EE_ED)
        Me.grpCalc_11_EE.Controls.Add(Me.lblCalc_EE_F)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_ST)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_F)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_LW)
        Me.grpCalc_11_EE.Controls.Add(Me.lblBeitragsfreieEinschlüsse)
        Me.grpCalc_11_EE.Controls.Add(Me.curCalc_EE_ED)
        Me.grpCalc_11_EE.Label = "Erhöhung Entschädigungsgrenzen/beitragsfreien Einschlüsse gem. Angaben auf Karteikarte ""Pauschaldeklaration"" (gemäß Ziffer 3.8)"
        Me.grpCalc_11_EE.Location = New System.Drawing.Point(0, 2677)
        Me.grpCalc_11_EE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_11_EE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_11_EE.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_11_EE.Name = "grpCalc_11_EE"
        Me.grpCalc_11_EE.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_11_EE.Size = New System.Drawing.Size(944, 121)
        Me.grpCalc_11_EE.TabIndex = 12
        Me.grpCalc_11_EE.UseDisabledStatePainter = False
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
        Me.curCalc_EE_BU_ST.Location = New System.Drawing.Point(700, 81)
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
    End Sub

End Class
