Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.GenLabelEUR56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR56.Location = New System.Drawing.Point(606, 422)
        Me.GenLabelEUR56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR56.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR56.Name = "GenLabelEUR56"
        Me.GenLabelEUR56.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR56.TabIndex = 516
        Me.GenLabelEUR56.Text = "€"
        '
        'GenLabelEUR57
        '
        Me.GenLabelEUR57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR57.Location = New System.Drawing.Point(500, 422)
        Me.GenLabelEUR57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR57.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR57.Name = "GenLabelEUR57"
        Me.GenLabelEUR57.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR57.TabIndex = 515
        Me.GenLabelEUR57.Text = "€"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(712, 390)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR38.TabIndex = 513
        Me.GenLabelEUR38.Text = "€"
        '
        'GenLabelEUR52
        '
        Me.GenLabelEUR52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR52.Location = New System.Drawing.Point(606, 390)
        Me.GenLabelEUR52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR52.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR52.Name = "GenLabelEUR52"
        Me.GenLabelEUR52.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR52.TabIndex = 512
        Me.GenLabelEUR52.Text = "€"
        '
        'GenLabelEUR53
        '
        Me.GenLabelEUR53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR53.Location = New System.Drawing.Point(500, 390)
        Me.GenLabelEUR53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR53.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR53.Name = "GenLabelEUR53"
        Me.GenLabelEUR53.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR53.TabIndex = 511
        Me.GenLabelEUR53.Text = "€"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(884, 390)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR35.TabIndex = 508
        Me.GenLabelEUR35.Text = "€"
        Me.GenLabelEUR35.Visible = False
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR36.Location = New System.Drawing.Point(884, 357)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR36.TabIndex = 507
        Me.GenLabelEUR36.Text = "€"
        Me.GenLabelEUR36.Visible = False
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR17.Location = New System.Drawing.Point(712, 358)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR17.TabIndex = 505
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(606, 358)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 504
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(500, 358)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 503
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(394, 358)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR31.TabIndex = 502
        Me.GenLabelEUR31.Text = "€"
        '
        'unitRechenweg_ZS8_ST
        '
        Me.unitRechenweg_ZS8_ST.Location = New System.Drawing.Point(686, 971)
        Me.unitRechenweg_ZS8_ST.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_ST.Name = "unitRechenweg_ZS8_ST"
        Me.unitRechenweg_ZS8_ST.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ST.TabIndex = 501
        Me.unitRechenweg_ZS8_ST.Text = "%"
        '
        'unitRechenweg_ZS8_ED
        '
        Me.unitRechenweg_ZS8_ED.Location = New System.Drawing.Point(471, 970)
        Me.unitRechenweg_ZS8_ED.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_ED.Name = "unitRechenweg_ZS8_ED"
        Me.unitRechenweg_ZS8_ED.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ED.TabIndex = 500
        Me.unitRechenweg_ZS8_ED.Text = "%"
        '
        'unitRechenweg_ZS8_LW
        '
        Me.unitRechenweg_ZS8_LW.Location = New System.Drawing.Point(577, 970)
        Me.unitRechenweg_ZS8_LW.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_LW.Name = "unitRechenweg_ZS8_LW"
        Me.unitRechenweg_ZS8_LW.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_LW.TabIndex = 499
        Me.unitRechenweg_ZS8_LW.Text = "%"
        '
        'unitRechenweg_ZS8_F
        '
        Me.unitRechenweg_ZS8_F.Location = New System.Drawing.Point(365, 969)
        Me.unitRechenweg_ZS8_F.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_F.Name = "unitRechenweg_ZS8_F"
        Me.unitRechenweg_ZS8_F.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_F.TabIndex = 498
        Me.unitRechenweg_ZS8_F.Text = "%"
        '
        'lblStaffelMindestbeitrag
        '
        Me.lblStaffelMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblStaffelMindestbeitrag.Location = New System.Drawing.Point(789, 329)
        Me.lblStaffelMindestbeitrag.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblStaffelMindestbeitrag.Name = "lblStaffelMindestbeitrag"
        Me.lblStaffelMindestbeitrag.Size = New System.Drawing.Size(139, 14)
        Me.lblStaffelMindestbeitrag.TabIndex = 407
        Me.lblStaffelMindestbeitrag.Text = "Staffel-Mindestbeitrag"
        Me.lblStaffelMindestbeitrag.Visible = False
        '
        'curRechenweg_B_ED_StaffelMB
        '
        Me.curRechenweg_B_ED_StaffelMB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_StaffelMB.EditValue = ""
        Me.curRechenweg_B_ED_StaffelMB.Fehlermeldung = Nothing
        Me.curRechenweg_B_ED_StaffelMB.HideValueByDisabling = False
        Me.curRechenweg_B_ED_StaffelMB.IsError = False
        Me.curRechenweg_B_ED_StaffelMB.IsPflichtfeld = False
        Me.curRechenweg_B_ED_StaffelMB.IsReadOnly = True
        Me.curRechenweg_B_ED_StaffelMB.KillValueByDisabling = True
        Me.curRechenweg_B_ED_StaffelMB.Location = New System.Drawing.Point(792, 352)
        Me.curRechenweg_B_ED_StaffelMB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_B_ED_StaffelMB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_ED_StaffelMB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_StaffelMB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_ED_StaffelMB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_ED_StaffelMB.Name = "curRechenweg_B_ED_StaffelMB"
        Me.curRechenweg_B_ED_StaffelMB.NullByDisabled = True
        Me.curRechenweg_B_ED_StaffelMB.NumericFormat = "n2"
        Me.curRechenweg_B_ED_StaffelMB.Precision = 2
        Me.curRechenweg_B_ED_StaffelMB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ED_StaffelMB.Properties.AutoHeight = False
        Me.curRechenweg_B_ED_StaffelMB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_ED_StaffelMB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_StaffelMB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_StaffelMB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_StaffelMB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_StaffelMB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_ED_StaffelMB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_ED_StaffelMB.Properties.ReadOnly = True
        Me.curRechenweg_B_ED_StaffelMB.Round1000 = False
        Me.curRechenweg_B_ED_StaffelMB.ShowErrorMsg = True
        Me.curRechenweg_B_ED_StaffelMB.ShowZeroValue = False
        Me.curRechenweg_B_ED_StaffelMB.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_ED_StaffelMB.TabIndex = 406
        Me.curRechenweg_B_ED_StaffelMB.TabStop = False
        Me.curRechenweg_B_ED_StaffelMB.Visible = False
        '
        'curRechenweg_B_LW_StaffelMB
        '
        Me.curRechenweg_B_LW_StaffelMB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_StaffelMB.EditValue = ""
        Me.curRechenweg_B_LW_StaffelMB.Fehlermeldung = Nothing
        Me.curRechenweg_B_LW_StaffelMB.HideValueByDisabling = False
        Me.curRechenweg_B_LW_StaffelMB.IsError = False
        Me.curRechenweg_B_LW_StaffelMB.IsPflichtfeld = False
        Me.curRechenweg_B_LW_StaffelMB.IsReadOnly = True
        Me.curRechenweg_B_LW_StaffelMB.KillValueByDisabling = True
        Me.curRechenweg_B_LW_StaffelMB.Location = New System.Drawing.Point(792, 385)
        Me.curRechenweg_B_LW_StaffelMB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_B_LW_StaffelMB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_LW_StaffelMB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_StaffelMB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_LW_StaffelMB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_LW_StaffelMB.Name = "curRechenweg_B_LW_StaffelMB"
        Me.curRechenweg_B_LW_StaffelMB.NullByDisabled = True
        Me.curRechenweg_B_LW_StaffelMB.NumericFormat = "n2"
        Me.curRechenweg_B_LW_StaffelMB.Precision = 2
        Me.curRechenweg_B_LW_StaffelMB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_StaffelMB.Properties.AutoHeight = False
        Me.curRechenweg_B_LW_StaffelMB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_LW_StaffelMB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_StaffelMB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_LW_StaffelMB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_StaffelMB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_LW_StaffelMB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_LW_StaffelMB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_LW_StaffelMB.Properties.ReadOnly = True
        Me.curRechenweg_B_LW_StaffelMB.Round1000 = False
        Me.curRechenweg_B_LW_StaffelMB.ShowErrorMsg = True
        Me.curRechenweg_B_LW_StaffelMB.ShowZeroValue = False
        Me.curRechenweg_B_LW_StaffelMB.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_LW_StaffelMB.TabIndex = 405
        Me.curRechenweg_B_LW_StaffelMB.TabStop = False
        Me.curRechenweg_B_LW_StaffelMB.Visible = False
        '
        'curRechenweg_346_ST
        '
        Me.curRechenweg_346_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_346_ST.EditValue = ""
        Me.curRechenweg_346_ST.Fehlermeldung = Nothing
        Me.curRechenweg_346_ST.HideValueByDisabling = False
        Me.curRechenweg_346_ST.IsError = False
        Me.curRechenweg_346_ST.IsPflichtfeld = False
        Me.curRechenweg_346_ST.IsReadOnly = True
        Me.curRechenweg_346_ST.KillValueByDisabling = True
        Me.curRechenweg_346_ST.Location = New System.Drawing.Point(620, 609)
        Me.curRechenweg_346_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_346_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_346_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_346_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_346_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_346_ST.Name = "curRechenweg_346_ST"
        Me.curRechenweg_346_ST.NullByDisabled = True
        Me.curRechenweg_346_ST.NumericFormat = "n2"
        Me.curRechenweg_346_ST.Precision = 2
        Me.curRechenweg_346_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_346_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_346_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_346_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_346_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_346_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_346_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_346_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_346_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_346_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_346_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_346_ST.Properties.AutoHeight = False
        Me.curRechenweg_346_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_346_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_346_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_346_ST.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_346_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_346_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_346_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_346_ST.Properties.ReadOnly = True
        Me.curRechenweg_346_ST.Round1000 = False
        Me.curRechenweg_346_ST.ShowErrorMsg = True
        Me.curRechenweg_346_ST.ShowZeroValue = False
        Me.curRechenweg_346_ST.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_346_ST.TabIndex = 403
        Me.curRechenweg_346_ST.TabStop = False
        '
        'lblRechenweg_16c
        '
        Me.lblRechenweg_16c.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_16c.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_16c.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_16c.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_16c.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_16c.Location = New System.Drawing.Point(12, 614)
        Me.lblRechenweg_16c.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_16c.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_16c.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_16c.Name = "lblRechenweg_16c"
        Me.lblRechenweg_16c.Size = New System.Drawing.Size(286, 14)
        Me.lblRechenweg_16c.TabIndex = 404
        Me.lblRechenweg_16c.Text = "sonstiges, außerh. der summarischen VSe (2)"
        '
        'curRechenweg_346_LW
        '
        Me.curRechenweg_346_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_346_LW.EditValue = ""
        Me.curRechenweg_346_LW.Fehlermeldung = Nothing
        Me.curRechenweg_346_LW.HideValueByDisabling = False
        Me.curRechenweg_346_LW.IsError = False
        Me.curRechenweg_346_LW.IsPflichtfeld = False
        Me.curRechenweg_346_LW.IsReadOnly = True
        Me.curRechenweg_346_LW.KillValueByDisabling = True
        Me.curRechenweg_346_LW.Location = New System.Drawing.Point(514, 609)
        Me.curRechenweg_346_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_346_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_346_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_346_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_346_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_346_LW.Name = "curRechenweg_346_LW"
        Me.curRechenweg_346_LW.NullByDisabled = True
        Me.curRechenweg_346_LW.NumericFormat = "n2"
        Me.curRechenweg_346_LW.Precision = 2
        Me.curRechenweg_346_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_346_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_346_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_346_LW.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_346_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_346_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_346_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_346_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_346_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_346_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_346_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_346_LW.Properties.AutoHeight = False
        Me.curRechenweg_346_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_346_LW.Properties.DisplayFormat.FormatString = "c2"
    End Sub

End Class
