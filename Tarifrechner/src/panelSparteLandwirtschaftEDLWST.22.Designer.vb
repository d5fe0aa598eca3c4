Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'perCalc_Zuschlag6_LW
        '
        Me.perCalc_Zuschlag6_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag6_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag6_LW.Name = "perCalc_Zuschlag6_LW"
        Me.perCalc_Zuschlag6_LW.NullByDisabled = True
        Me.perCalc_Zuschlag6_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag6_LW.Precision = 1
        Me.perCalc_Zuschlag6_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag6_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag6_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag6_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag6_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag6_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag6_LW.Round1000 = False
        Me.perCalc_Zuschlag6_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag6_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag6_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag6_LW.TabIndex = 36
        Me.perCalc_Zuschlag6_LW.Tag = "Save"
        '
        'unitCalc_Zuschlag3_LW
        '
        Me.unitCalc_Zuschlag3_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag3_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag3_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag3_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag3_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag3_LW.Location = New System.Drawing.Point(564, 84)
        Me.unitCalc_Zuschlag3_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag3_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag3_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag3_LW.Name = "unitCalc_Zuschlag3_LW"
        Me.unitCalc_Zuschlag3_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag3_LW.TabIndex = 22
        Me.unitCalc_Zuschlag3_LW.Text = "%"
        '
        'perCalc_Zuschlag3_LW
        '
        Me.perCalc_Zuschlag3_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_LW.EditValue = ""
        Me.perCalc_Zuschlag3_LW.Enabled = False
        Me.perCalc_Zuschlag3_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag3_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag3_LW.IsError = False
        Me.perCalc_Zuschlag3_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag3_LW.IsReadOnly = False
        Me.perCalc_Zuschlag3_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag3_LW.Location = New System.Drawing.Point(500, 79)
        Me.perCalc_Zuschlag3_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag3_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag3_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag3_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag3_LW.Name = "perCalc_Zuschlag3_LW"
        Me.perCalc_Zuschlag3_LW.NullByDisabled = True
        Me.perCalc_Zuschlag3_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag3_LW.Precision = 1
        Me.perCalc_Zuschlag3_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag3_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag3_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag3_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag3_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag3_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag3_LW.Round1000 = False
        Me.perCalc_Zuschlag3_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag3_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag3_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag3_LW.TabIndex = 21
        Me.perCalc_Zuschlag3_LW.Tag = "Save"
        '
        'unitCalc_Zuschlag2_LW
        '
        Me.unitCalc_Zuschlag2_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag2_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag2_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag2_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag2_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag2_LW.Location = New System.Drawing.Point(564, 52)
        Me.unitCalc_Zuschlag2_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag2_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag2_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag2_LW.Name = "unitCalc_Zuschlag2_LW"
        Me.unitCalc_Zuschlag2_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag2_LW.TabIndex = 13
        Me.unitCalc_Zuschlag2_LW.Text = "%"
        '
        'perCalc_Zuschlag2_LW
        '
        Me.perCalc_Zuschlag2_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_LW.EditValue = ""
        Me.perCalc_Zuschlag2_LW.Enabled = False
        Me.perCalc_Zuschlag2_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag2_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag2_LW.IsError = False
        Me.perCalc_Zuschlag2_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag2_LW.IsReadOnly = False
        Me.perCalc_Zuschlag2_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag2_LW.Location = New System.Drawing.Point(500, 47)
        Me.perCalc_Zuschlag2_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag2_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag2_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag2_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag2_LW.Name = "perCalc_Zuschlag2_LW"
        Me.perCalc_Zuschlag2_LW.NullByDisabled = True
        Me.perCalc_Zuschlag2_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag2_LW.Precision = 1
        Me.perCalc_Zuschlag2_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag2_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag2_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag2_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag2_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag2_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag2_LW.Round1000 = False
        Me.perCalc_Zuschlag2_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag2_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag2_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag2_LW.TabIndex = 12
        Me.perCalc_Zuschlag2_LW.Tag = "Save"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(500, 27)
        Me.LabelControl44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl44.TabIndex = 2
        Me.LabelControl44.Text = "LW"
        Me.LabelControl44.ToolTip = "Leitungswasser"
        '
        'unitCalc_ZuschlagSumme_ED
        '
        Me.unitCalc_ZuschlagSumme_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ZuschlagSumme_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ZuschlagSumme_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ZuschlagSumme_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_ZuschlagSumme_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ZuschlagSumme_ED.Location = New System.Drawing.Point(444, 148)
        Me.unitCalc_ZuschlagSumme_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ZuschlagSumme_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ZuschlagSumme_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_ZuschlagSumme_ED.Name = "unitCalc_ZuschlagSumme_ED"
        Me.unitCalc_ZuschlagSumme_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_ZuschlagSumme_ED.TabIndex = 44
        Me.unitCalc_ZuschlagSumme_ED.Text = "%"
        '
        'perCalc_ZuschlagSumme_ED
        '
        Me.perCalc_ZuschlagSumme_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_ED.EditValue = ""
        Me.perCalc_ZuschlagSumme_ED.Fehlermeldung = Nothing
        Me.perCalc_ZuschlagSumme_ED.HideValueByDisabling = False
        Me.perCalc_ZuschlagSumme_ED.IsError = False
        Me.perCalc_ZuschlagSumme_ED.IsPflichtfeld = False
        Me.perCalc_ZuschlagSumme_ED.IsReadOnly = True
        Me.perCalc_ZuschlagSumme_ED.KillValueByDisabling = True
        Me.perCalc_ZuschlagSumme_ED.Location = New System.Drawing.Point(380, 143)
        Me.perCalc_ZuschlagSumme_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_ZuschlagSumme_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_ZuschlagSumme_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_ZuschlagSumme_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_ZuschlagSumme_ED.Name = "perCalc_ZuschlagSumme_ED"
        Me.perCalc_ZuschlagSumme_ED.NullByDisabled = True
        Me.perCalc_ZuschlagSumme_ED.NumericFormat = "n1"
        Me.perCalc_ZuschlagSumme_ED.Precision = 1
        Me.perCalc_ZuschlagSumme_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_ED.Properties.AutoHeight = False
        Me.perCalc_ZuschlagSumme_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_ZuschlagSumme_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_ZuschlagSumme_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_ZuschlagSumme_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_ZuschlagSumme_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_ZuschlagSumme_ED.Properties.ReadOnly = True
        Me.perCalc_ZuschlagSumme_ED.Round1000 = False
        Me.perCalc_ZuschlagSumme_ED.ShowErrorMsg = True
        Me.perCalc_ZuschlagSumme_ED.ShowZeroValue = False
        Me.perCalc_ZuschlagSumme_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_ZuschlagSumme_ED.TabIndex = 43
        Me.perCalc_ZuschlagSumme_ED.TabStop = False
        '
        'unitCalc_Zuschlag6_ED
        '
        Me.unitCalc_Zuschlag6_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag6_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag6_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag6_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag6_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag6_ED.Location = New System.Drawing.Point(444, 116)
        Me.unitCalc_Zuschlag6_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag6_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag6_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag6_ED.Name = "unitCalc_Zuschlag6_ED"
        Me.unitCalc_Zuschlag6_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag6_ED.TabIndex = 35
        Me.unitCalc_Zuschlag6_ED.Text = "%"
        '
        'perCalc_Zuschlag6_ED
        '
        Me.perCalc_Zuschlag6_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ED.EditValue = ""
        Me.perCalc_Zuschlag6_ED.Enabled = False
        Me.perCalc_Zuschlag6_ED.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag6_ED.HideValueByDisabling = True
        Me.perCalc_Zuschlag6_ED.IsError = False
        Me.perCalc_Zuschlag6_ED.IsPflichtfeld = False
        Me.perCalc_Zuschlag6_ED.IsReadOnly = False
        Me.perCalc_Zuschlag6_ED.KillValueByDisabling = False
        Me.perCalc_Zuschlag6_ED.Location = New System.Drawing.Point(380, 111)
        Me.perCalc_Zuschlag6_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag6_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag6_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag6_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag6_ED.Name = "perCalc_Zuschlag6_ED"
        Me.perCalc_Zuschlag6_ED.NullByDisabled = True
        Me.perCalc_Zuschlag6_ED.NumericFormat = "n1"
        Me.perCalc_Zuschlag6_ED.Precision = 1
        Me.perCalc_Zuschlag6_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ED.Properties.AutoHeight = False
        Me.perCalc_Zuschlag6_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag6_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag6_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag6_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag6_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag6_ED.Round1000 = False
        Me.perCalc_Zuschlag6_ED.ShowErrorMsg = True
        Me.perCalc_Zuschlag6_ED.ShowZeroValue = False
        Me.perCalc_Zuschlag6_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag6_ED.TabIndex = 34
        Me.perCalc_Zuschlag6_ED.Tag = "Save"
        '
        'unitCalc_Zuschlag3_ED
        '
        Me.unitCalc_Zuschlag3_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag3_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag3_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag3_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag3_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag3_ED.Location = New System.Drawing.Point(444, 84)
        Me.unitCalc_Zuschlag3_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag3_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag3_ED.Name = "unitCalc_Zuschlag3_ED"
        Me.unitCalc_Zuschlag3_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag3_ED.TabIndex = 20
        Me.unitCalc_Zuschlag3_ED.Text = "%"
        '
        'perCalc_Zuschlag3_ED
        '
        Me.perCalc_Zuschlag3_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_ED.EditValue = ""
        Me.perCalc_Zuschlag3_ED.Enabled = False
        Me.perCalc_Zuschlag3_ED.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag3_ED.HideValueByDisabling = True
        Me.perCalc_Zuschlag3_ED.IsError = False
        Me.perCalc_Zuschlag3_ED.IsPflichtfeld = False
        Me.perCalc_Zuschlag3_ED.IsReadOnly = False
        Me.perCalc_Zuschlag3_ED.KillValueByDisabling = False
        Me.perCalc_Zuschlag3_ED.Location = New System.Drawing.Point(380, 79)
        Me.perCalc_Zuschlag3_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag3_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag3_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag3_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag3_ED.Name = "perCalc_Zuschlag3_ED"
        Me.perCalc_Zuschlag3_ED.NullByDisabled = True
        Me.perCalc_Zuschlag3_ED.NumericFormat = "n1"
        Me.perCalc_Zuschlag3_ED.Precision = 1
        Me.perCalc_Zuschlag3_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_ED.Properties.AutoHeight = False
        Me.perCalc_Zuschlag3_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag3_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag3_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag3_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag3_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag3_ED.Round1000 = False
        Me.perCalc_Zuschlag3_ED.ShowErrorMsg = True
        Me.perCalc_Zuschlag3_ED.ShowZeroValue = False
        Me.perCalc_Zuschlag3_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag3_ED.TabIndex = 19
        Me.perCalc_Zuschlag3_ED.Tag = "Save"
        '
        'unitCalc_Zuschlag2_ED
        '
        Me.unitCalc_Zuschlag2_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag2_ED.Appearance.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
