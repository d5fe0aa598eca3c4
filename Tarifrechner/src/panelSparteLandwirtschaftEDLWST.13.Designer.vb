Partial Class panelSparteLandwirtschaftEDLWST
  Inherits System.Windows.Forms.UserControl

  'The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart13()

    '
    'unitCalc346_LW
    '
    Me.unitCalc346_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.unitCalc346_LW.Appearance.ForeColor = System.Drawing.Color.Black
    Me.unitCalc346_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.unitCalc346_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.unitCalc346_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.unitCalc346_LW.Location = New System.Drawing.Point(587, 251)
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
    Me.bsCalc346_LW.Location = New System.Drawing.Point(523, 246)
    Me.bsCalc346_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.bsCalc346_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.bsCalc346_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc346_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.bsCalc346_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.bsCalc346_LW.Name = "bsCalc346_LW"
    Me.bsCalc346_LW.NullByDisabled = True
    Me.bsCalc346_LW.NumericFormat = "n2"
    Me.bsCalc346_LW.Precision = 2
    Me.bsCalc346_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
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
    Me.unitCalc346_ED.Location = New System.Drawing.Point(468, 251)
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
    Me.bsCalc346_ED.Location = New System.Drawing.Point(404, 246)
    Me.bsCalc346_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.bsCalc346_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.bsCalc346_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc346_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.bsCalc346_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.bsCalc346_ED.Name = "bsCalc346_ED"
    Me.bsCalc346_ED.NullByDisabled = True
    Me.bsCalc346_ED.NumericFormat = "n2"
    Me.bsCalc346_ED.Precision = 2
    Me.bsCalc346_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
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
    'chkCalc346_LW
    '
    Me.chkCalc346_LW.Fehlermeldung = Nothing
    Me.chkCalc346_LW.IsError = False
    Me.chkCalc346_LW.IsPflichtfeld = False
    Me.chkCalc346_LW.KillCheckByDisabling = False
    Me.chkCalc346_LW.Location = New System.Drawing.Point(500, 249)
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
    Me.chkCalc346_ED.Fehlermeldung = Nothing
    Me.chkCalc346_ED.IsError = False
    Me.chkCalc346_ED.IsPflichtfeld = False
    Me.chkCalc346_ED.KillCheckByDisabling = False
    Me.chkCalc346_ED.Location = New System.Drawing.Point(380, 249)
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
    Me.chkCalc346_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc346_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.chkCalc346_ED.Properties.AppearanceFocused.Options.UseFont = True
    Me.chkCalc346_ED.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.chkCalc346_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.chkCalc346_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.chkCalc346_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc346_ED.Properties.AutoWidth = True
    Me.chkCalc346_ED.Properties.Caption = ""
    Me.chkCalc346_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
    Me.chkCalc346_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chkCalc346_ED.Size = New System.Drawing.Size(23, 19)
    Me.chkCalc346_ED.TabIndex = 60
    Me.chkCalc346_ED.Tag = "Save"
    Me.chkCalc346_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
    '
    'unitCalc345_ST
    '
    Me.unitCalc345_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.unitCalc345_ST.Appearance.ForeColor = System.Drawing.Color.Black
    Me.unitCalc345_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.unitCalc345_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.unitCalc345_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.unitCalc345_ST.Location = New System.Drawing.Point(708, 219)
    Me.unitCalc345_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.unitCalc345_ST.LookAndFeel.UseDefaultLookAndFeel = False
    Me.unitCalc345_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.unitCalc345_ST.Name = "unitCalc345_ST"
    Me.unitCalc345_ST.Size = New System.Drawing.Size(19, 17)
    Me.unitCalc345_ST.TabIndex = 53
    Me.unitCalc345_ST.Text = "‰"
    '
    'chkCalc345_ST
    '
    Me.chkCalc345_ST.Fehlermeldung = Nothing
    Me.chkCalc345_ST.IsError = False
    Me.chkCalc345_ST.IsPflichtfeld = False
    Me.chkCalc345_ST.KillCheckByDisabling = False
    Me.chkCalc345_ST.Location = New System.Drawing.Point(620, 217)
    Me.chkCalc345_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.chkCalc345_ST.Name = "chkCalc345_ST"
    Me.chkCalc345_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.chkCalc345_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc345_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.chkCalc345_ST.Properties.Appearance.Options.UseBackColor = True
    Me.chkCalc345_ST.Properties.Appearance.Options.UseFont = True
    Me.chkCalc345_ST.Properties.Appearance.Options.UseForeColor = True
    Me.chkCalc345_ST.Properties.Appearance.Options.UseTextOptions = True
    Me.chkCalc345_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc345_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc345_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.chkCalc345_ST.Properties.AppearanceDisabled.Options.UseFont = True
    Me.chkCalc345_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.chkCalc345_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.chkCalc345_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc345_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc345_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.chkCalc345_ST.Properties.AppearanceFocused.Options.UseFont = True
    Me.chkCalc345_ST.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.chkCalc345_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.chkCalc345_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.chkCalc345_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkCalc345_ST.Properties.AutoWidth = True
    Me.chkCalc345_ST.Properties.Caption = ""
    Me.chkCalc345_ST.Properties.LookAndFeel.SkinName = "RentadorSkin"
    Me.chkCalc345_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chkCalc345_ST.Size = New System.Drawing.Size(23, 19)
    Me.chkCalc345_ST.TabIndex = 51
    Me.chkCalc345_ST.Tag = "Save"
    Me.chkCalc345_ST.ToolTip = "Sturm/Hagel"
    '
    'bsCalc345_ST
    '
    Me.bsCalc345_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_ST.EditValue = ""
    Me.bsCalc345_ST.Enabled = False
    Me.bsCalc345_ST.Fehlermeldung = Nothing
    Me.bsCalc345_ST.HideValueByDisabling = True
    Me.bsCalc345_ST.IsError = False
    Me.bsCalc345_ST.IsPflichtfeld = False
    Me.bsCalc345_ST.IsReadOnly = False
    Me.bsCalc345_ST.KillValueByDisabling = False
    Me.bsCalc345_ST.Location = New System.Drawing.Point(644, 214)
    Me.bsCalc345_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.bsCalc345_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.bsCalc345_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.bsCalc345_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.bsCalc345_ST.Name = "bsCalc345_ST"
    Me.bsCalc345_ST.NullByDisabled = True
    Me.bsCalc345_ST.NumericFormat = "n2"
    Me.bsCalc345_ST.Precision = 2
    Me.bsCalc345_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.bsCalc345_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_ST.Properties.Appearance.Options.UseFont = True
    Me.bsCalc345_ST.Properties.Appearance.Options.UseForeColor = True
    Me.bsCalc345_ST.Properties.Appearance.Options.UseTextOptions = True
    Me.bsCalc345_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.bsCalc345_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.bsCalc345_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.bsCalc345_ST.Properties.AppearanceDisabled.Options.UseFont = True
    Me.bsCalc345_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.bsCalc345_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.bsCalc345_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.bsCalc345_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_ST.Properties.AppearanceFocused.Options.UseFont = True
    Me.bsCalc345_ST.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.bsCalc345_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.bsCalc345_ST.Properties.AutoHeight = False
    Me.bsCalc345_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.bsCalc345_ST.Properties.DisplayFormat.FormatString = "c2"
    Me.bsCalc345_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.bsCalc345_ST.Properties.EditFormat.FormatString = "c2"
    Me.bsCalc345_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.bsCalc345_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.bsCalc345_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.bsCalc345_ST.Round1000 = False
    Me.bsCalc345_ST.ShowErrorMsg = True
    Me.bsCalc345_ST.ShowZeroValue = False
    Me.bsCalc345_ST.Size = New System.Drawing.Size(60, 25)
    Me.bsCalc345_ST.TabIndex = 52
    Me.bsCalc345_ST.Tag = "Save"
    '
    'unitCalc345_LW
    '
    Me.unitCalc345_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.unitCalc345_LW.Appearance.ForeColor = System.Drawing.Color.Black
    Me.unitCalc345_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.unitCalc345_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.unitCalc345_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.unitCalc345_LW.Location = New System.Drawing.Point(587, 219)
    Me.unitCalc345_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.unitCalc345_LW.LookAndFeel.UseDefaultLookAndFeel = False
    Me.unitCalc345_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.unitCalc345_LW.Name = "unitCalc345_LW"
    Me.unitCalc345_LW.Size = New System.Drawing.Size(19, 17)
    Me.unitCalc345_LW.TabIndex = 50
    Me.unitCalc345_LW.Text = "‰"
    '
    'bsCalc345_LW
    '
    Me.bsCalc345_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_LW.EditValue = ""
    Me.bsCalc345_LW.Enabled = False
    Me.bsCalc345_LW.Fehlermeldung = Nothing
    Me.bsCalc345_LW.HideValueByDisabling = True
    Me.bsCalc345_LW.IsError = False
    Me.bsCalc345_LW.IsPflichtfeld = False
    Me.bsCalc345_LW.IsReadOnly = False
    Me.bsCalc345_LW.KillValueByDisabling = False
    Me.bsCalc345_LW.Location = New System.Drawing.Point(523, 214)
    Me.bsCalc345_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.bsCalc345_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.bsCalc345_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.bsCalc345_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.bsCalc345_LW.Name = "bsCalc345_LW"
    Me.bsCalc345_LW.NullByDisabled = True
    Me.bsCalc345_LW.NumericFormat = "n2"
    Me.bsCalc345_LW.Precision = 2
    Me.bsCalc345_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
    Me.bsCalc345_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_LW.Properties.Appearance.Options.UseFont = True
    Me.bsCalc345_LW.Properties.Appearance.Options.UseForeColor = True
    Me.bsCalc345_LW.Properties.Appearance.Options.UseTextOptions = True
    Me.bsCalc345_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.bsCalc345_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.bsCalc345_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.bsCalc345_LW.Properties.AppearanceDisabled.Options.UseFont = True
    Me.bsCalc345_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.bsCalc345_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.bsCalc345_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.bsCalc345_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_LW.Properties.AppearanceFocused.Options.UseFont = True
    Me.bsCalc345_LW.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.bsCalc345_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.bsCalc345_LW.Properties.AutoHeight = False
    Me.bsCalc345_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.bsCalc345_LW.Properties.DisplayFormat.FormatString = "c2"
    Me.bsCalc345_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.bsCalc345_LW.Properties.EditFormat.FormatString = "c2"
    Me.bsCalc345_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.bsCalc345_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.bsCalc345_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.bsCalc345_LW.Round1000 = False
    Me.bsCalc345_LW.ShowErrorMsg = True
    Me.bsCalc345_LW.ShowZeroValue = False
    Me.bsCalc345_LW.Size = New System.Drawing.Size(60, 25)
    Me.bsCalc345_LW.TabIndex = 49
    Me.bsCalc345_LW.Tag = "Save"
    '
    'unitCalc345_ED
    '
    Me.unitCalc345_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.unitCalc345_ED.Appearance.ForeColor = System.Drawing.Color.Black
    Me.unitCalc345_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.unitCalc345_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.unitCalc345_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.unitCalc345_ED.Location = New System.Drawing.Point(467, 219)
    Me.unitCalc345_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.unitCalc345_ED.LookAndFeel.UseDefaultLookAndFeel = False
    Me.unitCalc345_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.unitCalc345_ED.Name = "unitCalc345_ED"
    Me.unitCalc345_ED.Size = New System.Drawing.Size(19, 17)
    Me.unitCalc345_ED.TabIndex = 47
    Me.unitCalc345_ED.Text = "‰"
    '
    'bsCalc345_ED
    '
    Me.bsCalc345_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_ED.EditValue = ""
    Me.bsCalc345_ED.Enabled = False
    Me.bsCalc345_ED.Fehlermeldung = Nothing
    Me.bsCalc345_ED.HideValueByDisabling = True
    Me.bsCalc345_ED.IsError = False
    Me.bsCalc345_ED.IsPflichtfeld = False
    Me.bsCalc345_ED.IsReadOnly = False
    Me.bsCalc345_ED.KillValueByDisabling = False
    Me.bsCalc345_ED.Location = New System.Drawing.Point(404, 214)
    Me.bsCalc345_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.bsCalc345_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.bsCalc345_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.bsCalc345_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.bsCalc345_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.bsCalc345_ED.Name = "bsCalc345_ED"
    Me.bsCalc345_ED.NullByDisabled = True
    Me.bsCalc345_ED.NumericFormat = "n2"
    Me.bsCalc345_ED.Precision = 2
    Me.bsCalc345_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True

  End Sub

End Class
