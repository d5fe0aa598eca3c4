Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'unitCalc341_ED
        '
        Me.unitCalc341_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc341_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc341_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc341_ED.Location = New System.Drawing.Point(547, 63)
        Me.unitCalc341_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc341_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc341_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc341_ED.Name = "unitCalc341_ED"
        Me.unitCalc341_ED.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc341_ED.TabIndex = 8
        Me.unitCalc341_ED.Text = "‰"
        '
        'bsCalc341_ED
        '
        Me.bsCalc341_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_ED.EditValue = ""
        Me.bsCalc341_ED.Fehlermeldung = Nothing
        Me.bsCalc341_ED.HideValueByDisabling = False
        Me.bsCalc341_ED.IsError = False
        Me.bsCalc341_ED.IsPflichtfeld = False
        Me.bsCalc341_ED.IsReadOnly = True
        Me.bsCalc341_ED.KillValueByDisabling = True
        Me.bsCalc341_ED.Location = New System.Drawing.Point(483, 58)
        Me.bsCalc341_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc341_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc341_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc341_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc341_ED.Name = "bsCalc341_ED"
        Me.bsCalc341_ED.NullByDisabled = True
        Me.bsCalc341_ED.NumericFormat = "n2"
        Me.bsCalc341_ED.Precision = 2
        Me.bsCalc341_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc341_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc341_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ED.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc341_ED.Properties.Appearance.Options.UseFont = True
        Me.bsCalc341_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc341_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc341_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc341_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc341_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc341_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc341_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc341_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_ED.Properties.AutoHeight = False
        Me.bsCalc341_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.bsCalc341_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc341_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc341_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc341_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc341_ED.Properties.ReadOnly = True
        Me.bsCalc341_ED.Round1000 = False
        Me.bsCalc341_ED.ShowErrorMsg = True
        Me.bsCalc341_ED.ShowZeroValue = False
        Me.bsCalc341_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc341_ED.TabIndex = 7
        Me.bsCalc341_ED.TabStop = False
        '
        'bsCalc341_F
        '
        Me.bsCalc341_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_F.EditValue = ""
        Me.bsCalc341_F.Fehlermeldung = Nothing
        Me.bsCalc341_F.HideValueByDisabling = False
        Me.bsCalc341_F.IsError = False
        Me.bsCalc341_F.IsPflichtfeld = False
        Me.bsCalc341_F.IsReadOnly = True
        Me.bsCalc341_F.KillValueByDisabling = True
        Me.bsCalc341_F.Location = New System.Drawing.Point(363, 57)
        Me.bsCalc341_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc341_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc341_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc341_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc341_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc341_F.Name = "bsCalc341_F"
        Me.bsCalc341_F.NullByDisabled = True
        Me.bsCalc341_F.NumericFormat = "n3"
        Me.bsCalc341_F.Precision = 3
        Me.bsCalc341_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc341_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc341_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc341_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc341_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc341_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc341_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc341_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc341_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc341_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc341_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc341_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc341_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc341_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc341_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc341_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc341_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc341_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc341_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc341_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc341_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc341_F.Properties.AutoHeight = False
        Me.bsCalc341_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.bsCalc341_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc341_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc341_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc341_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc341_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc341_F.Properties.ReadOnly = True
        Me.bsCalc341_F.Round1000 = False
        Me.bsCalc341_F.ShowErrorMsg = True
        Me.bsCalc341_F.ShowZeroValue = False
        Me.bsCalc341_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc341_F.TabIndex = 4
        Me.bsCalc341_F.TabStop = False
        '
        'chkCalc341_F
        '
        Me.chkCalc341_F.Enabled = False
        Me.chkCalc341_F.Fehlermeldung = Nothing
        Me.chkCalc341_F.IsError = False
        Me.chkCalc341_F.IsPflichtfeld = False
        Me.chkCalc341_F.KillCheckByDisabling = False
        Me.chkCalc341_F.Location = New System.Drawing.Point(340, 60)
        Me.chkCalc341_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc341_F.Name = "chkCalc341_F"
        Me.chkCalc341_F.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc341_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_F.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc341_F.Properties.Appearance.Options.UseFont = True
        Me.chkCalc341_F.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc341_F.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc341_F.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc341_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc341_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc341_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc341_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc341_F.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc341_F.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc341_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc341_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc341_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_F.Properties.AutoWidth = True
        Me.chkCalc341_F.Properties.Caption = ""
        Me.chkCalc341_F.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc341_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc341_F.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc341_F.TabIndex = 3
        Me.chkCalc341_F.Tag = "Save"
        Me.chkCalc341_F.ToolTip = "Feuer"
        '
        'chkCalc341_LW
        '
        Me.chkCalc341_LW.Enabled = False
        Me.chkCalc341_LW.Fehlermeldung = Nothing
        Me.chkCalc341_LW.IsError = False
        Me.chkCalc341_LW.IsPflichtfeld = False
        Me.chkCalc341_LW.KillCheckByDisabling = False
        Me.chkCalc341_LW.Location = New System.Drawing.Point(580, 60)
        Me.chkCalc341_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc341_LW.Name = "chkCalc341_LW"
        Me.chkCalc341_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc341_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc341_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc341_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc341_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc341_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc341_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc341_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc341_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc341_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc341_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc341_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc341_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_LW.Properties.AutoWidth = True
        Me.chkCalc341_LW.Properties.Caption = ""
        Me.chkCalc341_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc341_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc341_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc341_LW.TabIndex = 9
        Me.chkCalc341_LW.Tag = "Save"
        Me.chkCalc341_LW.ToolTip = "Leitungswasser"
        '
        'chkCalc341_ED
        '
        Me.chkCalc341_ED.Enabled = False
        Me.chkCalc341_ED.Fehlermeldung = Nothing
        Me.chkCalc341_ED.IsError = False
        Me.chkCalc341_ED.IsPflichtfeld = False
        Me.chkCalc341_ED.KillCheckByDisabling = False
        Me.chkCalc341_ED.Location = New System.Drawing.Point(460, 60)
        Me.chkCalc341_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc341_ED.Name = "chkCalc341_ED"
        Me.chkCalc341_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc341_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc341_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc341_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc341_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc341_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc341_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc341_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc341_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc341_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc341_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc341_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc341_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc341_ED.Properties.AutoWidth = True
        Me.chkCalc341_ED.Properties.Caption = ""
        Me.chkCalc341_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc341_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc341_ED.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc341_ED.TabIndex = 6
        Me.chkCalc341_ED.Tag = "Save"
        Me.chkCalc341_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'grpCalc_4_Bruchteilrabatt
        '
        Me.grpCalc_4_Bruchteilrabatt.AktivesPanel = False
        Me.grpCalc_4_Bruchteilrabatt.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpCalc_4_Bruchteilrabatt.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpCalc_4_Bruchteilrabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_4_Bruchteilrabatt.Appearance.Options.UseBackColor = True
        Me.grpCalc_4_Bruchteilrabatt.Appearance.Options.UseBorderColor = True
        Me.grpCalc_4_Bruchteilrabatt.Appearance.Options.UseFont = True
        Me.grpCalc_4_Bruchteilrabatt.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_4_Bruchteilrabatt.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpCalc_4_Bruchteilrabatt.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_4_Bruchteilrabatt.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_4_Bruchteilrabatt.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR22)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR23)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.GenLabelEUR24)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.curBTVSeST)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.curBTVSeLW)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.lblBruchteilVSe)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.curBTVSeED)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_ST)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.lblBruchteilrabatt)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_LW)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.cmbCalc_BTR_ED)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.LabelControl10)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.LabelControl13)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.LabelControl14)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_ST)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_ST)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_LW)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_LW)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.unitCalc_BTR_ED)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.perCalc_BTR_ED)
        Me.grpCalc_4_Bruchteilrabatt.Controls.Add(Me.lblBruchteil)
        Me.grpCalc_4_Bruchteilrabatt.Enabled = False
        Me.grpCalc_4_Bruchteilrabatt.Label = "Bruchteilrabatt für VSe ab 500.000 € (gemäß Ziffer 3.1.3)"
        Me.grpCalc_4_Bruchteilrabatt.Location = New System.Drawing.Point(0, 818)
        Me.grpCalc_4_Bruchteilrabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_4_Bruchteilrabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_4_Bruchteilrabatt.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_4_Bruchteilrabatt.Name = "grpCalc_4_Bruchteilrabatt"
        Me.grpCalc_4_Bruchteilrabatt.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_4_Bruchteilrabatt.Size = New System.Drawing.Size(944, 151)
        Me.grpCalc_4_Bruchteilrabatt.TabIndex = 4
        Me.grpCalc_4_Bruchteilrabatt.UseDisabledStatePainter = False
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR22.Location = New System.Drawing.Point(785, 84)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR22.TabIndex = 464
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(665, 84)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR23.TabIndex = 463
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(545, 84)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR24.TabIndex = 462
        Me.GenLabelEUR24.Text = "€"
        '
        'curBTVSeST
        '
        Me.curBTVSeST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeST.EditValue = ""
        Me.curBTVSeST.Fehlermeldung = Nothing
        Me.curBTVSeST.HideValueByDisabling = False
        Me.curBTVSeST.IsError = False
        Me.curBTVSeST.IsPflichtfeld = False
        Me.curBTVSeST.IsReadOnly = True
        Me.curBTVSeST.KillValueByDisabling = True
        Me.curBTVSeST.Location = New System.Drawing.Point(700, 79)
        Me.curBTVSeST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curBTVSeST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBTVSeST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBTVSeST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBTVSeST.Name = "curBTVSeST"
        Me.curBTVSeST.NullByDisabled = True
        Me.curBTVSeST.NumericFormat = "n0"
        Me.curBTVSeST.Precision = 0
        Me.curBTVSeST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBTVSeST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBTVSeST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeST.Properties.Appearance.Options.UseBackColor = True
        Me.curBTVSeST.Properties.Appearance.Options.UseFont = True
        Me.curBTVSeST.Properties.Appearance.Options.UseForeColor = True
        Me.curBTVSeST.Properties.Appearance.Options.UseTextOptions = True
        Me.curBTVSeST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBTVSeST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBTVSeST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBTVSeST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBTVSeST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBTVSeST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBTVSeST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBTVSeST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBTVSeST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBTVSeST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBTVSeST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBTVSeST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBTVSeST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeST.Properties.AutoHeight = False
        Me.curBTVSeST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.curBTVSeST.Properties.DisplayFormat.FormatString = "c2"
        Me.curBTVSeST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeST.Properties.EditFormat.FormatString = "c2"
        Me.curBTVSeST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBTVSeST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBTVSeST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBTVSeST.Properties.ReadOnly = True
        Me.curBTVSeST.Round1000 = False
        Me.curBTVSeST.ShowErrorMsg = True
        Me.curBTVSeST.ShowZeroValue = False
        Me.curBTVSeST.Size = New System.Drawing.Size(80, 25)
        Me.curBTVSeST.TabIndex = 11
        Me.curBTVSeST.TabStop = False
        '
        'curBTVSeLW
        '
        Me.curBTVSeLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeLW.EditValue = ""
        Me.curBTVSeLW.Fehlermeldung = Nothing
        Me.curBTVSeLW.HideValueByDisabling = False
        Me.curBTVSeLW.IsError = False
        Me.curBTVSeLW.IsPflichtfeld = False
        Me.curBTVSeLW.IsReadOnly = True
        Me.curBTVSeLW.KillValueByDisabling = True
        Me.curBTVSeLW.Location = New System.Drawing.Point(580, 79)
        Me.curBTVSeLW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curBTVSeLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBTVSeLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBTVSeLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBTVSeLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBTVSeLW.Name = "curBTVSeLW"
        Me.curBTVSeLW.NullByDisabled = True
        Me.curBTVSeLW.NumericFormat = "n0"
        Me.curBTVSeLW.Precision = 0
        Me.curBTVSeLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBTVSeLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBTVSeLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeLW.Properties.Appearance.Options.UseBackColor = True
        Me.curBTVSeLW.Properties.Appearance.Options.UseFont = True
        Me.curBTVSeLW.Properties.Appearance.Options.UseForeColor = True
        Me.curBTVSeLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curBTVSeLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBTVSeLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBTVSeLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBTVSeLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBTVSeLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBTVSeLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBTVSeLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBTVSeLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBTVSeLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBTVSeLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBTVSeLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBTVSeLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    End Sub

End Class
