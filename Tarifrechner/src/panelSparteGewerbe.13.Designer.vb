Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.bsTerrorWE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsTerrorWE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsTerrorWE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsTerrorWE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsTerrorWE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWE.Properties.AutoHeight = False
        Me.bsTerrorWE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.bsTerrorWE.Properties.DisplayFormat.FormatString = "n2"
        Me.bsTerrorWE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTerrorWE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsTerrorWE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsTerrorWE.Round1000 = False
        Me.bsTerrorWE.ShowErrorMsg = True
        Me.bsTerrorWE.ShowZeroValue = False
        Me.bsTerrorWE.Size = New System.Drawing.Size(60, 25)
        Me.bsTerrorWE.TabIndex = 50
        Me.bsTerrorWE.Tag = "Save"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl23.Location = New System.Drawing.Point(460, 27)
        Me.LabelControl23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(17, 14)
        Me.LabelControl23.TabIndex = 4
        Me.LabelControl23.Text = "ED"
        Me.LabelControl23.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl24.Location = New System.Drawing.Point(340, 27)
        Me.LabelControl24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl24.TabIndex = 1
        Me.LabelControl24.Text = "FE"
        Me.LabelControl24.ToolTip = "Feuer"
        '
        'perCalc_BN_F
        '
        Me.perCalc_BN_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_F.EditValue = ""
        Me.perCalc_BN_F.Fehlermeldung = Nothing
        Me.perCalc_BN_F.HideValueByDisabling = False
        Me.perCalc_BN_F.IsError = False
        Me.perCalc_BN_F.IsPflichtfeld = False
        Me.perCalc_BN_F.IsReadOnly = True
        Me.perCalc_BN_F.KillValueByDisabling = True
        Me.perCalc_BN_F.Location = New System.Drawing.Point(340, 115)
        Me.perCalc_BN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_BN_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_BN_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_BN_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_BN_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_BN_F.Name = "perCalc_BN_F"
        Me.perCalc_BN_F.NullByDisabled = True
        Me.perCalc_BN_F.NumericFormat = "n0"
        Me.perCalc_BN_F.Precision = 0
        Me.perCalc_BN_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_BN_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_BN_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_BN_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_BN_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_BN_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_BN_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_BN_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_BN_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_BN_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_BN_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_BN_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_BN_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_BN_F.Properties.AutoHeight = False
        Me.perCalc_BN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_BN_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_BN_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_BN_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_BN_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_BN_F.Properties.ReadOnly = True
        Me.perCalc_BN_F.Round1000 = False
        Me.perCalc_BN_F.ShowErrorMsg = True
        Me.perCalc_BN_F.ShowZeroValue = False
        Me.perCalc_BN_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_BN_F.TabIndex = 23
        Me.perCalc_BN_F.TabStop = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl25.Location = New System.Drawing.Point(12, 54)
        Me.LabelControl25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(100, 14)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "Sondernachlass"
        '
        'unitCalc_DN_F
        '
        Me.unitCalc_DN_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_DN_F.Location = New System.Drawing.Point(404, 186)
        Me.unitCalc_DN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_DN_F.Name = "unitCalc_DN_F"
        Me.unitCalc_DN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_F.TabIndex = 42
        Me.unitCalc_DN_F.Text = "%"
        '
        'unitCalc_DN_ST
        '
        Me.unitCalc_DN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_DN_ST.Location = New System.Drawing.Point(764, 186)
        Me.unitCalc_DN_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_DN_ST.Name = "unitCalc_DN_ST"
        Me.unitCalc_DN_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_ST.TabIndex = 48
        Me.unitCalc_DN_ST.Text = "%"
        '
        'perCalc_DN_ST
        '
        Me.perCalc_DN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ST.EditValue = ""
        Me.perCalc_DN_ST.Fehlermeldung = Nothing
        Me.perCalc_DN_ST.HideValueByDisabling = False
        Me.perCalc_DN_ST.IsError = False
        Me.perCalc_DN_ST.IsPflichtfeld = False
        Me.perCalc_DN_ST.IsReadOnly = True
        Me.perCalc_DN_ST.KillValueByDisabling = True
        Me.perCalc_DN_ST.Location = New System.Drawing.Point(700, 181)
        Me.perCalc_DN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_DN_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_DN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_DN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_DN_ST.Name = "perCalc_DN_ST"
        Me.perCalc_DN_ST.NullByDisabled = True
        Me.perCalc_DN_ST.NumericFormat = "n0"
        Me.perCalc_DN_ST.Precision = 0
        Me.perCalc_DN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_DN_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_DN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ST.Properties.AutoHeight = False
        Me.perCalc_DN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_DN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_DN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_DN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_DN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_DN_ST.Properties.ReadOnly = True
        Me.perCalc_DN_ST.Round1000 = False
        Me.perCalc_DN_ST.ShowErrorMsg = True
        Me.perCalc_DN_ST.ShowZeroValue = False
        Me.perCalc_DN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_DN_ST.TabIndex = 47
        Me.perCalc_DN_ST.TabStop = False
        '
        'unitCalc_DN_LW
        '
        Me.unitCalc_DN_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_DN_LW.Location = New System.Drawing.Point(644, 186)
        Me.unitCalc_DN_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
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
        Me.perCalc_DN_LW.Location = New System.Drawing.Point(580, 181)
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
        Me.perCalc_DN_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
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
        Me.unitCalc_DN_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_DN_ED.Location = New System.Drawing.Point(524, 186)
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
        Me.perCalc_DN_ED.Location = New System.Drawing.Point(460, 181)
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
        Me.perCalc_DN_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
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
        'perCalc_DN_F
        '
        Me.perCalc_DN_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_F.EditValue = ""
        Me.perCalc_DN_F.Fehlermeldung = Nothing
        Me.perCalc_DN_F.HideValueByDisabling = False
        Me.perCalc_DN_F.IsError = False
        Me.perCalc_DN_F.IsPflichtfeld = False
        Me.perCalc_DN_F.IsReadOnly = True
        Me.perCalc_DN_F.KillValueByDisabling = True
        Me.perCalc_DN_F.Location = New System.Drawing.Point(340, 181)
        Me.perCalc_DN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_DN_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_DN_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_DN_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_DN_F.Name = "perCalc_DN_F"
        Me.perCalc_DN_F.NullByDisabled = True
        Me.perCalc_DN_F.NumericFormat = "n0"
        Me.perCalc_DN_F.Precision = 0
        Me.perCalc_DN_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_DN_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_DN_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_DN_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_DN_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_DN_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_DN_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_DN_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_DN_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_DN_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_DN_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_DN_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_F.Properties.AutoHeight = False
        Me.perCalc_DN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_DN_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_DN_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_DN_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_DN_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_DN_F.Properties.ReadOnly = True
        Me.perCalc_DN_F.Round1000 = False
        Me.perCalc_DN_F.ShowErrorMsg = True
        Me.perCalc_DN_F.ShowZeroValue = False
        Me.perCalc_DN_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_DN_F.TabIndex = 41
        Me.perCalc_DN_F.TabStop = False
        '
        'unitCalc_SN_F
        '
        Me.unitCalc_SN_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_SN_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_SN_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_SN_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_SN_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_SN_F.Location = New System.Drawing.Point(404, 54)
        Me.unitCalc_SN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_SN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_SN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_SN_F.Name = "unitCalc_SN_F"
        Me.unitCalc_SN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_SN_F.TabIndex = 3
        Me.unitCalc_SN_F.Text = "%"
        '
        'unitCalc_SN_ST
        '
        Me.unitCalc_SN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_SN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_SN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_SN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_SN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_SN_ST.Location = New System.Drawing.Point(764, 54)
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
        Me.perCalc_SN_ST.Enabled = False
        Me.perCalc_SN_ST.Fehlermeldung = Nothing
        Me.perCalc_SN_ST.HideValueByDisabling = True
        Me.perCalc_SN_ST.IsError = False
        Me.perCalc_SN_ST.IsPflichtfeld = False
        Me.perCalc_SN_ST.IsReadOnly = False
        Me.perCalc_SN_ST.KillValueByDisabling = False
        Me.perCalc_SN_ST.Location = New System.Drawing.Point(700, 49)
    End Sub

End Class
