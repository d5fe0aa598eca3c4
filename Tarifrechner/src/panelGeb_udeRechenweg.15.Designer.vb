Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'bsCalc_ZusGef_ST
        '
        Me.bsCalc_ZusGef_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZusGef_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZusGef_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_ZusGef_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZusGef_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZusGef_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZusGef_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_ST.Properties.AutoHeight = False
        Me.bsCalc_ZusGef_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZusGef_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZusGef_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZusGef_ST.Properties.ReadOnly = True
        Me.bsCalc_ZusGef_ST.Round1000 = False
        Me.bsCalc_ZusGef_ST.ShowErrorMsg = True
        Me.bsCalc_ZusGef_ST.ShowZeroValue = False
        Me.bsCalc_ZusGef_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZusGef_ST.TabIndex = 37
        Me.bsCalc_ZusGef_ST.TabStop = False
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel17.Location = New System.Drawing.Point(404, 212)
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel17.TabIndex = 36
        Me.GenLabel17.Text = "‰"
        '
        'lblCalc_ZS2_GG
        '
        Me.lblCalc_ZS2_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZS2_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZS2_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZS2_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZS2_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_ZS2_GG.Location = New System.Drawing.Point(12, 179)
        Me.lblCalc_ZS2_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZS2_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZS2_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_ZS2_GG.Name = "lblCalc_ZS2_GG"
        Me.lblCalc_ZS2_GG.Size = New System.Drawing.Size(104, 14)
        Me.lblCalc_ZS2_GG.TabIndex = 29
        Me.lblCalc_ZS2_GG.Text = "Zwischensumme"
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel14.Location = New System.Drawing.Point(644, 180)
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel14.TabIndex = 33
        Me.GenLabel14.Text = "‰"
        '
        'bsCalc_ZS2_ST
        '
        Me.bsCalc_ZS2_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_ST.EditValue = ""
        Me.bsCalc_ZS2_ST.Fehlermeldung = Nothing
        Me.bsCalc_ZS2_ST.HideValueByDisabling = False
        Me.bsCalc_ZS2_ST.IsError = False
        Me.bsCalc_ZS2_ST.IsPflichtfeld = False
        Me.bsCalc_ZS2_ST.IsReadOnly = True
        Me.bsCalc_ZS2_ST.KillValueByDisabling = True
        Me.bsCalc_ZS2_ST.Location = New System.Drawing.Point(580, 175)
        Me.bsCalc_ZS2_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS2_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS2_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS2_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS2_ST.Name = "bsCalc_ZS2_ST"
        Me.bsCalc_ZS2_ST.NullByDisabled = True
        Me.bsCalc_ZS2_ST.NumericFormat = "n5"
        Me.bsCalc_ZS2_ST.Precision = 5
        Me.bsCalc_ZS2_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS2_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS2_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_ZS2_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS2_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS2_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS2_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS2_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_ST.Properties.AutoHeight = False
        Me.bsCalc_ZS2_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZS2_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZS2_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZS2_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZS2_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZS2_ST.Properties.ReadOnly = True
        Me.bsCalc_ZS2_ST.Round1000 = False
        Me.bsCalc_ZS2_ST.ShowErrorMsg = True
        Me.bsCalc_ZS2_ST.ShowZeroValue = False
        Me.bsCalc_ZS2_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZS2_ST.TabIndex = 32
        Me.bsCalc_ZS2_ST.TabStop = False
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel16.Location = New System.Drawing.Point(524, 180)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel16.TabIndex = 31
        Me.GenLabel16.Text = "‰"
        '
        'bsCalc_ZS2_LW
        '
        Me.bsCalc_ZS2_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_LW.EditValue = ""
        Me.bsCalc_ZS2_LW.Fehlermeldung = Nothing
        Me.bsCalc_ZS2_LW.HideValueByDisabling = False
        Me.bsCalc_ZS2_LW.IsError = False
        Me.bsCalc_ZS2_LW.IsPflichtfeld = False
        Me.bsCalc_ZS2_LW.IsReadOnly = True
        Me.bsCalc_ZS2_LW.KillValueByDisabling = True
        Me.bsCalc_ZS2_LW.Location = New System.Drawing.Point(460, 175)
        Me.bsCalc_ZS2_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS2_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS2_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS2_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS2_LW.Name = "bsCalc_ZS2_LW"
        Me.bsCalc_ZS2_LW.NullByDisabled = True
        Me.bsCalc_ZS2_LW.NumericFormat = "n5"
        Me.bsCalc_ZS2_LW.Precision = 5
        Me.bsCalc_ZS2_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS2_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS2_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS2_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS2_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS2_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS2_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_LW.Properties.AutoHeight = False
        Me.bsCalc_ZS2_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZS2_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZS2_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZS2_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZS2_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZS2_LW.Properties.ReadOnly = True
        Me.bsCalc_ZS2_LW.Round1000 = False
        Me.bsCalc_ZS2_LW.ShowErrorMsg = True
        Me.bsCalc_ZS2_LW.ShowZeroValue = False
        Me.bsCalc_ZS2_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZS2_LW.TabIndex = 30
        Me.bsCalc_ZS2_LW.TabStop = False
        '
        'lblCalc_SBNL_GG
        '
        Me.lblCalc_SBNL_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_SBNL_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_SBNL_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_SBNL_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_SBNL_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_SBNL_GG.Location = New System.Drawing.Point(12, 147)
        Me.lblCalc_SBNL_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_SBNL_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_SBNL_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_SBNL_GG.Name = "lblCalc_SBNL_GG"
        Me.lblCalc_SBNL_GG.Size = New System.Drawing.Size(135, 14)
        Me.lblCalc_SBNL_GG.TabIndex = 24
        Me.lblCalc_SBNL_GG.Text = "./. Selbstbehaltrabatt"
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(644, 148)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel10.TabIndex = 28
        Me.GenLabel10.Text = "‰"
        '
        'bsCalc_SBNL_ST
        '
        Me.bsCalc_SBNL_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_SBNL_ST.EditValue = ""
        Me.bsCalc_SBNL_ST.Fehlermeldung = Nothing
        Me.bsCalc_SBNL_ST.HideValueByDisabling = False
        Me.bsCalc_SBNL_ST.IsError = False
        Me.bsCalc_SBNL_ST.IsPflichtfeld = False
        Me.bsCalc_SBNL_ST.IsReadOnly = True
        Me.bsCalc_SBNL_ST.KillValueByDisabling = True
        Me.bsCalc_SBNL_ST.Location = New System.Drawing.Point(580, 143)
        Me.bsCalc_SBNL_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_SBNL_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_SBNL_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_SBNL_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_SBNL_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_SBNL_ST.Name = "bsCalc_SBNL_ST"
        Me.bsCalc_SBNL_ST.NullByDisabled = True
        Me.bsCalc_SBNL_ST.NumericFormat = "n5"
        Me.bsCalc_SBNL_ST.Precision = 5
        Me.bsCalc_SBNL_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_SBNL_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_SBNL_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_SBNL_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_SBNL_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_SBNL_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_SBNL_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_SBNL_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_SBNL_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_SBNL_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_SBNL_ST.Properties.AutoHeight = False
        Me.bsCalc_SBNL_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_SBNL_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_SBNL_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_SBNL_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_SBNL_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_SBNL_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_SBNL_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_SBNL_ST.Properties.ReadOnly = True
        Me.bsCalc_SBNL_ST.Round1000 = False
        Me.bsCalc_SBNL_ST.ShowErrorMsg = True
        Me.bsCalc_SBNL_ST.ShowZeroValue = False
        Me.bsCalc_SBNL_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_SBNL_ST.TabIndex = 27
        Me.bsCalc_SBNL_ST.TabStop = False
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel12.Location = New System.Drawing.Point(524, 148)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel12.TabIndex = 26
        Me.GenLabel12.Text = "‰"
        '
        'bsCalc_SBNL_LW
        '
        Me.bsCalc_SBNL_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_SBNL_LW.EditValue = ""
        Me.bsCalc_SBNL_LW.Fehlermeldung = Nothing
        Me.bsCalc_SBNL_LW.HideValueByDisabling = False
        Me.bsCalc_SBNL_LW.IsError = False
        Me.bsCalc_SBNL_LW.IsPflichtfeld = False
        Me.bsCalc_SBNL_LW.IsReadOnly = True
        Me.bsCalc_SBNL_LW.KillValueByDisabling = True
        Me.bsCalc_SBNL_LW.Location = New System.Drawing.Point(460, 143)
        Me.bsCalc_SBNL_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_SBNL_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_SBNL_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_SBNL_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_SBNL_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_SBNL_LW.Name = "bsCalc_SBNL_LW"
        Me.bsCalc_SBNL_LW.NullByDisabled = True
        Me.bsCalc_SBNL_LW.NumericFormat = "n5"
        Me.bsCalc_SBNL_LW.Precision = 5
        Me.bsCalc_SBNL_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_SBNL_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_SBNL_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_SBNL_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_SBNL_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_SBNL_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_SBNL_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_SBNL_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_SBNL_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_SBNL_LW.Properties.AutoHeight = False
        Me.bsCalc_SBNL_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_SBNL_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_SBNL_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_SBNL_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_SBNL_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_SBNL_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_SBNL_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_SBNL_LW.Properties.ReadOnly = True
        Me.bsCalc_SBNL_LW.Round1000 = False
        Me.bsCalc_SBNL_LW.ShowErrorMsg = True
        Me.bsCalc_SBNL_LW.ShowZeroValue = False
        Me.bsCalc_SBNL_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_SBNL_LW.TabIndex = 25
        Me.bsCalc_SBNL_LW.TabStop = False
        '
        'lblCalc_ZS1_GG
        '
        Me.lblCalc_ZS1_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZS1_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZS1_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZS1_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZS1_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_ZS1_GG.Location = New System.Drawing.Point(12, 115)
        Me.lblCalc_ZS1_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZS1_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZS1_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_ZS1_GG.Name = "lblCalc_ZS1_GG"
        Me.lblCalc_ZS1_GG.Size = New System.Drawing.Size(104, 14)
        Me.lblCalc_ZS1_GG.TabIndex = 17
        Me.lblCalc_ZS1_GG.Text = "Zwischensumme"
        '
        'bsCalc_ZS1_FE
        '
        Me.bsCalc_ZS1_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS1_FE.EditValue = ""
        Me.bsCalc_ZS1_FE.Fehlermeldung = Nothing
        Me.bsCalc_ZS1_FE.HideValueByDisabling = False
        Me.bsCalc_ZS1_FE.IsError = False
        Me.bsCalc_ZS1_FE.IsPflichtfeld = False
        Me.bsCalc_ZS1_FE.IsReadOnly = True
        Me.bsCalc_ZS1_FE.KillValueByDisabling = True
        Me.bsCalc_ZS1_FE.Location = New System.Drawing.Point(340, 111)
        Me.bsCalc_ZS1_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS1_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS1_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS1_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS1_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS1_FE.Name = "bsCalc_ZS1_FE"
        Me.bsCalc_ZS1_FE.NullByDisabled = True
        Me.bsCalc_ZS1_FE.NumericFormat = "n5"
        Me.bsCalc_ZS1_FE.Precision = 5
        Me.bsCalc_ZS1_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS1_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS1_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_FE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS1_FE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS1_FE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS1_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS1_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS1_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZS1_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    End Sub
End Class
