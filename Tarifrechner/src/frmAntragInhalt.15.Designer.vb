Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'curRechenweg_BN_F_BU
        '
        Me.curRechenweg_BN_F_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BN_F_BU.EditValue = ""
        Me.curRechenweg_BN_F_BU.Fehlermeldung = Nothing
        Me.curRechenweg_BN_F_BU.HideValueByDisabling = False
        Me.curRechenweg_BN_F_BU.IsError = False
        Me.curRechenweg_BN_F_BU.IsPflichtfeld = False
        Me.curRechenweg_BN_F_BU.IsReadOnly = True
        Me.curRechenweg_BN_F_BU.KillValueByDisabling = True
        Me.curRechenweg_BN_F_BU.Location = New System.Drawing.Point(302, 193)
        Me.curRechenweg_BN_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_BN_F_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_BN_F_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BN_F_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_BN_F_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_BN_F_BU.Name = "curRechenweg_BN_F_BU"
        Me.curRechenweg_BN_F_BU.NullByDisabled = True
        Me.curRechenweg_BN_F_BU.NumericFormat = "n2"
        Me.curRechenweg_BN_F_BU.Precision = 2
        Me.curRechenweg_BN_F_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_BN_F_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_BN_F_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BN_F_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BN_F_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_BN_F_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_BN_F_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_BN_F_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_BN_F_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BN_F_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BN_F_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BN_F_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BN_F_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BN_F_BU.Properties.AutoHeight = False
        Me.curRechenweg_BN_F_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_BN_F_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_BN_F_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BN_F_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_BN_F_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BN_F_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_BN_F_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_BN_F_BU.Properties.ReadOnly = True
        Me.curRechenweg_BN_F_BU.Round1000 = False
        Me.curRechenweg_BN_F_BU.ShowErrorMsg = True
        Me.curRechenweg_BN_F_BU.ShowZeroValue = False
        Me.curRechenweg_BN_F_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_BN_F_BU.TabIndex = 453
        Me.curRechenweg_BN_F_BU.TabStop = False
        '
        'bsRechenweg_BS_ED_BU
        '
        Me.bsRechenweg_BS_ED_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_ED_BU.EditValue = ""
        Me.bsRechenweg_BS_ED_BU.Fehlermeldung = Nothing
        Me.bsRechenweg_BS_ED_BU.HideValueByDisabling = False
        Me.bsRechenweg_BS_ED_BU.IsError = False
        Me.bsRechenweg_BS_ED_BU.IsPflichtfeld = False
        Me.bsRechenweg_BS_ED_BU.IsReadOnly = True
        Me.bsRechenweg_BS_ED_BU.KillValueByDisabling = True
        Me.bsRechenweg_BS_ED_BU.Location = New System.Drawing.Point(408, 52)
        Me.bsRechenweg_BS_ED_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_BS_ED_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_BS_ED_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_ED_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_BS_ED_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_BS_ED_BU.Name = "bsRechenweg_BS_ED_BU"
        Me.bsRechenweg_BS_ED_BU.NullByDisabled = True
        Me.bsRechenweg_BS_ED_BU.NumericFormat = "n5"
        Me.bsRechenweg_BS_ED_BU.Precision = 5
        Me.bsRechenweg_BS_ED_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ED_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_ED_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_ED_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_ED_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_ED_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_ED_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_ED_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_ED_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_ED_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_ED_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_ED_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_ED_BU.Round1000 = False
        Me.bsRechenweg_BS_ED_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_ED_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_ED_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_ED_BU.TabIndex = 447
        Me.bsRechenweg_BS_ED_BU.TabStop = False
        '
        'unitRechenweg_BS_ST_BU
        '
        Me.unitRechenweg_BS_ST_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_BS_ST_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_BS_ST_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_BS_ST_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_BS_ST_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_BS_ST_BU.Location = New System.Drawing.Point(683, 57)
        Me.unitRechenweg_BS_ST_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_BS_ST_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_BS_ST_BU.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_BS_ST_BU.Name = "unitRechenweg_BS_ST_BU"
        Me.unitRechenweg_BS_ST_BU.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_BS_ST_BU.TabIndex = 452
        Me.unitRechenweg_BS_ST_BU.Text = "‰"
        '
        'unitRechenweg_BS_LW_BU
        '
        Me.unitRechenweg_BS_LW_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_BS_LW_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_BS_LW_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_BS_LW_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_BS_LW_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_BS_LW_BU.Location = New System.Drawing.Point(577, 57)
        Me.unitRechenweg_BS_LW_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_BS_LW_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_BS_LW_BU.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_BS_LW_BU.Name = "unitRechenweg_BS_LW_BU"
        Me.unitRechenweg_BS_LW_BU.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_BS_LW_BU.TabIndex = 450
        Me.unitRechenweg_BS_LW_BU.Text = "‰"
        '
        'unitRechenweg_BS_ED_BU
        '
        Me.unitRechenweg_BS_ED_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_BS_ED_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_BS_ED_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_BS_ED_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_BS_ED_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_BS_ED_BU.Location = New System.Drawing.Point(471, 57)
        Me.unitRechenweg_BS_ED_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_BS_ED_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_BS_ED_BU.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_BS_ED_BU.Name = "unitRechenweg_BS_ED_BU"
        Me.unitRechenweg_BS_ED_BU.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_BS_ED_BU.TabIndex = 448
        Me.unitRechenweg_BS_ED_BU.Text = "‰"
        '
        'bsRechenweg_BS_F_BU
        '
        Me.bsRechenweg_BS_F_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_F_BU.EditValue = ""
        Me.bsRechenweg_BS_F_BU.Fehlermeldung = Nothing
        Me.bsRechenweg_BS_F_BU.HideValueByDisabling = False
        Me.bsRechenweg_BS_F_BU.IsError = False
        Me.bsRechenweg_BS_F_BU.IsPflichtfeld = False
        Me.bsRechenweg_BS_F_BU.IsReadOnly = True
        Me.bsRechenweg_BS_F_BU.KillValueByDisabling = True
        Me.bsRechenweg_BS_F_BU.Location = New System.Drawing.Point(302, 52)
        Me.bsRechenweg_BS_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.bsRechenweg_BS_F_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_BS_F_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_BS_F_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_BS_F_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_BS_F_BU.Name = "bsRechenweg_BS_F_BU"
        Me.bsRechenweg_BS_F_BU.NullByDisabled = True
        Me.bsRechenweg_BS_F_BU.NumericFormat = "n5"
        Me.bsRechenweg_BS_F_BU.Precision = 5
        Me.bsRechenweg_BS_F_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_BS_F_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_F_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_F_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_F_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_F_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_F_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_F_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_F_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_F_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_F_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_F_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_F_BU.Round1000 = False
        Me.bsRechenweg_BS_F_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_F_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_F_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_F_BU.TabIndex = 445
        Me.bsRechenweg_BS_F_BU.TabStop = False
        '
        'unitRechenweg_BS_F_BU
        '
        Me.unitRechenweg_BS_F_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_BS_F_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_BS_F_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_BS_F_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_BS_F_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_BS_F_BU.Location = New System.Drawing.Point(365, 57)
        Me.unitRechenweg_BS_F_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_BS_F_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_BS_F_BU.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_BS_F_BU.Name = "unitRechenweg_BS_F_BU"
        Me.unitRechenweg_BS_F_BU.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_BS_F_BU.TabIndex = 446
        Me.unitRechenweg_BS_F_BU.Text = "‰"
        '
        'lblRechenweg_8_BU
        '
        Me.lblRechenweg_8_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_8_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_8_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_8_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_8_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_8_BU.Location = New System.Drawing.Point(12, 102)
        Me.lblRechenweg_8_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_8_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_8_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_8_BU.Name = "lblRechenweg_8_BU"
        Me.lblRechenweg_8_BU.Size = New System.Drawing.Size(175, 14)
        Me.lblRechenweg_8_BU.TabIndex = 444
        Me.lblRechenweg_8_BU.Text = "BU-VSe * BU-Beitragssatz"
        '
        'lblRechenweg_7_BU
        '
        Me.lblRechenweg_7_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_7_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_7_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_7_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_7_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_7_BU.Location = New System.Drawing.Point(12, 55)
        Me.lblRechenweg_7_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_7_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_7_BU.Margin = New System.Windows.Forms.Padding(14, 5, 3, 5)
        Me.lblRechenweg_7_BU.Name = "lblRechenweg_7_BU"
        Me.lblRechenweg_7_BU.Size = New System.Drawing.Size(146, 14)
        Me.lblRechenweg_7_BU.TabIndex = 443
        Me.lblRechenweg_7_BU.Text = "3.1.2 BU-Beitragssatz"
        '
        'curRechenweg_B_ST_BU
        '
        Me.curRechenweg_B_ST_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ST_BU.EditValue = ""
        Me.curRechenweg_B_ST_BU.Fehlermeldung = Nothing
        Me.curRechenweg_B_ST_BU.HideValueByDisabling = False
        Me.curRechenweg_B_ST_BU.IsError = False
        Me.curRechenweg_B_ST_BU.IsPflichtfeld = False
        Me.curRechenweg_B_ST_BU.IsReadOnly = True
        Me.curRechenweg_B_ST_BU.KillValueByDisabling = True
        Me.curRechenweg_B_ST_BU.Location = New System.Drawing.Point(620, 97)
        Me.curRechenweg_B_ST_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_ST_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_ST_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ST_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_ST_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_ST_BU.Name = "curRechenweg_B_ST_BU"
        Me.curRechenweg_B_ST_BU.NullByDisabled = True
        Me.curRechenweg_B_ST_BU.NumericFormat = "n2"
        Me.curRechenweg_B_ST_BU.Precision = 2
        Me.curRechenweg_B_ST_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_ST_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_ST_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ST_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ST_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_ST_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_ST_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_ST_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_ST_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ST_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ST_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ST_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ST_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ST_BU.Properties.AutoHeight = False
        Me.curRechenweg_B_ST_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_ST_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_ST_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ST_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_ST_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ST_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_ST_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_ST_BU.Properties.ReadOnly = True
        Me.curRechenweg_B_ST_BU.Round1000 = False
        Me.curRechenweg_B_ST_BU.ShowErrorMsg = True
        Me.curRechenweg_B_ST_BU.ShowZeroValue = False
        Me.curRechenweg_B_ST_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_ST_BU.TabIndex = 442
        Me.curRechenweg_B_ST_BU.TabStop = False
        '
        'curRechenweg_B_LW_BU
        '
        Me.curRechenweg_B_LW_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_BU.EditValue = ""
        Me.curRechenweg_B_LW_BU.Fehlermeldung = Nothing
        Me.curRechenweg_B_LW_BU.HideValueByDisabling = False
        Me.curRechenweg_B_LW_BU.IsError = False
        Me.curRechenweg_B_LW_BU.IsPflichtfeld = False
        Me.curRechenweg_B_LW_BU.IsReadOnly = True
        Me.curRechenweg_B_LW_BU.KillValueByDisabling = True
        Me.curRechenweg_B_LW_BU.Location = New System.Drawing.Point(514, 97)
        Me.curRechenweg_B_LW_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_LW_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_LW_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_LW_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_LW_BU.Name = "curRechenweg_B_LW_BU"
        Me.curRechenweg_B_LW_BU.NullByDisabled = True
        Me.curRechenweg_B_LW_BU.NumericFormat = "n2"
        Me.curRechenweg_B_LW_BU.Precision = 2
        Me.curRechenweg_B_LW_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_LW_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_LW_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_LW_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_LW_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_LW_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_BU.Properties.AutoHeight = False
        Me.curRechenweg_B_LW_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_LW_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_LW_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_LW_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_LW_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_LW_BU.Properties.ReadOnly = True
        Me.curRechenweg_B_LW_BU.Round1000 = False
        Me.curRechenweg_B_LW_BU.ShowErrorMsg = True
        Me.curRechenweg_B_LW_BU.ShowZeroValue = False
        Me.curRechenweg_B_LW_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_LW_BU.TabIndex = 441
        Me.curRechenweg_B_LW_BU.TabStop = False
        '
        'curRechenweg_B_ED_BU
        '
        Me.curRechenweg_B_ED_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_BU.EditValue = ""
        Me.curRechenweg_B_ED_BU.Fehlermeldung = Nothing
        Me.curRechenweg_B_ED_BU.HideValueByDisabling = False
        Me.curRechenweg_B_ED_BU.IsError = False
        Me.curRechenweg_B_ED_BU.IsPflichtfeld = False
        Me.curRechenweg_B_ED_BU.IsReadOnly = True
        Me.curRechenweg_B_ED_BU.KillValueByDisabling = True
        Me.curRechenweg_B_ED_BU.Location = New System.Drawing.Point(408, 97)
        Me.curRechenweg_B_ED_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_ED_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_ED_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_ED_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_ED_BU.Name = "curRechenweg_B_ED_BU"
        Me.curRechenweg_B_ED_BU.NullByDisabled = True
        Me.curRechenweg_B_ED_BU.NumericFormat = "n2"
        Me.curRechenweg_B_ED_BU.Precision = 2
        Me.curRechenweg_B_ED_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_ED_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_ED_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_ED_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_ED_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_ED_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

End Class
