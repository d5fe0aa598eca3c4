Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'bsRechenweg_33_LW
        '
        Me.bsRechenweg_33_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_33_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_33_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_33_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_33_LW.Name = "bsRechenweg_33_LW"
        Me.bsRechenweg_33_LW.NullByDisabled = True
        Me.bsRechenweg_33_LW.NumericFormat = "n5"
        Me.bsRechenweg_33_LW.Precision = 5
        Me.bsRechenweg_33_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_33_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_33_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_33_LW.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_33_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_33_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_33_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_33_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_33_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_LW.Properties.AutoHeight = False
        Me.bsRechenweg_33_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_33_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_33_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_33_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_33_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_33_LW.Properties.ReadOnly = True
        Me.bsRechenweg_33_LW.Round1000 = False
        Me.bsRechenweg_33_LW.ShowErrorMsg = True
        Me.bsRechenweg_33_LW.ShowZeroValue = False
        Me.bsRechenweg_33_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_33_LW.TabIndex = 331
        Me.bsRechenweg_33_LW.TabStop = False
        '
        'unitRechenweg_33_LW
        '
        Me.unitRechenweg_33_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_33_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_33_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_33_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_33_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_33_LW.Location = New System.Drawing.Point(577, 153)
        Me.unitRechenweg_33_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_33_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_33_LW.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_33_LW.Name = "unitRechenweg_33_LW"
        Me.unitRechenweg_33_LW.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_33_LW.TabIndex = 332
        Me.unitRechenweg_33_LW.Text = "‰"
        '
        'unitRechenweg_33_ED
        '
        Me.unitRechenweg_33_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_33_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_33_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_33_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_33_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_33_ED.Location = New System.Drawing.Point(471, 154)
        Me.unitRechenweg_33_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_33_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_33_ED.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_33_ED.Name = "unitRechenweg_33_ED"
        Me.unitRechenweg_33_ED.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_33_ED.TabIndex = 330
        Me.unitRechenweg_33_ED.Text = "‰"
        '
        'bsRechenweg_33_ED
        '
        Me.bsRechenweg_33_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_33_ED.EditValue = ""
        Me.bsRechenweg_33_ED.Fehlermeldung = Nothing
        Me.bsRechenweg_33_ED.HideValueByDisabling = False
        Me.bsRechenweg_33_ED.IsError = False
        Me.bsRechenweg_33_ED.IsPflichtfeld = False
        Me.bsRechenweg_33_ED.IsReadOnly = True
        Me.bsRechenweg_33_ED.KillValueByDisabling = True
        Me.bsRechenweg_33_ED.Location = New System.Drawing.Point(408, 148)
        Me.bsRechenweg_33_ED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_33_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_33_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_33_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_33_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_33_ED.Name = "bsRechenweg_33_ED"
        Me.bsRechenweg_33_ED.NullByDisabled = True
        Me.bsRechenweg_33_ED.NumericFormat = "n5"
        Me.bsRechenweg_33_ED.Precision = 5
        Me.bsRechenweg_33_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_33_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_33_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_ED.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_33_ED.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_33_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_33_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_33_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_33_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_33_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_ED.Properties.AutoHeight = False
        Me.bsRechenweg_33_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_33_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_33_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_33_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_33_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_33_ED.Properties.ReadOnly = True
        Me.bsRechenweg_33_ED.Round1000 = False
        Me.bsRechenweg_33_ED.ShowErrorMsg = True
        Me.bsRechenweg_33_ED.ShowZeroValue = False
        Me.bsRechenweg_33_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_33_ED.TabIndex = 329
        Me.bsRechenweg_33_ED.TabStop = False
        '
        'bsRechenweg_33_F
        '
        Me.bsRechenweg_33_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_33_F.EditValue = ""
        Me.bsRechenweg_33_F.Fehlermeldung = Nothing
        Me.bsRechenweg_33_F.HideValueByDisabling = False
        Me.bsRechenweg_33_F.IsError = False
        Me.bsRechenweg_33_F.IsPflichtfeld = False
        Me.bsRechenweg_33_F.IsReadOnly = True
        Me.bsRechenweg_33_F.KillValueByDisabling = True
        Me.bsRechenweg_33_F.Location = New System.Drawing.Point(302, 148)
        Me.bsRechenweg_33_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_33_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_33_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_33_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_33_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_33_F.Name = "bsRechenweg_33_F"
        Me.bsRechenweg_33_F.NullByDisabled = True
        Me.bsRechenweg_33_F.NumericFormat = "n5"
        Me.bsRechenweg_33_F.Precision = 5
        Me.bsRechenweg_33_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_33_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_33_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_33_F.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_33_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_33_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_33_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_33_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_33_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_33_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_33_F.Properties.AutoHeight = False
        Me.bsRechenweg_33_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_33_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_33_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_F.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_33_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_33_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_33_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_33_F.Properties.ReadOnly = True
        Me.bsRechenweg_33_F.Round1000 = False
        Me.bsRechenweg_33_F.ShowErrorMsg = True
        Me.bsRechenweg_33_F.ShowZeroValue = False
        Me.bsRechenweg_33_F.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_33_F.TabIndex = 327
        Me.bsRechenweg_33_F.TabStop = False
        '
        'lblRechenweg_ST
        '
        Me.lblRechenweg_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_ST.Location = New System.Drawing.Point(620, 32)
        Me.lblRechenweg_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_ST.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_ST.Name = "lblRechenweg_ST"
        Me.lblRechenweg_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblRechenweg_ST.TabIndex = 324
        Me.lblRechenweg_ST.Text = STURM
        '
        'unitRechenweg_33_F
        '
        Me.unitRechenweg_33_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_33_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_33_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_33_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_33_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_33_F.Location = New System.Drawing.Point(365, 153)
        Me.unitRechenweg_33_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_33_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_33_F.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_33_F.Name = "unitRechenweg_33_F"
        Me.unitRechenweg_33_F.Size = New System.Drawing.Size(19, 17)
        Me.unitRechenweg_33_F.TabIndex = 328
        Me.unitRechenweg_33_F.Text = "‰"
        '
        'lblRechenweg_LW
        '
        Me.lblRechenweg_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_LW.Location = New System.Drawing.Point(514, 32)
        Me.lblRechenweg_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_LW.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_LW.Name = "lblRechenweg_LW"
        Me.lblRechenweg_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblRechenweg_LW.TabIndex = 321
        Me.lblRechenweg_LW.Text = LEITUNGSWASSER
        '
        'lblRechenweg_ED
        '
        Me.lblRechenweg_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_ED.Location = New System.Drawing.Point(408, 32)
        Me.lblRechenweg_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_ED.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_ED.Name = "lblRechenweg_ED"
        Me.lblRechenweg_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblRechenweg_ED.TabIndex = 318
        Me.lblRechenweg_ED.Text = EINBRUCH
        '
        'lblRechenweg_F
        '
        Me.lblRechenweg_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_F.Location = New System.Drawing.Point(304, 32)
        Me.lblRechenweg_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_F.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRechenweg_F.Name = "lblRechenweg_F"
        Me.lblRechenweg_F.Size = New System.Drawing.Size(15, 14)
        Me.lblRechenweg_F.TabIndex = 315
        Me.lblRechenweg_F.Text = FEUER
        '
        'bsRechenweg_22_ST
        '
        Me.bsRechenweg_22_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_22_ST.EditValue = ""
        Me.bsRechenweg_22_ST.Fehlermeldung = Nothing
        Me.bsRechenweg_22_ST.HideValueByDisabling = False
        Me.bsRechenweg_22_ST.IsError = False
        Me.bsRechenweg_22_ST.IsPflichtfeld = False
        Me.bsRechenweg_22_ST.IsReadOnly = True
        Me.bsRechenweg_22_ST.KillValueByDisabling = True
        Me.bsRechenweg_22_ST.Location = New System.Drawing.Point(620, 52)
        Me.bsRechenweg_22_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_22_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_22_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_22_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_22_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_22_ST.Name = "bsRechenweg_22_ST"
        Me.bsRechenweg_22_ST.NullByDisabled = True
        Me.bsRechenweg_22_ST.NumericFormat = "n5"
        Me.bsRechenweg_22_ST.Precision = 5
        Me.bsRechenweg_22_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_22_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_22_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_22_ST.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_22_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_22_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_22_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_22_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_22_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_22_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_22_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_22_ST.Properties.AutoHeight = False
        Me.bsRechenweg_22_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_22_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_22_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_22_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_22_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_22_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_22_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_22_ST.Properties.ReadOnly = True
        Me.bsRechenweg_22_ST.Round1000 = False
        Me.bsRechenweg_22_ST.ShowErrorMsg = True
        Me.bsRechenweg_22_ST.ShowZeroValue = False
        Me.bsRechenweg_22_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_22_ST.TabIndex = 325
        Me.bsRechenweg_22_ST.TabStop = False
        '
        'unitRechenweg_22_ST
        '
        Me.unitRechenweg_22_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_22_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_22_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_22_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_22_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_22_ST.Location = New System.Drawing.Point(683, 58)
        Me.unitRechenweg_22_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_22_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_22_ST.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_22_ST.Name = "unitRechenweg_22_ST"
        Me.unitRechenweg_22_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_22_ST.TabIndex = 326
        Me.unitRechenweg_22_ST.Text = "‰"
        '
        'bsRechenweg_22_LW
        '
        Me.bsRechenweg_22_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_22_LW.EditValue = ""
        Me.bsRechenweg_22_LW.Fehlermeldung = Nothing
        Me.bsRechenweg_22_LW.HideValueByDisabling = False
        Me.bsRechenweg_22_LW.IsError = False
        Me.bsRechenweg_22_LW.IsPflichtfeld = False
        Me.bsRechenweg_22_LW.IsReadOnly = True
        Me.bsRechenweg_22_LW.KillValueByDisabling = True
        Me.bsRechenweg_22_LW.Location = New System.Drawing.Point(514, 52)
        Me.bsRechenweg_22_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bsRechenweg_22_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsRechenweg_22_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_22_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsRechenweg_22_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsRechenweg_22_LW.Name = "bsRechenweg_22_LW"
        Me.bsRechenweg_22_LW.NullByDisabled = True
        Me.bsRechenweg_22_LW.NumericFormat = "n5"
        Me.bsRechenweg_22_LW.Precision = 5
        Me.bsRechenweg_22_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsRechenweg_22_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsRechenweg_22_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsRechenweg_22_LW.Properties.Appearance.Options.UseFont = True
        Me.bsRechenweg_22_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsRechenweg_22_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsRechenweg_22_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_22_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_22_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_22_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_22_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_22_LW.Properties.AutoHeight = False
        Me.bsRechenweg_22_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_22_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_22_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_22_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_22_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_22_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_22_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_22_LW.Properties.ReadOnly = True
        Me.bsRechenweg_22_LW.Round1000 = False
        Me.bsRechenweg_22_LW.ShowErrorMsg = True
        Me.bsRechenweg_22_LW.ShowZeroValue = False
        Me.bsRechenweg_22_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_22_LW.TabIndex = 322
        Me.bsRechenweg_22_LW.TabStop = False
        '
        'unitRechenweg_22_LW
        '
        Me.unitRechenweg_22_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_22_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_22_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_22_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_22_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_22_LW.Location = New System.Drawing.Point(577, 57)
        Me.unitRechenweg_22_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_22_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_22_LW.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_22_LW.Name = "unitRechenweg_22_LW"
        Me.unitRechenweg_22_LW.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_22_LW.TabIndex = 323
        Me.unitRechenweg_22_LW.Text = "‰"
        '
        'unitRechenweg_22_ED
        '
        Me.unitRechenweg_22_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_22_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_22_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_22_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_22_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_22_ED.Location = New System.Drawing.Point(471, 58)
        Me.unitRechenweg_22_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_22_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_22_ED.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_22_ED.Name = "unitRechenweg_22_ED"
        Me.unitRechenweg_22_ED.Size = New System.Drawing.Size(20, 16)
        Me.unitRechenweg_22_ED.TabIndex = 320
        Me.unitRechenweg_22_ED.Text = "‰"
        '
        'bsRechenweg_22_ED
        '
        Me.bsRechenweg_22_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsRechenweg_22_ED.EditValue = ""
        Me.bsRechenweg_22_ED.Fehlermeldung = Nothing
        Me.bsRechenweg_22_ED.HideValueByDisabling = False
        Me.bsRechenweg_22_ED.IsError = False
        Me.bsRechenweg_22_ED.IsPflichtfeld = False
    End Sub

End Class
