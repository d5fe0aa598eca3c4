Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'bsCalc_BBS_MVFE
        '
        Me.bsCalc_BBS_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_MVFE.Name = "bsCalc_BBS_MVFE"
        Me.bsCalc_BBS_MVFE.NullByDisabled = True
        Me.bsCalc_BBS_MVFE.NumericFormat = "n5"
        Me.bsCalc_BBS_MVFE.Precision = 5
        Me.bsCalc_BBS_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVFE.Properties.AutoHeight = False
        Me.bsCalc_BBS_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BBS_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_MVFE.Properties.ReadOnly = True
        Me.bsCalc_BBS_MVFE.Round1000 = False
        Me.bsCalc_BBS_MVFE.ShowErrorMsg = True
        Me.bsCalc_BBS_MVFE.ShowZeroValue = False
        Me.bsCalc_BBS_MVFE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_MVFE.TabIndex = 507
        Me.bsCalc_BBS_MVFE.TabStop = False
        '
        'GenLabel52
        '
        Me.GenLabel52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel52.Location = New System.Drawing.Point(644, 244)
        Me.GenLabel52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel52.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel52.Name = "GenLabel52"
        Me.GenLabel52.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel52.TabIndex = 512
        Me.GenLabel52.Text = "‰"
        '
        'bsCalc_BBS_MVST
        '
        Me.bsCalc_BBS_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVST.EditValue = ""
        Me.bsCalc_BBS_MVST.Fehlermeldung = Nothing
        Me.bsCalc_BBS_MVST.HideValueByDisabling = False
        Me.bsCalc_BBS_MVST.IsError = False
        Me.bsCalc_BBS_MVST.IsPflichtfeld = False
        Me.bsCalc_BBS_MVST.IsReadOnly = True
        Me.bsCalc_BBS_MVST.KillValueByDisabling = True
        Me.bsCalc_BBS_MVST.Location = New System.Drawing.Point(580, 239)
        Me.bsCalc_BBS_MVST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_MVST.Name = "bsCalc_BBS_MVST"
        Me.bsCalc_BBS_MVST.NullByDisabled = True
        Me.bsCalc_BBS_MVST.NumericFormat = "n5"
        Me.bsCalc_BBS_MVST.Precision = 5
        Me.bsCalc_BBS_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_BBS_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_MVST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVST.Properties.AutoHeight = False
        Me.bsCalc_BBS_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BBS_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_MVST.Properties.ReadOnly = True
        Me.bsCalc_BBS_MVST.Round1000 = False
        Me.bsCalc_BBS_MVST.ShowErrorMsg = True
        Me.bsCalc_BBS_MVST.ShowZeroValue = False
        Me.bsCalc_BBS_MVST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_MVST.TabIndex = 511
        Me.bsCalc_BBS_MVST.TabStop = False
        '
        'GenLabel53
        '
        Me.GenLabel53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel53.Location = New System.Drawing.Point(404, 244)
        Me.GenLabel53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel53.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel53.Name = "GenLabel53"
        Me.GenLabel53.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel53.TabIndex = 508
        Me.GenLabel53.Text = "‰"
        '
        'GenLabel54
        '
        Me.GenLabel54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel54.Location = New System.Drawing.Point(524, 244)
        Me.GenLabel54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel54.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel54.Name = "GenLabel54"
        Me.GenLabel54.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel54.TabIndex = 510
        Me.GenLabel54.Text = "‰"
        '
        'bsCalc_BBS_MVLW
        '
        Me.bsCalc_BBS_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVLW.EditValue = ""
        Me.bsCalc_BBS_MVLW.Fehlermeldung = Nothing
        Me.bsCalc_BBS_MVLW.HideValueByDisabling = False
        Me.bsCalc_BBS_MVLW.IsError = False
        Me.bsCalc_BBS_MVLW.IsPflichtfeld = False
        Me.bsCalc_BBS_MVLW.IsReadOnly = True
        Me.bsCalc_BBS_MVLW.KillValueByDisabling = True
        Me.bsCalc_BBS_MVLW.Location = New System.Drawing.Point(460, 239)
        Me.bsCalc_BBS_MVLW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_MVLW.Name = "bsCalc_BBS_MVLW"
        Me.bsCalc_BBS_MVLW.NullByDisabled = True
        Me.bsCalc_BBS_MVLW.NumericFormat = "n5"
        Me.bsCalc_BBS_MVLW.Precision = 5
        Me.bsCalc_BBS_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_MVLW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_MVLW.Properties.AutoHeight = False
        Me.bsCalc_BBS_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_BBS_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_MVLW.Properties.ReadOnly = True
        Me.bsCalc_BBS_MVLW.Round1000 = False
        Me.bsCalc_BBS_MVLW.ShowErrorMsg = True
        Me.bsCalc_BBS_MVLW.ShowZeroValue = False
        Me.bsCalc_BBS_MVLW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_MVLW.TabIndex = 509
        Me.bsCalc_BBS_MVLW.TabStop = False
        '
        'bsCalc_ZusGef_MVFE
        '
        Me.bsCalc_ZusGef_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_MVFE.EditValue = ""
        Me.bsCalc_ZusGef_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_ZusGef_MVFE.HideValueByDisabling = False
        Me.bsCalc_ZusGef_MVFE.IsError = False
        Me.bsCalc_ZusGef_MVFE.IsPflichtfeld = False
        Me.bsCalc_ZusGef_MVFE.IsReadOnly = True
        Me.bsCalc_ZusGef_MVFE.KillValueByDisabling = True
        Me.bsCalc_ZusGef_MVFE.Location = New System.Drawing.Point(340, 143)
        Me.bsCalc_ZusGef_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZusGef_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZusGef_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZusGef_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZusGef_MVFE.Name = "bsCalc_ZusGef_MVFE"
        Me.bsCalc_ZusGef_MVFE.NullByDisabled = True
        Me.bsCalc_ZusGef_MVFE.NumericFormat = "n5"
        Me.bsCalc_ZusGef_MVFE.Precision = 5
        Me.bsCalc_ZusGef_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_MVFE.Properties.AutoHeight = False
        Me.bsCalc_ZusGef_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZusGef_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZusGef_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZusGef_MVFE.Properties.ReadOnly = True
        Me.bsCalc_ZusGef_MVFE.Round1000 = False
        Me.bsCalc_ZusGef_MVFE.ShowErrorMsg = True
        Me.bsCalc_ZusGef_MVFE.ShowZeroValue = False
        Me.bsCalc_ZusGef_MVFE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZusGef_MVFE.TabIndex = 500
        Me.bsCalc_ZusGef_MVFE.TabStop = False
        '
        'GenLabel55
        '
        Me.GenLabel55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel55.Location = New System.Drawing.Point(12, 147)
        Me.GenLabel55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel55.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel55.Name = "GenLabel55"
        Me.GenLabel55.Size = New System.Drawing.Size(215, 14)
        Me.GenLabel55.TabIndex = 499
        Me.GenLabel55.Text = "Zusätzlich versicherbare Gefahren"
        '
        'GenLabel64
        '
        Me.GenLabel64.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel64.Location = New System.Drawing.Point(12, 115)
        Me.GenLabel64.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel64.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel64.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel64.Name = "GenLabel64"
        Me.GenLabel64.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel64.TabIndex = 478
        Me.GenLabel64.Text = "Zwischensumme"
        '
        'GenLabel56
        '
        Me.GenLabel56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel56.Location = New System.Drawing.Point(644, 148)
        Me.GenLabel56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel56.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel56.Name = "GenLabel56"
        Me.GenLabel56.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel56.TabIndex = 505
        Me.GenLabel56.Text = "‰"
        '
        'bsCalc_ZusGef_MVST
        '
        Me.bsCalc_ZusGef_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_MVST.EditValue = ""
        Me.bsCalc_ZusGef_MVST.Fehlermeldung = Nothing
        Me.bsCalc_ZusGef_MVST.HideValueByDisabling = False
        Me.bsCalc_ZusGef_MVST.IsError = False
        Me.bsCalc_ZusGef_MVST.IsPflichtfeld = False
        Me.bsCalc_ZusGef_MVST.IsReadOnly = True
        Me.bsCalc_ZusGef_MVST.KillValueByDisabling = True
        Me.bsCalc_ZusGef_MVST.Location = New System.Drawing.Point(580, 143)
        Me.bsCalc_ZusGef_MVST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZusGef_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZusGef_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZusGef_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZusGef_MVST.Name = "bsCalc_ZusGef_MVST"
        Me.bsCalc_ZusGef_MVST.NullByDisabled = True
        Me.bsCalc_ZusGef_MVST.NumericFormat = "n5"
        Me.bsCalc_ZusGef_MVST.Precision = 5
        Me.bsCalc_ZusGef_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_MVST.Properties.AutoHeight = False
        Me.bsCalc_ZusGef_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZusGef_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_MVST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZusGef_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZusGef_MVST.Properties.ReadOnly = True
        Me.bsCalc_ZusGef_MVST.Round1000 = False
        Me.bsCalc_ZusGef_MVST.ShowErrorMsg = True
        Me.bsCalc_ZusGef_MVST.ShowZeroValue = False
        Me.bsCalc_ZusGef_MVST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZusGef_MVST.TabIndex = 504
        Me.bsCalc_ZusGef_MVST.TabStop = False
        '
        'GenLabel57
        '
        Me.GenLabel57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel57.Location = New System.Drawing.Point(404, 148)
        Me.GenLabel57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel57.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel57.Name = "GenLabel57"
        Me.GenLabel57.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel57.TabIndex = 501
        Me.GenLabel57.Text = "‰"
        '
        'bsCalc_ZS1_MVFE
        '
        Me.bsCalc_ZS1_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS1_MVFE.EditValue = ""
        Me.bsCalc_ZS1_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_ZS1_MVFE.HideValueByDisabling = False
        Me.bsCalc_ZS1_MVFE.IsError = False
        Me.bsCalc_ZS1_MVFE.IsPflichtfeld = False
        Me.bsCalc_ZS1_MVFE.IsReadOnly = True
        Me.bsCalc_ZS1_MVFE.KillValueByDisabling = True
        Me.bsCalc_ZS1_MVFE.Location = New System.Drawing.Point(340, 111)
        Me.bsCalc_ZS1_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS1_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS1_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS1_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS1_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS1_MVFE.Name = "bsCalc_ZS1_MVFE"
        Me.bsCalc_ZS1_MVFE.NullByDisabled = True
        Me.bsCalc_ZS1_MVFE.NumericFormat = "n5"
        Me.bsCalc_ZS1_MVFE.Precision = 5
        Me.bsCalc_ZS1_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS1_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS1_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
    End Sub

End Class
