Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR28.TabIndex = 465
        Me.GenLabelEUR28.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR27.Location = New System.Drawing.Point(318, 62)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR27.TabIndex = 464
        Me.GenLabelEUR27.Text = "€"
        '
        'bsCalc346_ST
        '
        Me.bsCalc346_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ST.EditValue = ""
        Me.bsCalc346_ST.Enabled = False
        Me.bsCalc346_ST.Fehlermeldung = Nothing
        Me.bsCalc346_ST.HideValueByDisabling = True
        Me.bsCalc346_ST.IsError = False
        Me.bsCalc346_ST.IsPflichtfeld = False
        Me.bsCalc346_ST.IsReadOnly = False
        Me.bsCalc346_ST.KillValueByDisabling = False
        Me.bsCalc346_ST.Location = New System.Drawing.Point(724, 246)
        Me.bsCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc346_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc346_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc346_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc346_ST.Name = "bsCalc346_ST"
        Me.bsCalc346_ST.NullByDisabled = True
        Me.bsCalc346_ST.NumericFormat = "n2"
        Me.bsCalc346_ST.Precision = 2
        Me.bsCalc346_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc346_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc346_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ST.Properties.AutoHeight = False
        Me.bsCalc346_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc346_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc346_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc346_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc346_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc346_ST.Round1000 = False
        Me.bsCalc346_ST.ShowErrorMsg = True
        Me.bsCalc346_ST.ShowZeroValue = False
        Me.bsCalc346_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc346_ST.TabIndex = 67
        Me.bsCalc346_ST.Tag = "Save"
        '
        'chkCalc346_ST
        '
        Me.chkCalc346_ST.Enabled = False
        Me.chkCalc346_ST.Fehlermeldung = Nothing
        Me.chkCalc346_ST.IsError = False
        Me.chkCalc346_ST.IsPflichtfeld = False
        Me.chkCalc346_ST.KillCheckByDisabling = False
        Me.chkCalc346_ST.Location = New System.Drawing.Point(700, 249)
        Me.chkCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc346_ST.Name = "chkCalc346_ST"
        Me.chkCalc346_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc346_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc346_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ST.Properties.AutoWidth = True
        Me.chkCalc346_ST.Properties.Caption = ""
        Me.chkCalc346_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc346_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc346_ST.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc346_ST.TabIndex = 66
        Me.chkCalc346_ST.Tag = "Save"
        Me.chkCalc346_ST.ToolTip = "Sturm/Hagel"
        '
        'unitCalc346_LW
        '
        Me.unitCalc346_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc346_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc346_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc346_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc346_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc346_LW.Location = New System.Drawing.Point(667, 251)
        Me.unitCalc346_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc346_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc346_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc346_LW.Name = "unitCalc346_LW"
        Me.unitCalc346_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc346_LW.TabIndex = 65
        Me.unitCalc346_LW.Text = "‰"
        '
        'bsCalc346_LW
        '
        Me.bsCalc346_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_LW.EditValue = ""
        Me.bsCalc346_LW.Enabled = False
        Me.bsCalc346_LW.Fehlermeldung = Nothing
        Me.bsCalc346_LW.HideValueByDisabling = True
        Me.bsCalc346_LW.IsError = False
        Me.bsCalc346_LW.IsPflichtfeld = False
        Me.bsCalc346_LW.IsReadOnly = False
        Me.bsCalc346_LW.KillValueByDisabling = False
        Me.bsCalc346_LW.Location = New System.Drawing.Point(603, 246)
        Me.bsCalc346_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc346_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc346_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc346_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc346_LW.Name = "bsCalc346_LW"
        Me.bsCalc346_LW.NullByDisabled = True
        Me.bsCalc346_LW.NumericFormat = "n2"
        Me.bsCalc346_LW.Precision = 2
        Me.bsCalc346_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc346_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc346_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc346_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc346_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc346_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc346_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc346_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc346_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc346_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_LW.Properties.AutoHeight = False
        Me.bsCalc346_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc346_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc346_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc346_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc346_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc346_LW.Round1000 = False
        Me.bsCalc346_LW.ShowErrorMsg = True
        Me.bsCalc346_LW.ShowZeroValue = False
        Me.bsCalc346_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc346_LW.TabIndex = 64
        Me.bsCalc346_LW.Tag = "Save"
        '
        'unitCalc346_ED
        '
        Me.unitCalc346_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc346_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc346_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc346_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc346_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc346_ED.Location = New System.Drawing.Point(548, 251)
        Me.unitCalc346_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc346_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc346_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc346_ED.Name = "unitCalc346_ED"
        Me.unitCalc346_ED.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc346_ED.TabIndex = 62
        Me.unitCalc346_ED.Text = "‰"
        '
        'bsCalc346_ED
        '
        Me.bsCalc346_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ED.EditValue = ""
        Me.bsCalc346_ED.Enabled = False
        Me.bsCalc346_ED.Fehlermeldung = Nothing
        Me.bsCalc346_ED.HideValueByDisabling = True
        Me.bsCalc346_ED.IsError = False
        Me.bsCalc346_ED.IsPflichtfeld = False
        Me.bsCalc346_ED.IsReadOnly = False
        Me.bsCalc346_ED.KillValueByDisabling = False
        Me.bsCalc346_ED.Location = New System.Drawing.Point(484, 246)
        Me.bsCalc346_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc346_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc346_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc346_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc346_ED.Name = "bsCalc346_ED"
        Me.bsCalc346_ED.NullByDisabled = True
        Me.bsCalc346_ED.NumericFormat = "n2"
        Me.bsCalc346_ED.Precision = 2
        Me.bsCalc346_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc346_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ED.Properties.Appearance.Options.UseFont = True
        Me.bsCalc346_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc346_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc346_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc346_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc346_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc346_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc346_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc346_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_ED.Properties.AutoHeight = False
        Me.bsCalc346_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc346_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc346_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc346_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc346_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc346_ED.Round1000 = False
        Me.bsCalc346_ED.ShowErrorMsg = True
        Me.bsCalc346_ED.ShowZeroValue = False
        Me.bsCalc346_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc346_ED.TabIndex = 61
        Me.bsCalc346_ED.Tag = "Save"
        '
        'unitCalc346_F
        '
        Me.unitCalc346_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc346_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc346_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc346_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc346_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc346_F.Location = New System.Drawing.Point(427, 251)
        Me.unitCalc346_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc346_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc346_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc346_F.Name = "unitCalc346_F"
        Me.unitCalc346_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc346_F.TabIndex = 59
        Me.unitCalc346_F.Text = "‰"
        '
        'bsCalc346_F
        '
        Me.bsCalc346_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_F.EditValue = ""
        Me.bsCalc346_F.Enabled = False
        Me.bsCalc346_F.Fehlermeldung = Nothing
        Me.bsCalc346_F.HideValueByDisabling = True
        Me.bsCalc346_F.IsError = False
        Me.bsCalc346_F.IsPflichtfeld = False
        Me.bsCalc346_F.IsReadOnly = False
        Me.bsCalc346_F.KillValueByDisabling = False
        Me.bsCalc346_F.Location = New System.Drawing.Point(363, 246)
        Me.bsCalc346_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc346_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc346_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc346_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc346_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc346_F.Name = "bsCalc346_F"
        Me.bsCalc346_F.NullByDisabled = True
        Me.bsCalc346_F.NumericFormat = "n3"
        Me.bsCalc346_F.Precision = 3
        Me.bsCalc346_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc346_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc346_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc346_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc346_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc346_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc346_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc346_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc346_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc346_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc346_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc346_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc346_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc346_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc346_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc346_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc346_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc346_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc346_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc346_F.Properties.AutoHeight = False
        Me.bsCalc346_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc346_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc346_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc346_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc346_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc346_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc346_F.Round1000 = False
        Me.bsCalc346_F.ShowErrorMsg = True
        Me.bsCalc346_F.ShowZeroValue = False
        Me.bsCalc346_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc346_F.TabIndex = 58
        Me.bsCalc346_F.Tag = "Save"
        '
        'chkCalc346_F
        '
        Me.chkCalc346_F.Enabled = False
        Me.chkCalc346_F.Fehlermeldung = Nothing
        Me.chkCalc346_F.IsError = False
        Me.chkCalc346_F.IsPflichtfeld = False
        Me.chkCalc346_F.KillCheckByDisabling = False
        Me.chkCalc346_F.Location = New System.Drawing.Point(340, 249)
        Me.chkCalc346_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc346_F.Name = "chkCalc346_F"
        Me.chkCalc346_F.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc346_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_F.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc346_F.Properties.Appearance.Options.UseFont = True
        Me.chkCalc346_F.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc346_F.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc346_F.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc346_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc346_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc346_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc346_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc346_F.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc346_F.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc346_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc346_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc346_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_F.Properties.AutoWidth = True
        Me.chkCalc346_F.Properties.Caption = ""
        Me.chkCalc346_F.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc346_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc346_F.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc346_F.TabIndex = 57
        Me.chkCalc346_F.Tag = "Save"
        Me.chkCalc346_F.ToolTip = "Feuer"
        '
        'chkCalc346_LW
        '
        Me.chkCalc346_LW.Enabled = False
        Me.chkCalc346_LW.Fehlermeldung = Nothing
        Me.chkCalc346_LW.IsError = False
        Me.chkCalc346_LW.IsPflichtfeld = False
        Me.chkCalc346_LW.KillCheckByDisabling = False
        Me.chkCalc346_LW.Location = New System.Drawing.Point(580, 249)
        Me.chkCalc346_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc346_LW.Name = "chkCalc346_LW"
        Me.chkCalc346_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc346_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc346_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc346_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc346_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc346_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc346_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc346_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc346_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc346_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc346_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc346_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc346_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_LW.Properties.AutoWidth = True
        Me.chkCalc346_LW.Properties.Caption = ""
        Me.chkCalc346_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc346_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc346_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc346_LW.TabIndex = 63
        Me.chkCalc346_LW.Tag = "Save"
        Me.chkCalc346_LW.ToolTip = "Leitungswasser"
        '
        'chkCalc346_ED
        '
        Me.chkCalc346_ED.Enabled = False
        Me.chkCalc346_ED.Fehlermeldung = Nothing
        Me.chkCalc346_ED.IsError = False
        Me.chkCalc346_ED.IsPflichtfeld = False
        Me.chkCalc346_ED.KillCheckByDisabling = False
        Me.chkCalc346_ED.Location = New System.Drawing.Point(460, 249)
        Me.chkCalc346_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc346_ED.Name = "chkCalc346_ED"
        Me.chkCalc346_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc346_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc346_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc346_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc346_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc346_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc346_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc346_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc346_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc346_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc346_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc346_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

    End Sub
End Class
