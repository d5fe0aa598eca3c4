Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents curCalc_Beitrag_LW As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR43 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_Beitrag_FE As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_Beitrag_GG As Tarifrechner.genLabel
    Friend WithEvents lblCalc_BBS_GG As Tarifrechner.genLabel
    Friend WithEvents bsCalc_BBS_FE As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel20 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_BBS_ST As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel21 As Tarifrechner.genLabel
    Friend WithEvents GenLabel22 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_BBS_LW As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_ZusGef_GG As Tarifrechner.genLabel
    Friend WithEvents bsCalc_ZusGef_FE As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel15 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_ZusGef_ST As Tarifrechner.genNumericEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.curCalc_Beitrag_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_LW.Properties.ReadOnly = True
        Me.curCalc_Beitrag_LW.Round1000 = False
        Me.curCalc_Beitrag_LW.ShowErrorMsg = True
        Me.curCalc_Beitrag_LW.ShowZeroValue = False
        Me.curCalc_Beitrag_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_LW.TabIndex = 49
        Me.curCalc_Beitrag_LW.TabStop = False
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR43.Location = New System.Drawing.Point(435, 277)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR43.TabIndex = 48
        Me.GenLabelEUR43.Text = "€"
        '
        'curCalc_Beitrag_FE
        '
        Me.curCalc_Beitrag_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_FE.EditValue = ""
        Me.curCalc_Beitrag_FE.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_FE.HideValueByDisabling = False
        Me.curCalc_Beitrag_FE.IsError = False
        Me.curCalc_Beitrag_FE.IsPflichtfeld = False
        Me.curCalc_Beitrag_FE.IsReadOnly = True
        Me.curCalc_Beitrag_FE.KillValueByDisabling = True
        Me.curCalc_Beitrag_FE.Location = New System.Drawing.Point(340, 271)
        Me.curCalc_Beitrag_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_FE.Name = "curCalc_Beitrag_FE"
        Me.curCalc_Beitrag_FE.NullByDisabled = True
        Me.curCalc_Beitrag_FE.NumericFormat = "n2"
        Me.curCalc_Beitrag_FE.Precision = 2
        Me.curCalc_Beitrag_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_FE.Properties.AutoHeight = False
        Me.curCalc_Beitrag_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_Beitrag_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_FE.Properties.ReadOnly = True
        Me.curCalc_Beitrag_FE.Round1000 = False
        Me.curCalc_Beitrag_FE.ShowErrorMsg = True
        Me.curCalc_Beitrag_FE.ShowZeroValue = False
        Me.curCalc_Beitrag_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_FE.TabIndex = 47
        Me.curCalc_Beitrag_FE.TabStop = False
        '
        'lblCalc_Beitrag_GG
        '
        Me.lblCalc_Beitrag_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_Beitrag_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_Beitrag_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_Beitrag_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_Beitrag_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_Beitrag_GG.Location = New System.Drawing.Point(12, 277)
        Me.lblCalc_Beitrag_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_Beitrag_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_Beitrag_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_Beitrag_GG.Name = "lblCalc_Beitrag_GG"
        Me.lblCalc_Beitrag_GG.Size = New System.Drawing.Size(179, 14)
        Me.lblCalc_Beitrag_GG.TabIndex = 46
        Me.lblCalc_Beitrag_GG.Text = "VSe * Betriebsbeitragssatz"
        '
        'lblCalc_BBS_GG
        '
        Me.lblCalc_BBS_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_BBS_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_BBS_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_BBS_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_BBS_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_BBS_GG.Location = New System.Drawing.Point(12, 243)
        Me.lblCalc_BBS_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_BBS_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_BBS_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_BBS_GG.Name = "lblCalc_BBS_GG"
        Me.lblCalc_BBS_GG.Size = New System.Drawing.Size(136, 14)
        Me.lblCalc_BBS_GG.TabIndex = 39
        Me.lblCalc_BBS_GG.Text = "Betriebsbeitragssatz"
        '
        'bsCalc_BBS_FE
        '
        Me.bsCalc_BBS_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_FE.EditValue = ""
        Me.bsCalc_BBS_FE.Fehlermeldung = Nothing
        Me.bsCalc_BBS_FE.HideValueByDisabling = False
        Me.bsCalc_BBS_FE.IsError = False
        Me.bsCalc_BBS_FE.IsPflichtfeld = False
        Me.bsCalc_BBS_FE.IsReadOnly = True
        Me.bsCalc_BBS_FE.KillValueByDisabling = True
        Me.bsCalc_BBS_FE.Location = New System.Drawing.Point(340, 239)
        Me.bsCalc_BBS_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_FE.Name = "bsCalc_BBS_FE"
        Me.bsCalc_BBS_FE.NullByDisabled = True
        Me.bsCalc_BBS_FE.NumericFormat = "n5"
        Me.bsCalc_BBS_FE.Precision = 5
        Me.bsCalc_BBS_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_FE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_FE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_FE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_FE.Properties.AutoHeight = False
        Me.bsCalc_BBS_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_BBS_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_FE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_FE.Properties.ReadOnly = True
        Me.bsCalc_BBS_FE.Round1000 = False
        Me.bsCalc_BBS_FE.ShowErrorMsg = True
        Me.bsCalc_BBS_FE.ShowZeroValue = False
        Me.bsCalc_BBS_FE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_FE.TabIndex = 40
        Me.bsCalc_BBS_FE.TabStop = False
        '
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel20.Location = New System.Drawing.Point(644, 244)
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel20.TabIndex = 45
        Me.GenLabel20.Text = "‰"
        '
        'bsCalc_BBS_ST
        '
        Me.bsCalc_BBS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_ST.EditValue = ""
        Me.bsCalc_BBS_ST.Fehlermeldung = Nothing
        Me.bsCalc_BBS_ST.HideValueByDisabling = False
        Me.bsCalc_BBS_ST.IsError = False
        Me.bsCalc_BBS_ST.IsPflichtfeld = False
        Me.bsCalc_BBS_ST.IsReadOnly = True
        Me.bsCalc_BBS_ST.KillValueByDisabling = True
        Me.bsCalc_BBS_ST.Location = New System.Drawing.Point(580, 239)
        Me.bsCalc_BBS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_ST.Name = "bsCalc_BBS_ST"
        Me.bsCalc_BBS_ST.NullByDisabled = True
        Me.bsCalc_BBS_ST.NumericFormat = "n5"
        Me.bsCalc_BBS_ST.Precision = 5
        Me.bsCalc_BBS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_BBS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_ST.Properties.AutoHeight = False
        Me.bsCalc_BBS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_BBS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_ST.Properties.ReadOnly = True
        Me.bsCalc_BBS_ST.Round1000 = False
        Me.bsCalc_BBS_ST.ShowErrorMsg = True
        Me.bsCalc_BBS_ST.ShowZeroValue = False
        Me.bsCalc_BBS_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_ST.TabIndex = 44
        Me.bsCalc_BBS_ST.TabStop = False
        '
        'GenLabel21
        '
        Me.GenLabel21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel21.Location = New System.Drawing.Point(404, 244)
        Me.GenLabel21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel21.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel21.Name = "GenLabel21"
        Me.GenLabel21.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel21.TabIndex = 41
        Me.GenLabel21.Text = "‰"
        '
        'GenLabel22
        '
        Me.GenLabel22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel22.Location = New System.Drawing.Point(524, 244)
        Me.GenLabel22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel22.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel22.Name = "GenLabel22"
        Me.GenLabel22.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel22.TabIndex = 43
        Me.GenLabel22.Text = "‰"
        '
        'bsCalc_BBS_LW
        '
        Me.bsCalc_BBS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_LW.EditValue = ""
        Me.bsCalc_BBS_LW.Fehlermeldung = Nothing
        Me.bsCalc_BBS_LW.HideValueByDisabling = False
        Me.bsCalc_BBS_LW.IsError = False
        Me.bsCalc_BBS_LW.IsPflichtfeld = False
        Me.bsCalc_BBS_LW.IsReadOnly = True
        Me.bsCalc_BBS_LW.KillValueByDisabling = True
        Me.bsCalc_BBS_LW.Location = New System.Drawing.Point(460, 239)
        Me.bsCalc_BBS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BBS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BBS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BBS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BBS_LW.Name = "bsCalc_BBS_LW"
        Me.bsCalc_BBS_LW.NullByDisabled = True
        Me.bsCalc_BBS_LW.NumericFormat = "n5"
        Me.bsCalc_BBS_LW.Precision = 5
        Me.bsCalc_BBS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BBS_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_BBS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_BBS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BBS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BBS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BBS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BBS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BBS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BBS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BBS_LW.Properties.AutoHeight = False
        Me.bsCalc_BBS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_BBS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BBS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BBS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BBS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BBS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BBS_LW.Properties.ReadOnly = True
        Me.bsCalc_BBS_LW.Round1000 = False
        Me.bsCalc_BBS_LW.ShowErrorMsg = True
        Me.bsCalc_BBS_LW.ShowZeroValue = False
        Me.bsCalc_BBS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BBS_LW.TabIndex = 42
        Me.bsCalc_BBS_LW.TabStop = False
        '
        'lblCalc_ZusGef_GG
        '
        Me.lblCalc_ZusGef_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZusGef_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZusGef_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZusGef_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZusGef_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_ZusGef_GG.Location = New System.Drawing.Point(12, 211)
        Me.lblCalc_ZusGef_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZusGef_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZusGef_GG.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_ZusGef_GG.Name = "lblCalc_ZusGef_GG"
        Me.lblCalc_ZusGef_GG.Size = New System.Drawing.Size(215, 14)
        Me.lblCalc_ZusGef_GG.TabIndex = 34
        Me.lblCalc_ZusGef_GG.Text = "Zusätzlich versicherbare Gefahren"
        '
        'bsCalc_ZusGef_FE
        '
        Me.bsCalc_ZusGef_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_FE.EditValue = ""
        Me.bsCalc_ZusGef_FE.Fehlermeldung = Nothing
        Me.bsCalc_ZusGef_FE.HideValueByDisabling = False
        Me.bsCalc_ZusGef_FE.IsError = False
        Me.bsCalc_ZusGef_FE.IsPflichtfeld = False
        Me.bsCalc_ZusGef_FE.IsReadOnly = True
        Me.bsCalc_ZusGef_FE.KillValueByDisabling = True
        Me.bsCalc_ZusGef_FE.Location = New System.Drawing.Point(340, 207)
        Me.bsCalc_ZusGef_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZusGef_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZusGef_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZusGef_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZusGef_FE.Name = "bsCalc_ZusGef_FE"
        Me.bsCalc_ZusGef_FE.NullByDisabled = True
        Me.bsCalc_ZusGef_FE.NumericFormat = "n5"
        Me.bsCalc_ZusGef_FE.Precision = 5
        Me.bsCalc_ZusGef_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZusGef_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZusGef_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_FE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZusGef_FE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZusGef_FE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZusGef_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(241, 241, 243)
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZusGef_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZusGef_FE.Properties.AutoHeight = False
        Me.bsCalc_ZusGef_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_ZusGef_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_FE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZusGef_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZusGef_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZusGef_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZusGef_FE.Properties.ReadOnly = True
        Me.bsCalc_ZusGef_FE.Round1000 = False
        Me.bsCalc_ZusGef_FE.ShowErrorMsg = True
        Me.bsCalc_ZusGef_FE.ShowZeroValue = False
        Me.bsCalc_ZusGef_FE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZusGef_FE.TabIndex = 35
        Me.bsCalc_ZusGef_FE.TabStop = False
        '
        'GenLabel15
        '
        Me.GenLabel15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel15.Location = New System.Drawing.Point(644, 212)
        Me.GenLabel15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel15.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel15.Name = "GenLabel15"
        Me.GenLabel15.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel15.TabIndex = 38
        Me.GenLabel15.Text = "‰"
        '
        'bsCalc_ZusGef_ST
        '
        Me.bsCalc_ZusGef_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_ST.EditValue = ""
        Me.bsCalc_ZusGef_ST.Fehlermeldung = Nothing
        Me.bsCalc_ZusGef_ST.HideValueByDisabling = False
        Me.bsCalc_ZusGef_ST.IsError = False
        Me.bsCalc_ZusGef_ST.IsPflichtfeld = False
        Me.bsCalc_ZusGef_ST.IsReadOnly = True
        Me.bsCalc_ZusGef_ST.KillValueByDisabling = True
        Me.bsCalc_ZusGef_ST.Location = New System.Drawing.Point(580, 207)
        Me.bsCalc_ZusGef_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZusGef_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZusGef_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZusGef_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZusGef_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZusGef_ST.Name = "bsCalc_ZusGef_ST"
        Me.bsCalc_ZusGef_ST.NullByDisabled = True
        Me.bsCalc_ZusGef_ST.NumericFormat = "n5"
        Me.bsCalc_ZusGef_ST.Precision = 5
    End Sub

End Class
