Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'curCalc_ZS2_FE
        '
        Me.curCalc_ZS2_FE.NullByDisabled = True
        Me.curCalc_ZS2_FE.NumericFormat = "n2"
        Me.curCalc_ZS2_FE.Precision = 2
        Me.curCalc_ZS2_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS2_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS2_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS2_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS2_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS2_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS2_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS2_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS2_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_FE.Properties.AutoHeight = False
        Me.curCalc_ZS2_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS2_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS2_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS2_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS2_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS2_FE.Properties.ReadOnly = True
        Me.curCalc_ZS2_FE.Round1000 = False
        Me.curCalc_ZS2_FE.ShowErrorMsg = True
        Me.curCalc_ZS2_FE.ShowZeroValue = False
        Me.curCalc_ZS2_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS2_FE.TabIndex = 74
        Me.curCalc_ZS2_FE.TabStop = False
        '
        'lblCalc_ZS2y_GG
        '
        Me.lblCalc_ZS2y_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZS2y_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZS2y_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZS2y_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZS2y_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_ZS2y_GG.Location = New System.Drawing.Point(12, 437)
        Me.lblCalc_ZS2y_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZS2y_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZS2y_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_ZS2y_GG.Name = "lblCalc_ZS2y_GG"
        Me.lblCalc_ZS2y_GG.Size = New System.Drawing.Size(104, 14)
        Me.lblCalc_ZS2y_GG.TabIndex = 73
        Me.lblCalc_ZS2y_GG.Text = "Zwischensumme"
        '
        'GenLabelEUR8
        '
        Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR8.Location = New System.Drawing.Point(675, 405)
        Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR8.Name = "GenLabelEUR8"
        Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR8.TabIndex = 72
        Me.GenLabelEUR8.Text = "€"
        '
        'curCalc_ErhEnt_ST
        '
        Me.curCalc_ErhEnt_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_ST.EditValue = ""
        Me.curCalc_ErhEnt_ST.Fehlermeldung = Nothing
        Me.curCalc_ErhEnt_ST.HideValueByDisabling = False
        Me.curCalc_ErhEnt_ST.IsError = False
        Me.curCalc_ErhEnt_ST.IsPflichtfeld = False
        Me.curCalc_ErhEnt_ST.IsReadOnly = True
        Me.curCalc_ErhEnt_ST.KillValueByDisabling = True
        Me.curCalc_ErhEnt_ST.Location = New System.Drawing.Point(580, 399)
        Me.curCalc_ErhEnt_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ErhEnt_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ErhEnt_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ErhEnt_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ErhEnt_ST.Name = "curCalc_ErhEnt_ST"
        Me.curCalc_ErhEnt_ST.NullByDisabled = True
        Me.curCalc_ErhEnt_ST.NumericFormat = "n2"
        Me.curCalc_ErhEnt_ST.Precision = 2
        Me.curCalc_ErhEnt_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ErhEnt_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ErhEnt_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ErhEnt_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ErhEnt_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ErhEnt_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_ST.Properties.AutoHeight = False
        Me.curCalc_ErhEnt_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ErhEnt_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ErhEnt_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ErhEnt_ST.Properties.ReadOnly = True
        Me.curCalc_ErhEnt_ST.Round1000 = False
        Me.curCalc_ErhEnt_ST.ShowErrorMsg = True
        Me.curCalc_ErhEnt_ST.ShowZeroValue = False
        Me.curCalc_ErhEnt_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ErhEnt_ST.TabIndex = 71
        Me.curCalc_ErhEnt_ST.TabStop = False
        '
        'GenLabelEUR9
        '
        Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR9.Location = New System.Drawing.Point(555, 405)
        Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR9.Name = "GenLabelEUR9"
        Me.GenLabelEUR9.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR9.TabIndex = 70
        Me.GenLabelEUR9.Text = "€"
        '
        'curCalc_ErhEnt_LW
        '
        Me.curCalc_ErhEnt_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_LW.EditValue = ""
        Me.curCalc_ErhEnt_LW.Fehlermeldung = Nothing
        Me.curCalc_ErhEnt_LW.HideValueByDisabling = False
        Me.curCalc_ErhEnt_LW.IsError = False
        Me.curCalc_ErhEnt_LW.IsPflichtfeld = False
        Me.curCalc_ErhEnt_LW.IsReadOnly = True
        Me.curCalc_ErhEnt_LW.KillValueByDisabling = True
        Me.curCalc_ErhEnt_LW.Location = New System.Drawing.Point(460, 399)
        Me.curCalc_ErhEnt_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ErhEnt_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ErhEnt_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ErhEnt_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ErhEnt_LW.Name = "curCalc_ErhEnt_LW"
        Me.curCalc_ErhEnt_LW.NullByDisabled = True
        Me.curCalc_ErhEnt_LW.NumericFormat = "n2"
        Me.curCalc_ErhEnt_LW.Precision = 2
        Me.curCalc_ErhEnt_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ErhEnt_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ErhEnt_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ErhEnt_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ErhEnt_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ErhEnt_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_LW.Properties.AutoHeight = False
        Me.curCalc_ErhEnt_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ErhEnt_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ErhEnt_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ErhEnt_LW.Properties.ReadOnly = True
        Me.curCalc_ErhEnt_LW.Round1000 = False
        Me.curCalc_ErhEnt_LW.ShowErrorMsg = True
        Me.curCalc_ErhEnt_LW.ShowZeroValue = False
        Me.curCalc_ErhEnt_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ErhEnt_LW.TabIndex = 69
        Me.curCalc_ErhEnt_LW.TabStop = False
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(435, 405)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR10.TabIndex = 68
        Me.GenLabelEUR10.Text = "€"
        '
        'curCalc_ErhEnt_FE
        '
        Me.curCalc_ErhEnt_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_FE.EditValue = ""
        Me.curCalc_ErhEnt_FE.Fehlermeldung = Nothing
        Me.curCalc_ErhEnt_FE.HideValueByDisabling = False
        Me.curCalc_ErhEnt_FE.IsError = False
        Me.curCalc_ErhEnt_FE.IsPflichtfeld = False
        Me.curCalc_ErhEnt_FE.IsReadOnly = True
        Me.curCalc_ErhEnt_FE.KillValueByDisabling = True
        Me.curCalc_ErhEnt_FE.Location = New System.Drawing.Point(340, 399)
        Me.curCalc_ErhEnt_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ErhEnt_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ErhEnt_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ErhEnt_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ErhEnt_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ErhEnt_FE.Name = "curCalc_ErhEnt_FE"
        Me.curCalc_ErhEnt_FE.NullByDisabled = True
        Me.curCalc_ErhEnt_FE.NumericFormat = "n2"
        Me.curCalc_ErhEnt_FE.Precision = 2
        Me.curCalc_ErhEnt_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ErhEnt_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ErhEnt_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ErhEnt_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ErhEnt_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ErhEnt_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ErhEnt_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ErhEnt_FE.Properties.AutoHeight = False
        Me.curCalc_ErhEnt_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ErhEnt_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ErhEnt_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ErhEnt_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ErhEnt_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ErhEnt_FE.Properties.ReadOnly = True
        Me.curCalc_ErhEnt_FE.Round1000 = False
        Me.curCalc_ErhEnt_FE.ShowErrorMsg = True
        Me.curCalc_ErhEnt_FE.ShowZeroValue = False
        Me.curCalc_ErhEnt_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ErhEnt_FE.TabIndex = 67
        Me.curCalc_ErhEnt_FE.TabStop = False
        '
        'lblCalc_ErhEnt_GG
        '
        Me.lblCalc_ErhEnt_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ErhEnt_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ErhEnt_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ErhEnt_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ErhEnt_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_ErhEnt_GG.Location = New System.Drawing.Point(12, 405)
        Me.lblCalc_ErhEnt_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ErhEnt_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ErhEnt_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_ErhEnt_GG.Name = "lblCalc_ErhEnt_GG"
        Me.lblCalc_ErhEnt_GG.Size = New System.Drawing.Size(242, 14)
        Me.lblCalc_ErhEnt_GG.TabIndex = 66
        Me.lblCalc_ErhEnt_GG.Text = "Erhöhung der Entschädigungsgrenzen"
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(675, 373)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR5.TabIndex = 65
        Me.GenLabelEUR5.Text = "€"
        '
        'curCalc_ZS1_ST
        '
        Me.curCalc_ZS1_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_ST.EditValue = ""
        Me.curCalc_ZS1_ST.Fehlermeldung = Nothing
        Me.curCalc_ZS1_ST.HideValueByDisabling = False
        Me.curCalc_ZS1_ST.IsError = False
        Me.curCalc_ZS1_ST.IsPflichtfeld = False
        Me.curCalc_ZS1_ST.IsReadOnly = True
        Me.curCalc_ZS1_ST.KillValueByDisabling = True
        Me.curCalc_ZS1_ST.Location = New System.Drawing.Point(580, 367)
        Me.curCalc_ZS1_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_ST.Name = "curCalc_ZS1_ST"
        Me.curCalc_ZS1_ST.NullByDisabled = True
        Me.curCalc_ZS1_ST.NumericFormat = "n2"
        Me.curCalc_ZS1_ST.Precision = 2
        Me.curCalc_ZS1_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_ST.Properties.AutoHeight = False
        Me.curCalc_ZS1_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_ST.Properties.ReadOnly = True
        Me.curCalc_ZS1_ST.Round1000 = False
        Me.curCalc_ZS1_ST.ShowErrorMsg = True
        Me.curCalc_ZS1_ST.ShowZeroValue = False
        Me.curCalc_ZS1_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_ST.TabIndex = 64
        Me.curCalc_ZS1_ST.TabStop = False
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR6.Location = New System.Drawing.Point(555, 373)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR6.TabIndex = 63
        Me.GenLabelEUR6.Text = "€"
        '
        'curCalc_ZS1_LW
        '
        Me.curCalc_ZS1_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_LW.EditValue = ""
        Me.curCalc_ZS1_LW.Fehlermeldung = Nothing
        Me.curCalc_ZS1_LW.HideValueByDisabling = False
        Me.curCalc_ZS1_LW.IsError = False
        Me.curCalc_ZS1_LW.IsPflichtfeld = False
        Me.curCalc_ZS1_LW.IsReadOnly = True
        Me.curCalc_ZS1_LW.KillValueByDisabling = True
        Me.curCalc_ZS1_LW.Location = New System.Drawing.Point(460, 367)
        Me.curCalc_ZS1_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_LW.Name = "curCalc_ZS1_LW"
        Me.curCalc_ZS1_LW.NullByDisabled = True
        Me.curCalc_ZS1_LW.NumericFormat = "n2"
        Me.curCalc_ZS1_LW.Precision = 2
        Me.curCalc_ZS1_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
    End Sub

End Class
