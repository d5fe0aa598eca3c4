Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        bsCalc_ABS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ST.Properties.Appearance.Options.UseFont = True
        bsCalc_ABS_ST.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ABS_ST.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ABS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ABS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_ST.Properties.AutoHeight = False
        bsCalc_ABS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        bsCalc_ABS_ST.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ABS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_ST.Properties.EditFormat.FormatString = "c2"
        bsCalc_ABS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ABS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ABS_ST.Round1000 = False
        bsCalc_ABS_ST.ShowErrorMsg = True
        bsCalc_ABS_ST.ShowZeroValue = False
        bsCalc_ABS_ST.Size = New System.Drawing.Size(60, 25)
        bsCalc_ABS_ST.TabIndex = 11
        bsCalc_ABS_ST.Tag = "Save"
        unitCalc_ABS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        unitCalc_ABS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        unitCalc_ABS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        unitCalc_ABS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        unitCalc_ABS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        unitCalc_ABS_ST.Location = New System.Drawing.Point(764, 55)
        unitCalc_ABS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        unitCalc_ABS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        unitCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        unitCalc_ABS_ST.Name = "unitCalc_ABS_ST"
        unitCalc_ABS_ST.Size = New System.Drawing.Size(20, 16)
        unitCalc_ABS_ST.TabIndex = 12
        unitCalc_ABS_ST.Text = "‰"
        bsCalc_ABS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_LW.EditValue = ""
        bsCalc_ABS_LW.Enabled = False
        bsCalc_ABS_LW.Fehlermeldung = Nothing
        bsCalc_ABS_LW.HideValueByDisabling = True
        bsCalc_ABS_LW.IsError = False
        bsCalc_ABS_LW.IsPflichtfeld = False
        bsCalc_ABS_LW.IsReadOnly = False
        bsCalc_ABS_LW.KillValueByDisabling = False
        bsCalc_ABS_LW.Location = New System.Drawing.Point(580, 47)
        bsCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_ABS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_ABS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_ABS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_ABS_LW.Name = "bsCalc_ABS_LW"
        bsCalc_ABS_LW.NullByDisabled = True
        bsCalc_ABS_LW.NumericFormat = "n3"
        bsCalc_ABS_LW.Precision = 3
        bsCalc_ABS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_ABS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_LW.Properties.Appearance.Options.UseFont = True
        bsCalc_ABS_LW.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ABS_LW.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ABS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ABS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_LW.Properties.AutoHeight = False
        bsCalc_ABS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        bsCalc_ABS_LW.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ABS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_LW.Properties.EditFormat.FormatString = "c2"
        bsCalc_ABS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ABS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ABS_LW.Round1000 = False
        bsCalc_ABS_LW.ShowErrorMsg = True
        bsCalc_ABS_LW.ShowZeroValue = False
        bsCalc_ABS_LW.Size = New System.Drawing.Size(60, 25)
        bsCalc_ABS_LW.TabIndex = 8
        bsCalc_ABS_LW.Tag = "Save"
        unitCalc_ABS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        unitCalc_ABS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        unitCalc_ABS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        unitCalc_ABS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        unitCalc_ABS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        unitCalc_ABS_LW.Location = New System.Drawing.Point(644, 55)
        unitCalc_ABS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        unitCalc_ABS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        unitCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        unitCalc_ABS_LW.Name = "unitCalc_ABS_LW"
        unitCalc_ABS_LW.Size = New System.Drawing.Size(20, 16)
        unitCalc_ABS_LW.TabIndex = 9
        unitCalc_ABS_LW.Text = "‰"
        unitCalc_ABS_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        unitCalc_ABS_ED.Appearance.ForeColor = System.Drawing.Color.Black
        unitCalc_ABS_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        unitCalc_ABS_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        unitCalc_ABS_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        unitCalc_ABS_ED.Location = New System.Drawing.Point(524, 55)
        unitCalc_ABS_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        unitCalc_ABS_ED.LookAndFeel.UseDefaultLookAndFeel = False
        unitCalc_ABS_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        unitCalc_ABS_ED.Name = "unitCalc_ABS_ED"
        unitCalc_ABS_ED.Size = New System.Drawing.Size(20, 16)
        unitCalc_ABS_ED.TabIndex = 6
        unitCalc_ABS_ED.Text = "‰"
        unitCalc_ABS_ED.Visible = False
        bsCalc_ABS_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_ED.EditValue = ""
        bsCalc_ABS_ED.Enabled = False
        bsCalc_ABS_ED.Fehlermeldung = Nothing
        bsCalc_ABS_ED.HideValueByDisabling = True
        bsCalc_ABS_ED.IsError = False
        bsCalc_ABS_ED.IsPflichtfeld = False
        bsCalc_ABS_ED.IsReadOnly = False
        bsCalc_ABS_ED.KillValueByDisabling = False
        bsCalc_ABS_ED.Location = New System.Drawing.Point(460, 47)
        bsCalc_ABS_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_ABS_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_ABS_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_ABS_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_ABS_ED.Name = "bsCalc_ABS_ED"
        bsCalc_ABS_ED.NullByDisabled = True
        bsCalc_ABS_ED.NumericFormat = "n3"
        bsCalc_ABS_ED.Precision = 3
        bsCalc_ABS_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_ABS_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ED.Properties.Appearance.Options.UseFont = True
        bsCalc_ABS_ED.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ABS_ED.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ABS_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ABS_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ABS_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ED.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ABS_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_ED.Properties.AutoHeight = False
        bsCalc_ABS_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        bsCalc_ABS_ED.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ABS_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_ED.Properties.EditFormat.FormatString = "c2"
        bsCalc_ABS_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ABS_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ABS_ED.Round1000 = False
        bsCalc_ABS_ED.ShowErrorMsg = True
        bsCalc_ABS_ED.ShowZeroValue = False
        bsCalc_ABS_ED.Size = New System.Drawing.Size(60, 25)
        bsCalc_ABS_ED.TabIndex = 5
        bsCalc_ABS_ED.Tag = "Save"
        bsCalc_ABS_ED.Visible = False
        unitCalc_ABS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        unitCalc_ABS_F.Appearance.ForeColor = System.Drawing.Color.Black
        unitCalc_ABS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        unitCalc_ABS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        unitCalc_ABS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        unitCalc_ABS_F.Location = New System.Drawing.Point(404, 55)
        unitCalc_ABS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        unitCalc_ABS_F.LookAndFeel.UseDefaultLookAndFeel = False
        unitCalc_ABS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        unitCalc_ABS_F.Name = "unitCalc_ABS_F"
        unitCalc_ABS_F.Size = New System.Drawing.Size(19, 17)
        unitCalc_ABS_F.TabIndex = 3
        unitCalc_ABS_F.Text = "‰"
        bsCalc_ABS_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_F.EditValue = ""
        bsCalc_ABS_F.Enabled = False
        bsCalc_ABS_F.Fehlermeldung = Nothing
        bsCalc_ABS_F.HideValueByDisabling = True
        bsCalc_ABS_F.IsError = False
        bsCalc_ABS_F.IsPflichtfeld = False
        bsCalc_ABS_F.IsReadOnly = False
        bsCalc_ABS_F.KillValueByDisabling = False
        bsCalc_ABS_F.Location = New System.Drawing.Point(340, 47)
        bsCalc_ABS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_ABS_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_ABS_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ABS_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_ABS_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_ABS_F.Name = "bsCalc_ABS_F"
        bsCalc_ABS_F.NullByDisabled = True
        bsCalc_ABS_F.NumericFormat = "n3"
        bsCalc_ABS_F.Precision = 3
        bsCalc_ABS_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_ABS_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_F.Properties.Appearance.Options.UseFont = True
        bsCalc_ABS_F.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ABS_F.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ABS_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ABS_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_F.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ABS_F.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ABS_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        bsCalc_ABS_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ABS_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ABS_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        bsCalc_ABS_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ABS_F.Properties.AutoHeight = False
        bsCalc_ABS_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        bsCalc_ABS_F.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ABS_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_F.Properties.EditFormat.FormatString = "c2"
        bsCalc_ABS_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ABS_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ABS_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ABS_F.Round1000 = False
        bsCalc_ABS_F.ShowErrorMsg = True
        bsCalc_ABS_F.ShowZeroValue = False
        bsCalc_ABS_F.Size = New System.Drawing.Size(60, 25)
        bsCalc_ABS_F.TabIndex = 2
        bsCalc_ABS_F.Tag = "Save"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpCalc_1_VSU)
        Me.Controls.Add(Me.grp05cBesGefahrenFeuer)
        Me.Controls.Add(Me.grp05bBesGefahrenFeuer)
        Me.Controls.Add(Me.grpCalc_1bKlauseln)
        Me.Controls.Add(Me.grpCalc_10_Betriebsunterbrechung)
        Me.Controls.Add(Me.grpCalc_12_Nachlässe)
        Me.Controls.Add(Me.grpCalc_11_EE)
        Me.Controls.Add(Me.grpCalc_8_BesondereEinschlüsse)
        Me.Controls.Add(Me.grpCalc_4_Bruchteilrabatt)
        Me.Controls.Add(Me.grpCalc_5_Sicherungsmassnahmen)
        Me.Controls.Add(Me.grpCalc_7_ZuschlagGefahren)
        Me.Controls.Add(Me.grpCalc_2_Grundbeitragssatz)
        Me.Controls.Add(Me.grpCalc_9_SBVarianten)
        Me.Controls.Add(Me.grpCalc_3_AbweichenderGrundbeitragssatz)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "panelSparteGewerbe"
        Me.Size = New System.Drawing.Size(949, 3160)
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_1_VSU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_1_VSU.ResumeLayout(False)
        Me.grpCalc_1_VSU.PerformLayout()
        CType(Me.GenNumericEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05cBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05cBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05cBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05bBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05bBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05bBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_1bKlauseln, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_1bKlauseln.ResumeLayout(False)
        Me.grpCalc_1bKlauseln.PerformLayout()
        CType(Me.chkVSeKlauselTerror.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVSeKlausel3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeKlauselTerror, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVSeKlausel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeKlausel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVSeKlausel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeKlausel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVSeSummarisch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeKlausel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoVSeSummarisch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_10_Betriebsunterbrechung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_10_Betriebsunterbrechung.ResumeLayout(False)
        Me.grpCalc_10_Betriebsunterbrechung.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBetriebsunterbrechung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ELEM_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_F_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ST_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_LW_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ED_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_Summe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perAnteilBUanGG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBUHaftzeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBU_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBUVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perNachlassHaftzeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_12_Nachlässe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_12_Nachlässe.ResumeLayout(False)
        Me.grpCalc_12_Nachlässe.PerformLayout()
        CType(Me.curJNB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTerrorWEBU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTerrorWE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_EGN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_EGN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_EGN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_EGN_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_11_EE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_11_EE.ResumeLayout(False)
        Me.grpCalc_11_EE.PerformLayout()
        CType(Me.curCalc_EE_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCalc_8_BesondereEinschlüsse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalc_8_BesondereEinschlüsse.ResumeLayout(False)
        Me.grpCalc_8_BesondereEinschlüsse.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
