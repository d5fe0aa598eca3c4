Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'lblAbweichungGesamt
        '
        Me.lblAbweichungGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichungGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichungGesamt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichungGesamt.Name = "lblAbweichungGesamt"
        Me.lblAbweichungGesamt.Size = New System.Drawing.Size(132, 14)
        Me.lblAbweichungGesamt.TabIndex = 31
        Me.lblAbweichungGesamt.Text = "Abweichung gesamt"
        '
        'unitCalc_Abw_ST
        '
        Me.unitCalc_Abw_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_ST.Location = New System.Drawing.Point(684, 180)
        Me.unitCalc_Abw_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_ST.Name = "unitCalc_Abw_ST"
        Me.unitCalc_Abw_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_ST.TabIndex = 39
        Me.unitCalc_Abw_ST.Text = "%"
        '
        'perCalc_Abw_LW
        '
        Me.perCalc_Abw_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_LW.EditValue = ""
        Me.perCalc_Abw_LW.Fehlermeldung = Nothing
        Me.perCalc_Abw_LW.HideValueByDisabling = False
        Me.perCalc_Abw_LW.IsError = False
        Me.perCalc_Abw_LW.IsPflichtfeld = False
        Me.perCalc_Abw_LW.IsReadOnly = True
        Me.perCalc_Abw_LW.KillValueByDisabling = True
        Me.perCalc_Abw_LW.Location = New System.Drawing.Point(500, 175)
        Me.perCalc_Abw_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_LW.Name = "perCalc_Abw_LW"
        Me.perCalc_Abw_LW.NullByDisabled = True
        Me.perCalc_Abw_LW.NumericFormat = "n1"
        Me.perCalc_Abw_LW.Precision = CType(1, Byte)
        Me.perCalc_Abw_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Abw_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_LW.Properties.AutoHeight = False
        Me.perCalc_Abw_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Abw_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_LW.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Abw_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_LW.Properties.ReadOnly = True
        Me.perCalc_Abw_LW.Round1000 = False
        Me.perCalc_Abw_LW.ShowErrorMsg = True
        Me.perCalc_Abw_LW.ShowZeroValue = False
        Me.perCalc_Abw_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_LW.TabIndex = 36
        Me.perCalc_Abw_LW.TabStop = False
        '
        'unitCalc_Abw_LW
        '
        Me.unitCalc_Abw_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_LW.Location = New System.Drawing.Point(564, 180)
        Me.unitCalc_Abw_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_LW.Name = "unitCalc_Abw_LW"
        Me.unitCalc_Abw_LW.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_LW.TabIndex = 37
        Me.unitCalc_Abw_LW.Text = "%"
        '
        'unitCalc_GBS_ST
        '
        Me.unitCalc_GBS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_ST.Location = New System.Drawing.Point(684, 52)
        Me.unitCalc_GBS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_ST.Name = "unitCalc_GBS_ST"
        Me.unitCalc_GBS_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_ST.TabIndex = 17
        Me.unitCalc_GBS_ST.Text = "‰"
        '
        'unitCalc_Abw_ED
        '
        Me.unitCalc_Abw_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Abw_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Abw_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Abw_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Abw_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Abw_ED.Location = New System.Drawing.Point(444, 180)
        Me.unitCalc_Abw_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Abw_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Abw_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Abw_ED.Name = "unitCalc_Abw_ED"
        Me.unitCalc_Abw_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Abw_ED.TabIndex = 35
        Me.unitCalc_Abw_ED.Text = "%"
        '
        'perCalc_Abw_ED
        '
        Me.perCalc_Abw_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_ED.EditValue = ""
        Me.perCalc_Abw_ED.Fehlermeldung = Nothing
        Me.perCalc_Abw_ED.HideValueByDisabling = False
        Me.perCalc_Abw_ED.IsError = False
        Me.perCalc_Abw_ED.IsPflichtfeld = False
        Me.perCalc_Abw_ED.IsReadOnly = True
        Me.perCalc_Abw_ED.KillValueByDisabling = True
        Me.perCalc_Abw_ED.Location = New System.Drawing.Point(380, 175)
        Me.perCalc_Abw_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_ED.Name = "perCalc_Abw_ED"
        Me.perCalc_Abw_ED.NullByDisabled = True
        Me.perCalc_Abw_ED.NumericFormat = "n1"
        Me.perCalc_Abw_ED.Precision = CType(1, Byte)
        Me.perCalc_Abw_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Abw_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_ED.Properties.AutoHeight = False
        Me.perCalc_Abw_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Abw_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_ED.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Abw_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_ED.Properties.ReadOnly = True
        Me.perCalc_Abw_ED.Round1000 = False
        Me.perCalc_Abw_ED.ShowErrorMsg = True
        Me.perCalc_Abw_ED.ShowZeroValue = False
        Me.perCalc_Abw_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_ED.TabIndex = 34
        Me.perCalc_Abw_ED.TabStop = False
        '
        'bsCalc_GBS_ST
        '
        Me.bsCalc_GBS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.EditValue = ""
        Me.bsCalc_GBS_ST.Fehlermeldung = Nothing
        Me.bsCalc_GBS_ST.HideValueByDisabling = False
        Me.bsCalc_GBS_ST.IsError = False
        Me.bsCalc_GBS_ST.IsPflichtfeld = False
        Me.bsCalc_GBS_ST.IsReadOnly = True
        Me.bsCalc_GBS_ST.KillValueByDisabling = True
        Me.bsCalc_GBS_ST.Location = New System.Drawing.Point(620, 47)
        Me.bsCalc_GBS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_ST.Name = "bsCalc_GBS_ST"
        Me.bsCalc_GBS_ST.NullByDisabled = True
        Me.bsCalc_GBS_ST.NumericFormat = "n5"
        Me.bsCalc_GBS_ST.Precision = CType(5, Byte)
        Me.bsCalc_GBS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_GBS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ST.Properties.AutoHeight = False
        Me.bsCalc_GBS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_ST.Properties.ReadOnly = True
        Me.bsCalc_GBS_ST.Round1000 = False
        Me.bsCalc_GBS_ST.ShowErrorMsg = True
        Me.bsCalc_GBS_ST.ShowZeroValue = False
        Me.bsCalc_GBS_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_ST.TabIndex = 15
        Me.bsCalc_GBS_ST.TabStop = False
        '
        'unitCalc_GBS_LW
        '
        Me.unitCalc_GBS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_LW.Location = New System.Drawing.Point(564, 52)
        Me.unitCalc_GBS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_LW.Name = "unitCalc_GBS_LW"
        Me.unitCalc_GBS_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_LW.TabIndex = 14
        Me.unitCalc_GBS_LW.Text = "‰"
        '
        'bsCalc_GBS_LW
        '
        Me.bsCalc_GBS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.EditValue = ""
        Me.bsCalc_GBS_LW.Fehlermeldung = Nothing
        Me.bsCalc_GBS_LW.HideValueByDisabling = False
        Me.bsCalc_GBS_LW.IsError = False
        Me.bsCalc_GBS_LW.IsPflichtfeld = False
        Me.bsCalc_GBS_LW.IsReadOnly = True
        Me.bsCalc_GBS_LW.KillValueByDisabling = True
        Me.bsCalc_GBS_LW.Location = New System.Drawing.Point(500, 47)
        Me.bsCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_LW.Name = "bsCalc_GBS_LW"
        Me.bsCalc_GBS_LW.NullByDisabled = True
        Me.bsCalc_GBS_LW.NumericFormat = "n5"
        Me.bsCalc_GBS_LW.Precision = CType(5, Byte)
        Me.bsCalc_GBS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AutoHeight = False
        Me.bsCalc_GBS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_LW.Properties.ReadOnly = True
        Me.bsCalc_GBS_LW.Round1000 = False
        Me.bsCalc_GBS_LW.ShowErrorMsg = True
        Me.bsCalc_GBS_LW.ShowZeroValue = False
        Me.bsCalc_GBS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_LW.TabIndex = 12
        Me.bsCalc_GBS_LW.TabStop = False
        '
        'perCalc_Zuschlag_ST
        '
        Me.perCalc_Zuschlag_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_ST.EditValue = ""
        Me.perCalc_Zuschlag_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag_ST.IsError = False
        Me.perCalc_Zuschlag_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag_ST.IsReadOnly = False
        Me.perCalc_Zuschlag_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag_ST.Location = New System.Drawing.Point(620, 143)
        Me.perCalc_Zuschlag_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag_ST.Name = "perCalc_Zuschlag_ST"
        Me.perCalc_Zuschlag_ST.NullByDisabled = True
        Me.perCalc_Zuschlag_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag_ST.Precision = CType(1, Byte)
        Me.perCalc_Zuschlag_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_ST.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Zuschlag_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag_ST.Round1000 = False
        Me.perCalc_Zuschlag_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag_ST.TabIndex = 29
        Me.perCalc_Zuschlag_ST.Tag = "Save"
        '
        'unitCalc_GBS_ED
        '
        Me.unitCalc_GBS_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_ED.Location = New System.Drawing.Point(444, 52)
        Me.unitCalc_GBS_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_ED.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_ED.Name = "unitCalc_GBS_ED"
        Me.unitCalc_GBS_ED.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_ED.TabIndex = 11
        Me.unitCalc_GBS_ED.Text = "‰"
        '
        'lblZuschlagAbschlag
        '
        Me.lblZuschlagAbschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblZuschlagAbschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblZuschlagAbschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblZuschlagAbschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblZuschlagAbschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblZuschlagAbschlag.Location = New System.Drawing.Point(12, 116)
        Me.lblZuschlagAbschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblZuschlagAbschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblZuschlagAbschlag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblZuschlagAbschlag.Name = "lblZuschlagAbschlag"
        Me.lblZuschlagAbschlag.Size = New System.Drawing.Size(218, 14)
        Me.lblZuschlagAbschlag.TabIndex = 13
        Me.lblZuschlagAbschlag.Text = "Nachlass auf den Tarifbeitragssatz"
        '
        'bsCalc_GBS_ED
        '
        Me.bsCalc_GBS_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ED.EditValue = ""
        Me.bsCalc_GBS_ED.Fehlermeldung = Nothing
        Me.bsCalc_GBS_ED.HideValueByDisabling = False
        Me.bsCalc_GBS_ED.IsError = False
        Me.bsCalc_GBS_ED.IsPflichtfeld = False
        Me.bsCalc_GBS_ED.IsReadOnly = True
        Me.bsCalc_GBS_ED.KillValueByDisabling = True
        Me.bsCalc_GBS_ED.Location = New System.Drawing.Point(380, 47)
        Me.bsCalc_GBS_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_ED.Name = "bsCalc_GBS_ED"
        Me.bsCalc_GBS_ED.NullByDisabled = True
        Me.bsCalc_GBS_ED.NumericFormat = "n5"
        Me.bsCalc_GBS_ED.Precision = CType(5, Byte)
        Me.bsCalc_GBS_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ED.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_ED.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class
