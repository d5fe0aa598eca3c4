Partial Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur kann mit dem Windows Form-Designer bearbeitet werden. Die Bearbeitung mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'perCalc_RiZ_F
        '
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_F.Properties.AutoHeight = False
        Me.perCalc_RiZ_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_F.Round1000 = False
        Me.perCalc_RiZ_F.ShowErrorMsg = True
        Me.perCalc_RiZ_F.ShowZeroValue = False
        Me.perCalc_RiZ_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_F.TabIndex = 14
        Me.perCalc_RiZ_F.Tag = "Save"
        '
        'unitTerrorWEBU
        '
        Me.unitTerrorWEBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitTerrorWEBU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitTerrorWEBU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitTerrorWEBU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitTerrorWEBU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitTerrorWEBU.Location = New System.Drawing.Point(464, 186)
        Me.unitTerrorWEBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitTerrorWEBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitTerrorWEBU.Name = "unitTerrorWEBU"
        Me.unitTerrorWEBU.Size = New System.Drawing.Size(19, 17)
        Me.unitTerrorWEBU.TabIndex = 54
        Me.unitTerrorWEBU.Text = "‰"
        '
        'unitTerrorWE
        '
        Me.unitTerrorWE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitTerrorWE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitTerrorWE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitTerrorWE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitTerrorWE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitTerrorWE.Location = New System.Drawing.Point(464, 153)
        Me.unitTerrorWE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitTerrorWE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitTerrorWE.Name = "unitTerrorWE"
        Me.unitTerrorWE.Size = New System.Drawing.Size(19, 17)
        Me.unitTerrorWE.TabIndex = 51
        Me.unitTerrorWE.Text = "‰"
        '
        'bsTerrorWEBU
        '
        Me.bsTerrorWEBU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWEBU.EditValue = ""
        Me.bsTerrorWEBU.Fehlermeldung = Nothing
        Me.bsTerrorWEBU.HideValueByDisabling = False
        Me.bsTerrorWEBU.IsError = False
        Me.bsTerrorWEBU.IsPflichtfeld = False
        Me.bsTerrorWEBU.IsReadOnly = False
        Me.bsTerrorWEBU.KillValueByDisabling = True
        Me.bsTerrorWEBU.Location = New System.Drawing.Point(400, 181)
        Me.bsTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsTerrorWEBU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTerrorWEBU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWEBU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTerrorWEBU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTerrorWEBU.Name = "bsTerrorWEBU"
        Me.bsTerrorWEBU.NullByDisabled = True
        Me.bsTerrorWEBU.NumericFormat = "n3"
        Me.bsTerrorWEBU.Precision = 3
        Me.bsTerrorWEBU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTerrorWEBU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWEBU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWEBU.Properties.AutoHeight = False
        Me.bsTerrorWEBU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsTerrorWEBU.Properties.DisplayFormat.FormatString = "n2"
        Me.bsTerrorWEBU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsTerrorWEBU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsTerrorWEBU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsTerrorWEBU.Round1000 = False
        Me.bsTerrorWEBU.ShowErrorMsg = True
        Me.bsTerrorWEBU.ShowZeroValue = False
        Me.bsTerrorWEBU.Size = New System.Drawing.Size(60, 25)
        Me.bsTerrorWEBU.TabIndex = 53
        Me.bsTerrorWEBU.Tag = "Save"
        '
        'lblTerrorWE
        '
        Me.lblTerrorWE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblTerrorWE.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTerrorWE.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTerrorWE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTerrorWE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTerrorWE.Location = New System.Drawing.Point(12, 153)
        Me.lblTerrorWE.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTerrorWE.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblTerrorWE.Name = "lblTerrorWE"
        Me.lblTerrorWE.Size = New System.Drawing.Size(277, 14)
        Me.lblTerrorWE.TabIndex = 49
        Me.lblTerrorWE.Text = "Wiedereinschluss Schäden durch Terrorakte"
        '
        'lblTerrorWEBU
        '
        Me.lblTerrorWEBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblTerrorWEBU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTerrorWEBU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTerrorWEBU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTerrorWEBU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTerrorWEBU.Location = New System.Drawing.Point(12, 186)
        Me.lblTerrorWEBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTerrorWEBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTerrorWEBU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblTerrorWEBU.Name = "lblTerrorWEBU"
        Me.lblTerrorWEBU.Size = New System.Drawing.Size(378, 14)
        Me.lblTerrorWEBU.TabIndex = 52
        Me.lblTerrorWEBU.Text = "Wiedereinschluss Schäden durch Terrorakte (Ertragsausfall)"
        '
        'bsTerrorWE
        '
        Me.bsTerrorWE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWE.EditValue = ""
        Me.bsTerrorWE.Fehlermeldung = Nothing
        Me.bsTerrorWE.HideValueByDisabling = False
        Me.bsTerrorWE.IsError = False
        Me.bsTerrorWE.IsPflichtfeld = False
        Me.bsTerrorWE.IsReadOnly = False
        Me.bsTerrorWE.KillValueByDisabling = True
        Me.bsTerrorWE.Location = New System.Drawing.Point(400, 148)
        Me.bsTerrorWE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsTerrorWE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsTerrorWE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsTerrorWE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsTerrorWE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsTerrorWE.Name = "bsTerrorWE"
        Me.bsTerrorWE.NullByDisabled = True
        Me.bsTerrorWE.NumericFormat = "n3"
        Me.bsTerrorWE.Precision = 3
        Me.bsTerrorWE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsTerrorWE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWE.Properties.Appearance.Options.UseFont = True
        Me.bsTerrorWE.Properties.Appearance.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsTerrorWE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsTerrorWE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsTerrorWE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsTerrorWE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsTerrorWE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsTerrorWE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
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
        Me.bsTerrorWE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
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
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl24.Location = New System.Drawing.Point(400, 27)
        Me.LabelControl24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl24.TabIndex = 1
        Me.LabelControl24.Text = "FE"
        Me.LabelControl24.ToolTip = "Feuer"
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
        Me.unitCalc_DN_F.Location = New System.Drawing.Point(464, 120)
        Me.unitCalc_DN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_DN_F.Name = "unitCalc_DN_F"
        Me.unitCalc_DN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_F.TabIndex = 42
        Me.unitCalc_DN_F.Text = "%"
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
        Me.perCalc_DN_F.Location = New System.Drawing.Point(400, 115)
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
        Me.perCalc_DN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.unitCalc_SN_F.Location = New System.Drawing.Point(464, 54)
        Me.unitCalc_SN_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_SN_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_SN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_SN_F.Name = "unitCalc_SN_F"
        Me.unitCalc_SN_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_SN_F.TabIndex = 3
        Me.unitCalc_SN_F.Text = "%"
        '
        'perCalc_SN_F
        '
        Me.perCalc_SN_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_F.EditValue = ""
        Me.perCalc_SN_F.Fehlermeldung = Nothing
        Me.perCalc_SN_F.HideValueByDisabling = True
        Me.perCalc_SN_F.IsError = False
        Me.perCalc_SN_F.IsPflichtfeld = False
        Me.perCalc_SN_F.IsReadOnly = False
        Me.perCalc_SN_F.KillValueByDisabling = False
        Me.perCalc_SN_F.Location = New System.Drawing.Point(400, 49)
        Me.perCalc_SN_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_SN_F.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_SN_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_SN_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_SN_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_SN_F.Name = "perCalc_SN_F"
        Me.perCalc_SN_F.NullByDisabled = True
        Me.perCalc_SN_F.NumericFormat = "n2"
        Me.perCalc_SN_F.Precision = 2
        Me.perCalc_SN_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_SN_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_SN_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_SN_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_SN_F.Properties.AutoHeight = False
        Me.perCalc_SN_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_SN_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_SN_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_SN_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_SN_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_SN_F.Round1000 = False
        Me.perCalc_SN_F.ShowErrorMsg = True
        Me.perCalc_SN_F.ShowZeroValue = False
        Me.perCalc_SN_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_SN_F.TabIndex = 2
        Me.perCalc_SN_F.Tag = "Save"
        '
        'grp06_BesGefahrenFeuer
        '
        Me.grp06_BesGefahrenFeuer.AktivesPanel = False
        Me.grp06_BesGefahrenFeuer.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp06_BesGefahrenFeuer.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp06_BesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06_BesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp06_BesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp06_BesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp06_BesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp06_BesGefahrenFeuer.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp06_BesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp06_BesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp06_BesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartUmgebung)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartUmgebung)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.GenLabel15)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.optBetriebUmgebung)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.PictureBox12)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.GenLabel34)
        Me.grp06_BesGefahrenFeuer.Controls.Add(Me.PictureBox14)
        Me.grp06_BesGefahrenFeuer.Enabled = False
        Me.grp06_BesGefahrenFeuer.FireScrollEventOnMouseWheel = True
        Me.grp06_BesGefahrenFeuer.Label = "Gefahrenverhältnisse Feuer - Umgebung"
        Me.grp06_BesGefahrenFeuer.Location = New System.Drawing.Point(0, 672)
        Me.grp06_BesGefahrenFeuer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp06_BesGefahrenFeuer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp06_BesGefahrenFeuer.Margin = New System.Windows.Forms.Padding(5)
        Me.grp06_BesGefahrenFeuer.Name = "grp06_BesGefahrenFeuer"
        Me.grp06_BesGefahrenFeuer.Padding = New System.Windows.Forms.Padding(5)
        Me.grp06_BesGefahrenFeuer.Size = New System.Drawing.Size(944, 195)
        Me.grp06_BesGefahrenFeuer.TabIndex = 5
        Me.grp06_BesGefahrenFeuer.UseDisabledStatePainter = False
        '
        'cmdAddBetriebsartUmgebung
        '
        Me.cmdAddBetriebsartUmgebung.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddBetriebsartUmgebung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddBetriebsartUmgebung.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseBackColor = True
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseFont = True
        Me.cmdAddBetriebsartUmgebung.Appearance.Options.UseForeColor = True
        Me.cmdAddBetriebsartUmgebung.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddBetriebsartUmgebung.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAddBetriebsartUmgebung.Location = New System.Drawing.Point(12, 154)
        Me.cmdAddBetriebsartUmgebung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddBetriebsartUmgebung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddBetriebsartUmgebung.Name = "cmdAddBetriebsartUmgebung"
        Me.cmdAddBetriebsartUmgebung.Size = New System.Drawing.Size(169, 25)
        Me.cmdAddBetriebsartUmgebung.TabIndex = 15
        Me.cmdAddBetriebsartUmgebung.TabStop = False
        Me.cmdAddBetriebsartUmgebung.Text = "Betriebsart hinzufügen"
        '
        'objListeBetriebsartUmgebung
        '
        Me.objListeBetriebsartUmgebung.AllowDelete = True
        Me.objListeBetriebsartUmgebung.AllowEdit = True
        Me.objListeBetriebsartUmgebung.BackColor = System.Drawing.Color.Transparent
        Me.objListeBetriebsartUmgebung.BANR = Nothing
        Me.objListeBetriebsartUmgebung.FEAnfrageOderVerbot = False
        Me.objListeBetriebsartUmgebung.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objListeBetriebsartUmgebung.HinweisText = "Bitte erfassen Sie die Betriebe in der Umgebung"
        Me.objListeBetriebsartUmgebung.LfdNummer = 0
        Me.objListeBetriebsartUmgebung.Location = New System.Drawing.Point(12, 88)
        Me.objListeBetriebsartUmgebung.Name = "objListeBetriebsartUmgebung"
        Me.objListeBetriebsartUmgebung.ShowAnteil = False
        Me.objListeBetriebsartUmgebung.ShowCaptionLine = True
        Me.objListeBetriebsartUmgebung.ShowDataRow = True
        Me.objListeBetriebsartUmgebung.Size = New System.Drawing.Size(923, 60)
        Me.objListeBetriebsartUmgebung.TabIndex = 14
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel15.Location = New System.Drawing.Point(12, 70)
        Me.GenLabel15.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(112, 14)
        Me.GenLabel15.TabIndex = 13
        Me.GenLabel15.Text = "Wenn ja, welche?"
        '
        'optBetriebUmgebung
        '
        Me.optBetriebUmgebung.Location = New System.Drawing.Point(400, 29)
        Me.optBetriebUmgebung.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optBetriebUmgebung.Name = "optBetriebUmgebung"
        Me.optBetriebUmgebung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBetriebUmgebung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseBackColor = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.Appearance.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBetriebUmgebung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebUmgebung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBetriebUmgebung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Nein"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(-1S, Short), "Unbekannt")})
    End Sub

End Class
