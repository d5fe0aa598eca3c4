Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        '
        'perCalc_Zuschlag6_ST
        '
        Me.perCalc_Zuschlag6_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag6_ST.Precision = 1
        Me.perCalc_Zuschlag6_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag6_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag6_ST.Round1000 = False
        Me.perCalc_Zuschlag6_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag6_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag6_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag6_ST.TabIndex = 38
        Me.perCalc_Zuschlag6_ST.Tag = "Save"
        '
        'unitGG_Zuschlag3_ST
        '
        Me.unitGG_Zuschlag3_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGG_Zuschlag3_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGG_Zuschlag3_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGG_Zuschlag3_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitGG_Zuschlag3_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGG_Zuschlag3_ST.Location = New System.Drawing.Point(764, 116)
        Me.unitGG_Zuschlag3_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGG_Zuschlag3_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGG_Zuschlag3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitGG_Zuschlag3_ST.Name = "unitGG_Zuschlag3_ST"
        Me.unitGG_Zuschlag3_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitGG_Zuschlag3_ST.TabIndex = 24
        Me.unitGG_Zuschlag3_ST.Text = "%"
        '
        'perCalc_Zuschlag3_ST
        '
        Me.perCalc_Zuschlag3_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_ST.EditValue = ""
        Me.perCalc_Zuschlag3_ST.Enabled = False
        Me.perCalc_Zuschlag3_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag3_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag3_ST.IsError = False
        Me.perCalc_Zuschlag3_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag3_ST.IsReadOnly = False
        Me.perCalc_Zuschlag3_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag3_ST.Location = New System.Drawing.Point(700, 111)
        Me.perCalc_Zuschlag3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag3_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag3_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag3_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag3_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag3_ST.Name = "perCalc_Zuschlag3_ST"
        Me.perCalc_Zuschlag3_ST.NullByDisabled = True
        Me.perCalc_Zuschlag3_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag3_ST.Precision = 1
        Me.perCalc_Zuschlag3_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag3_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag3_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag3_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag3_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag3_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag3_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag3_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag3_ST.Round1000 = False
        Me.perCalc_Zuschlag3_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag3_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag3_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag3_ST.TabIndex = 23
        Me.perCalc_Zuschlag3_ST.Tag = "Save"
        '
        'unitGG_Zuschlag2_ST
        '
        Me.unitGG_Zuschlag2_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGG_Zuschlag2_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGG_Zuschlag2_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGG_Zuschlag2_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitGG_Zuschlag2_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGG_Zuschlag2_ST.Location = New System.Drawing.Point(764, 84)
        Me.unitGG_Zuschlag2_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGG_Zuschlag2_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGG_Zuschlag2_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitGG_Zuschlag2_ST.Name = "unitGG_Zuschlag2_ST"
        Me.unitGG_Zuschlag2_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitGG_Zuschlag2_ST.TabIndex = 15
        Me.unitGG_Zuschlag2_ST.Text = "%"
        '
        'perCalc_Zuschlag2_ST
        '
        Me.perCalc_Zuschlag2_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_ST.EditValue = ""
        Me.perCalc_Zuschlag2_ST.Enabled = False
        Me.perCalc_Zuschlag2_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag2_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag2_ST.IsError = False
        Me.perCalc_Zuschlag2_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag2_ST.IsReadOnly = False
        Me.perCalc_Zuschlag2_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag2_ST.Location = New System.Drawing.Point(700, 79)
        Me.perCalc_Zuschlag2_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag2_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag2_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag2_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag2_ST.Name = "perCalc_Zuschlag2_ST"
        Me.perCalc_Zuschlag2_ST.NullByDisabled = True
        Me.perCalc_Zuschlag2_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag2_ST.Precision = 1
        Me.perCalc_Zuschlag2_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag2_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag2_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag2_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag2_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag2_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag2_ST.Round1000 = False
        Me.perCalc_Zuschlag2_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag2_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag2_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag2_ST.TabIndex = 14
        Me.perCalc_Zuschlag2_ST.Tag = "Save"
        '
        'lblCalc_3_ST
        '
        Me.lblCalc_3_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_3_ST.Location = New System.Drawing.Point(700, 27)
        Me.lblCalc_3_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_ST.Name = "lblCalc_3_ST"
        Me.lblCalc_3_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_ST.TabIndex = 3
        Me.lblCalc_3_ST.Text = "ST"
        Me.lblCalc_3_ST.ToolTip = "Sturm/Hagel"
        '
        'unitCalc_ZuschlagSumme_LW
        '
        Me.unitCalc_ZuschlagSumme_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ZuschlagSumme_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ZuschlagSumme_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ZuschlagSumme_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_ZuschlagSumme_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ZuschlagSumme_LW.Location = New System.Drawing.Point(644, 213)
        Me.unitCalc_ZuschlagSumme_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ZuschlagSumme_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ZuschlagSumme_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_ZuschlagSumme_LW.Name = "unitCalc_ZuschlagSumme_LW"
        Me.unitCalc_ZuschlagSumme_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_ZuschlagSumme_LW.TabIndex = 46
        Me.unitCalc_ZuschlagSumme_LW.Text = "%"
        '
        'perCalc_ZuschlagSumme_LW
        '
        Me.perCalc_ZuschlagSumme_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_LW.EditValue = ""
        Me.perCalc_ZuschlagSumme_LW.Fehlermeldung = Nothing
        Me.perCalc_ZuschlagSumme_LW.HideValueByDisabling = False
        Me.perCalc_ZuschlagSumme_LW.IsError = False
        Me.perCalc_ZuschlagSumme_LW.IsPflichtfeld = False
        Me.perCalc_ZuschlagSumme_LW.IsReadOnly = True
        Me.perCalc_ZuschlagSumme_LW.KillValueByDisabling = True
        Me.perCalc_ZuschlagSumme_LW.Location = New System.Drawing.Point(580, 208)
        Me.perCalc_ZuschlagSumme_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_ZuschlagSumme_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_ZuschlagSumme_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_ZuschlagSumme_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_ZuschlagSumme_LW.Name = "perCalc_ZuschlagSumme_LW"
        Me.perCalc_ZuschlagSumme_LW.NullByDisabled = True
        Me.perCalc_ZuschlagSumme_LW.NumericFormat = "n1"
        Me.perCalc_ZuschlagSumme_LW.Precision = 1
        Me.perCalc_ZuschlagSumme_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_LW.Properties.AutoHeight = False
        Me.perCalc_ZuschlagSumme_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_ZuschlagSumme_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_ZuschlagSumme_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_ZuschlagSumme_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_ZuschlagSumme_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_ZuschlagSumme_LW.Properties.ReadOnly = True
        Me.perCalc_ZuschlagSumme_LW.Round1000 = False
        Me.perCalc_ZuschlagSumme_LW.ShowErrorMsg = True
        Me.perCalc_ZuschlagSumme_LW.ShowZeroValue = False
        Me.perCalc_ZuschlagSumme_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_ZuschlagSumme_LW.TabIndex = 45
        Me.perCalc_ZuschlagSumme_LW.TabStop = False
        '
        'unitCalc_Zuschlag6_LW
        '
        Me.unitCalc_Zuschlag6_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag6_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag6_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag6_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag6_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag6_LW.Location = New System.Drawing.Point(644, 181)
        Me.unitCalc_Zuschlag6_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag6_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag6_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag6_LW.Name = "unitCalc_Zuschlag6_LW"
        Me.unitCalc_Zuschlag6_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag6_LW.TabIndex = 37
        Me.unitCalc_Zuschlag6_LW.Text = "%"
        '
        'perCalc_Zuschlag6_LW
        '
        Me.perCalc_Zuschlag6_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_LW.EditValue = ""
        Me.perCalc_Zuschlag6_LW.Enabled = False
        Me.perCalc_Zuschlag6_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag6_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag6_LW.IsError = False
        Me.perCalc_Zuschlag6_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag6_LW.IsReadOnly = False
        Me.perCalc_Zuschlag6_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag6_LW.Location = New System.Drawing.Point(580, 176)
        Me.perCalc_Zuschlag6_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag6_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag6_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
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
        Me.unitCalc_Zuschlag3_LW.Location = New System.Drawing.Point(644, 116)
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
        Me.perCalc_Zuschlag3_LW.Location = New System.Drawing.Point(580, 111)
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
    End Sub

End Class
