Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_ZS1_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ZS1_FE.Properties.AutoHeight = False
        bsCalc_ZS1_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_ZS1_FE.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ZS1_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_FE.Properties.EditFormat.FormatString = "c2"
        bsCalc_ZS1_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ZS1_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ZS1_FE.Properties.ReadOnly = True
        bsCalc_ZS1_FE.Round1000 = False
        bsCalc_ZS1_FE.ShowErrorMsg = True
        bsCalc_ZS1_FE.ShowZeroValue = False
        bsCalc_ZS1_FE.Size = New System.Drawing.Size(60, 25)
        bsCalc_ZS1_FE.TabIndex = 18
        bsCalc_ZS1_FE.TabStop = False
        '
        'GenLabel6
        '
        GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel6.Location = New System.Drawing.Point(644, 116)
        GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel6.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel6.Name = "GenLabel6"
        GenLabel6.Size = New System.Drawing.Size(19, 17)
        GenLabel6.TabIndex = 23
        GenLabel6.Text = "‰"
        '
        'bsCalc_ZS1_ST
        '
        bsCalc_ZS1_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ZS1_ST.EditValue = ""
        bsCalc_ZS1_ST.Fehlermeldung = Nothing
        bsCalc_ZS1_ST.HideValueByDisabling = False
        bsCalc_ZS1_ST.IsError = False
        bsCalc_ZS1_ST.IsPflichtfeld = False
        bsCalc_ZS1_ST.IsReadOnly = True
        bsCalc_ZS1_ST.KillValueByDisabling = True
        bsCalc_ZS1_ST.Location = New System.Drawing.Point(580, 111)
        bsCalc_ZS1_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_ZS1_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_ZS1_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ZS1_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_ZS1_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_ZS1_ST.Name = "bsCalc_ZS1_ST"
        bsCalc_ZS1_ST.NullByDisabled = True
        bsCalc_ZS1_ST.NumericFormat = "n5"
        bsCalc_ZS1_ST.Precision = 5
        bsCalc_ZS1_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_ZS1_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        bsCalc_ZS1_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        bsCalc_ZS1_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_ST.Properties.Appearance.Options.UseBackColor = True
        bsCalc_ZS1_ST.Properties.Appearance.Options.UseFont = True
        bsCalc_ZS1_ST.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ZS1_ST.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ZS1_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ZS1_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ZS1_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_ST.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ZS1_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_ZS1_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ZS1_ST.Properties.AutoHeight = False
        bsCalc_ZS1_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_ZS1_ST.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ZS1_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_ST.Properties.EditFormat.FormatString = "c2"
        bsCalc_ZS1_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ZS1_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ZS1_ST.Properties.ReadOnly = True
        bsCalc_ZS1_ST.Round1000 = False
        bsCalc_ZS1_ST.ShowErrorMsg = True
        bsCalc_ZS1_ST.ShowZeroValue = False
        bsCalc_ZS1_ST.Size = New System.Drawing.Size(60, 25)
        bsCalc_ZS1_ST.TabIndex = 22
        bsCalc_ZS1_ST.TabStop = False
        '
        'GenLabel7
        '
        GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel7.Location = New System.Drawing.Point(404, 116)
        GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel7.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel7.Name = "GenLabel7"
        GenLabel7.Size = New System.Drawing.Size(19, 17)
        GenLabel7.TabIndex = 19
        GenLabel7.Text = "‰"
        '
        'GenLabel8
        '
        GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel8.Location = New System.Drawing.Point(524, 116)
        GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel8.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel8.Name = "GenLabel8"
        GenLabel8.Size = New System.Drawing.Size(19, 17)
        GenLabel8.TabIndex = 21
        GenLabel8.Text = "‰"
        '
        'bsCalc_ZS1_LW
        '
        bsCalc_ZS1_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ZS1_LW.EditValue = ""
        bsCalc_ZS1_LW.Fehlermeldung = Nothing
        bsCalc_ZS1_LW.HideValueByDisabling = False
        bsCalc_ZS1_LW.IsError = False
        bsCalc_ZS1_LW.IsPflichtfeld = False
        bsCalc_ZS1_LW.IsReadOnly = True
        bsCalc_ZS1_LW.KillValueByDisabling = True
        bsCalc_ZS1_LW.Location = New System.Drawing.Point(460, 111)
        bsCalc_ZS1_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_ZS1_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_ZS1_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_ZS1_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_ZS1_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_ZS1_LW.Name = "bsCalc_ZS1_LW"
        bsCalc_ZS1_LW.NullByDisabled = True
        bsCalc_ZS1_LW.NumericFormat = "n5"
        bsCalc_ZS1_LW.Precision = 5
        bsCalc_ZS1_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_ZS1_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        bsCalc_ZS1_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_LW.Properties.Appearance.Options.UseBackColor = True
        bsCalc_ZS1_LW.Properties.Appearance.Options.UseFont = True
        bsCalc_ZS1_LW.Properties.Appearance.Options.UseForeColor = True
        bsCalc_ZS1_LW.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_ZS1_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_ZS1_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ZS1_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_LW.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_ZS1_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_ZS1_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_ZS1_LW.Properties.AutoHeight = False
        bsCalc_ZS1_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_ZS1_LW.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_ZS1_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_LW.Properties.EditFormat.FormatString = "c2"
        bsCalc_ZS1_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_ZS1_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_ZS1_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_ZS1_LW.Properties.ReadOnly = True
        bsCalc_ZS1_LW.Round1000 = False
        bsCalc_ZS1_LW.ShowErrorMsg = True
        bsCalc_ZS1_LW.ShowZeroValue = False
        bsCalc_ZS1_LW.Size = New System.Drawing.Size(60, 25)
        bsCalc_ZS1_LW.TabIndex = 20
        bsCalc_ZS1_LW.TabStop = False
        '
        'lblCalc_BesGef_GG
        '
        lblCalc_BesGef_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        lblCalc_BesGef_GG.Appearance.ForeColor = System.Drawing.Color.Black
        lblCalc_BesGef_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblCalc_BesGef_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lblCalc_BesGef_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblCalc_BesGef_GG.Location = New System.Drawing.Point(12, 83)
        lblCalc_BesGef_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        lblCalc_BesGef_GG.LookAndFeel.UseDefaultLookAndFeel = False
        lblCalc_BesGef_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        lblCalc_BesGef_GG.Name = "lblCalc_BesGef_GG"
        lblCalc_BesGef_GG.Size = New System.Drawing.Size(207, 14)
        lblCalc_BesGef_GG.TabIndex = 10
        lblCalc_BesGef_GG.Text = "Besondere Gefahrenverhältnisse"
        '
        'bsCalc_BesGef_FE
        '
        bsCalc_BesGef_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_FE.EditValue = ""
        bsCalc_BesGef_FE.Fehlermeldung = Nothing
        bsCalc_BesGef_FE.HideValueByDisabling = False
        bsCalc_BesGef_FE.IsError = False
        bsCalc_BesGef_FE.IsPflichtfeld = False
        bsCalc_BesGef_FE.IsReadOnly = True
        bsCalc_BesGef_FE.KillValueByDisabling = True
        bsCalc_BesGef_FE.Location = New System.Drawing.Point(340, 79)
        bsCalc_BesGef_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_BesGef_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_BesGef_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_BesGef_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_BesGef_FE.Name = "bsCalc_BesGef_FE"
        bsCalc_BesGef_FE.NullByDisabled = True
        bsCalc_BesGef_FE.NumericFormat = "n5"
        bsCalc_BesGef_FE.Precision = 5
        bsCalc_BesGef_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_BesGef_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        bsCalc_BesGef_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_FE.Properties.Appearance.Options.UseBackColor = True
        bsCalc_BesGef_FE.Properties.Appearance.Options.UseFont = True
        bsCalc_BesGef_FE.Properties.Appearance.Options.UseForeColor = True
        bsCalc_BesGef_FE.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_BesGef_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_BesGef_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_FE.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_BesGef_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_FE.Properties.AutoHeight = False
        bsCalc_BesGef_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_BesGef_FE.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_BesGef_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_FE.Properties.EditFormat.FormatString = "c2"
        bsCalc_BesGef_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_BesGef_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_BesGef_FE.Properties.ReadOnly = True
        bsCalc_BesGef_FE.Round1000 = False
        bsCalc_BesGef_FE.ShowErrorMsg = True
        bsCalc_BesGef_FE.ShowZeroValue = False
        bsCalc_BesGef_FE.Size = New System.Drawing.Size(60, 25)
        bsCalc_BesGef_FE.TabIndex = 11
        bsCalc_BesGef_FE.TabStop = False
        '
        'GenLabel2
        '
        GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel2.Location = New System.Drawing.Point(644, 84)
        GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel2.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel2.Name = "GenLabel2"
        GenLabel2.Size = New System.Drawing.Size(19, 17)
        GenLabel2.TabIndex = 16
        GenLabel2.Text = "‰"
        '
        'bsCalc_BesGef_ST
        '
        bsCalc_BesGef_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_ST.EditValue = ""
        bsCalc_BesGef_ST.Fehlermeldung = Nothing
        bsCalc_BesGef_ST.HideValueByDisabling = False
        bsCalc_BesGef_ST.IsError = False
        bsCalc_BesGef_ST.IsPflichtfeld = False
        bsCalc_BesGef_ST.IsReadOnly = True
        bsCalc_BesGef_ST.KillValueByDisabling = True
        bsCalc_BesGef_ST.Location = New System.Drawing.Point(580, 79)
        bsCalc_BesGef_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_BesGef_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_BesGef_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_BesGef_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_BesGef_ST.Name = "bsCalc_BesGef_ST"
        bsCalc_BesGef_ST.NullByDisabled = True
        bsCalc_BesGef_ST.NumericFormat = "n5"
        bsCalc_BesGef_ST.Precision = 5
        bsCalc_BesGef_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_BesGef_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        bsCalc_BesGef_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        bsCalc_BesGef_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_ST.Properties.Appearance.Options.UseBackColor = True
        bsCalc_BesGef_ST.Properties.Appearance.Options.UseFont = True
        bsCalc_BesGef_ST.Properties.Appearance.Options.UseForeColor = True
        bsCalc_BesGef_ST.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_BesGef_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_BesGef_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_ST.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_BesGef_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_ST.Properties.AutoHeight = False
        bsCalc_BesGef_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_BesGef_ST.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_BesGef_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_ST.Properties.EditFormat.FormatString = "c2"
        bsCalc_BesGef_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_BesGef_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_BesGef_ST.Properties.ReadOnly = True
        bsCalc_BesGef_ST.Round1000 = False
        bsCalc_BesGef_ST.ShowErrorMsg = True
        bsCalc_BesGef_ST.ShowZeroValue = False
        bsCalc_BesGef_ST.Size = New System.Drawing.Size(60, 25)
        bsCalc_BesGef_ST.TabIndex = 15
        bsCalc_BesGef_ST.TabStop = False
        '
        'GenLabel3
        '
        GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel3.Location = New System.Drawing.Point(404, 84)
        GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel3.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel3.Name = "GenLabel3"
        GenLabel3.Size = New System.Drawing.Size(19, 17)
        GenLabel3.TabIndex = 12
        GenLabel3.Text = "‰"
        '
        'GenLabel4
        '
        GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        GenLabel4.Location = New System.Drawing.Point(524, 84)
        GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        GenLabel4.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        GenLabel4.Name = "GenLabel4"
        GenLabel4.Size = New System.Drawing.Size(19, 17)
        GenLabel4.TabIndex = 14
        GenLabel4.Text = "‰"
        '
        'bsCalc_BesGef_LW
        '
        bsCalc_BesGef_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_LW.EditValue = ""
        bsCalc_BesGef_LW.Fehlermeldung = Nothing
        bsCalc_BesGef_LW.HideValueByDisabling = False
        bsCalc_BesGef_LW.IsError = False
        bsCalc_BesGef_LW.IsPflichtfeld = False
        bsCalc_BesGef_LW.IsReadOnly = True
        bsCalc_BesGef_LW.KillValueByDisabling = True
        bsCalc_BesGef_LW.Location = New System.Drawing.Point(460, 79)
        bsCalc_BesGef_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        bsCalc_BesGef_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        bsCalc_BesGef_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        bsCalc_BesGef_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        bsCalc_BesGef_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        bsCalc_BesGef_LW.Name = "bsCalc_BesGef_LW"
        bsCalc_BesGef_LW.NullByDisabled = True
        bsCalc_BesGef_LW.NumericFormat = "n5"
        bsCalc_BesGef_LW.Precision = 5
        bsCalc_BesGef_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        bsCalc_BesGef_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        bsCalc_BesGef_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_LW.Properties.Appearance.Options.UseBackColor = True
        bsCalc_BesGef_LW.Properties.Appearance.Options.UseFont = True
        bsCalc_BesGef_LW.Properties.Appearance.Options.UseForeColor = True
        bsCalc_BesGef_LW.Properties.Appearance.Options.UseTextOptions = True
        bsCalc_BesGef_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.Options.UseFont = True
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        bsCalc_BesGef_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_LW.Properties.AppearanceFocused.Options.UseFont = True
        bsCalc_BesGef_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        bsCalc_BesGef_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        bsCalc_BesGef_LW.Properties.AutoHeight = False
        bsCalc_BesGef_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        bsCalc_BesGef_LW.Properties.DisplayFormat.FormatString = "c2"
        bsCalc_BesGef_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_LW.Properties.EditFormat.FormatString = "c2"
        bsCalc_BesGef_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        bsCalc_BesGef_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        bsCalc_BesGef_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        bsCalc_BesGef_LW.Properties.ReadOnly = True
        bsCalc_BesGef_LW.Round1000 = False
        bsCalc_BesGef_LW.ShowErrorMsg = True
        bsCalc_BesGef_LW.ShowZeroValue = False
        bsCalc_BesGef_LW.Size = New System.Drawing.Size(60, 25)
        bsCalc_BesGef_LW.TabIndex = 13
        bsCalc_BesGef_LW.TabStop = False
        '
        'lblCalc_GBS_GG
        '
        lblCalc_GBS_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        lblCalc_GBS_GG.Appearance.ForeColor = System.Drawing.Color.Black
        lblCalc_GBS_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblCalc_GBS_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lblCalc_GBS_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblCalc_GBS_GG.Location = New System.Drawing.Point(12, 51)
        lblCalc_GBS_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        lblCalc_GBS_GG.LookAndFeel.UseDefaultLookAndFeel = False
        lblCalc_GBS_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        lblCalc_GBS_GG.Name = "lblCalc_GBS_GG"
        lblCalc_GBS_GG.Size = New System.Drawing.Size(295, 14)
        lblCalc_GBS_GG.TabIndex = 0
        lblCalc_GBS_GG.Text = "Grundbeitragssatz"
        '
        'unitCalc_GBS_ST
        '
        unitCalc_GBS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class
