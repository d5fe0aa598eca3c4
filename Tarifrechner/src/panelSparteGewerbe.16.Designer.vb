Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        '
        'curCalc_EE_ST
        '
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ST.Properties.AutoHeight = False
        Me.curCalc_EE_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_ST.Properties.ReadOnly = True
        Me.curCalc_EE_ST.Round1000 = False
        Me.curCalc_EE_ST.ShowErrorMsg = True
        Me.curCalc_EE_ST.ShowZeroValue = False
        Me.curCalc_EE_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_ST.TabIndex = 48
        Me.curCalc_EE_ST.TabStop = False
        '
        'curCalc_EE_F
        '
        Me.curCalc_EE_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_F.EditValue = ""
        Me.curCalc_EE_F.Fehlermeldung = Nothing
        Me.curCalc_EE_F.HideValueByDisabling = False
        Me.curCalc_EE_F.IsError = False
        Me.curCalc_EE_F.IsPflichtfeld = False
        Me.curCalc_EE_F.IsReadOnly = True
        Me.curCalc_EE_F.KillValueByDisabling = True
        Me.curCalc_EE_F.Location = New System.Drawing.Point(340, 47)
        Me.curCalc_EE_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_F.Name = "curCalc_EE_F"
        Me.curCalc_EE_F.NullByDisabled = True
        Me.curCalc_EE_F.NumericFormat = "n2"
        Me.curCalc_EE_F.Precision = 2
        Me.curCalc_EE_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_F.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_F.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_F.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_F.Properties.AutoHeight = False
        Me.curCalc_EE_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_F.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_F.Properties.ReadOnly = True
        Me.curCalc_EE_F.Round1000 = False
        Me.curCalc_EE_F.ShowErrorMsg = True
        Me.curCalc_EE_F.ShowZeroValue = False
        Me.curCalc_EE_F.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_F.TabIndex = 45
        Me.curCalc_EE_F.TabStop = False
        '
        'curCalc_EE_LW
        '
        Me.curCalc_EE_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_LW.EditValue = ""
        Me.curCalc_EE_LW.Fehlermeldung = Nothing
        Me.curCalc_EE_LW.HideValueByDisabling = False
        Me.curCalc_EE_LW.IsError = False
        Me.curCalc_EE_LW.IsPflichtfeld = False
        Me.curCalc_EE_LW.IsReadOnly = True
        Me.curCalc_EE_LW.KillValueByDisabling = True
        Me.curCalc_EE_LW.Location = New System.Drawing.Point(580, 47)
        Me.curCalc_EE_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_LW.Name = "curCalc_EE_LW"
        Me.curCalc_EE_LW.NullByDisabled = True
        Me.curCalc_EE_LW.NumericFormat = "n2"
        Me.curCalc_EE_LW.Precision = 2
        Me.curCalc_EE_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_LW.Properties.AutoHeight = False
        Me.curCalc_EE_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_LW.Properties.ReadOnly = True
        Me.curCalc_EE_LW.Round1000 = False
        Me.curCalc_EE_LW.ShowErrorMsg = True
        Me.curCalc_EE_LW.ShowZeroValue = False
        Me.curCalc_EE_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_LW.TabIndex = 47
        Me.curCalc_EE_LW.TabStop = False
        '
        'lblBeitragsfreieEinschlüsse
        '
        Me.lblBeitragsfreieEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragsfreieEinschlüsse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragsfreieEinschlüsse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragsfreieEinschlüsse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragsfreieEinschlüsse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBeitragsfreieEinschlüsse.Location = New System.Drawing.Point(12, 52)
        Me.lblBeitragsfreieEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragsfreieEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragsfreieEinschlüsse.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBeitragsfreieEinschlüsse.Name = "lblBeitragsfreieEinschlüsse"
        Me.lblBeitragsfreieEinschlüsse.Size = New System.Drawing.Size(226, 14)
        Me.lblBeitragsfreieEinschlüsse.TabIndex = 44
        Me.lblBeitragsfreieEinschlüsse.Text = "Beitragssumme Inhaltsversicherung"
        '
        'curCalc_EE_ED
        '
        Me.curCalc_EE_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_ED.EditValue = ""
        Me.curCalc_EE_ED.Fehlermeldung = Nothing
        Me.curCalc_EE_ED.HideValueByDisabling = False
        Me.curCalc_EE_ED.IsError = False
        Me.curCalc_EE_ED.IsPflichtfeld = False
        Me.curCalc_EE_ED.IsReadOnly = True
        Me.curCalc_EE_ED.KillValueByDisabling = True
        Me.curCalc_EE_ED.Location = New System.Drawing.Point(460, 47)
        Me.curCalc_EE_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_EE_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_EE_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_EE_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_EE_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_EE_ED.Name = "curCalc_EE_ED"
        Me.curCalc_EE_ED.NullByDisabled = True
        Me.curCalc_EE_ED.NumericFormat = "n2"
        Me.curCalc_EE_ED.Precision = 2
        Me.curCalc_EE_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_EE_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_EE_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_EE_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_EE_ED.Properties.AutoHeight = False
        Me.curCalc_EE_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_EE_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_EE_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ED.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_EE_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_EE_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_EE_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_EE_ED.Properties.ReadOnly = True
        Me.curCalc_EE_ED.Round1000 = False
        Me.curCalc_EE_ED.ShowErrorMsg = True
        Me.curCalc_EE_ED.ShowZeroValue = False
        Me.curCalc_EE_ED.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_EE_ED.TabIndex = 46
        Me.curCalc_EE_ED.TabStop = False
        '
        'grpCalc_8_BesondereEinschlüsse
        '
        Me.grpCalc_8_BesondereEinschlüsse.AktivesPanel = False
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.Options.UseBackColor = True
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.Options.UseBorderColor = True
        Me.grpCalc_8_BesondereEinschlüsse.Appearance.Options.UseFont = True
        Me.grpCalc_8_BesondereEinschlüsse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_8_BesondereEinschlüsse.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpCalc_8_BesondereEinschlüsse.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_8_BesondereEinschlüsse.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_8_BesondereEinschlüsse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox25)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox24)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox8)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR32)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox7)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox5)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.PictureBox6)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR31)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR30)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR29)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR28)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.GenLabelEUR27)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc346_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc346_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc346_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc345_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc345_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc345_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.LabelControl54)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc346)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.LabelControl53)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc345)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc346_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc344_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc345_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc344_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc344)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc344_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc344_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc344_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc343_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc343_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc343)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc343_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc343_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc342_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc343_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc342)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc342_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc342_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc342_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc342_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc342_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc342_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc342_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc342_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc342_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.curCalc341_VSU)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.LabelControl16)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.lblCalc341)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_ST)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.unitCalc341_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.bsCalc341_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_F)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_LW)
        Me.grpCalc_8_BesondereEinschlüsse.Controls.Add(Me.chkCalc341_ED)
        Me.grpCalc_8_BesondereEinschlüsse.Enabled = False
        Me.grpCalc_8_BesondereEinschlüsse.Label = "Beitragssätze für besondere Einschlüsse (gemäß Ziffer 3.4)"
        Me.grpCalc_8_BesondereEinschlüsse.Location = New System.Drawing.Point(0, 1938)
        Me.grpCalc_8_BesondereEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_8_BesondereEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_8_BesondereEinschlüsse.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_8_BesondereEinschlüsse.Name = "grpCalc_8_BesondereEinschlüsse"
        Me.grpCalc_8_BesondereEinschlüsse.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_8_BesondereEinschlüsse.Size = New System.Drawing.Size(944, 286)
        Me.grpCalc_8_BesondereEinschlüsse.TabIndex = 9
        Me.grpCalc_8_BesondereEinschlüsse.UseDisabledStatePainter = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(211, 251)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox25.TabIndex = 475
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(211, 219)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox24.TabIndex = 474
        Me.PictureBox24.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(211, 177)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 473
        Me.PictureBox8.TabStop = False
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(318, 251)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR32.TabIndex = 469
        Me.GenLabelEUR32.Text = "€"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(211, 135)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 472
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(211, 62)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 470
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(211, 96)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox6.TabIndex = 471
        Me.PictureBox6.TabStop = False
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR31.Location = New System.Drawing.Point(318, 219)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR31.TabIndex = 468
        Me.GenLabelEUR31.Text = "€"
        '
        'unitCalc346_ST
        '
        Me.unitCalc346_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc346_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc346_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc346_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc346_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc346_ST.Location = New System.Drawing.Point(788, 251)
        Me.unitCalc346_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc346_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc346_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc346_ST.Name = "unitCalc346_ST"
        Me.unitCalc346_ST.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc346_ST.TabIndex = 68
        Me.unitCalc346_ST.Text = "‰"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR30.Location = New System.Drawing.Point(318, 177)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 467
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR29.Location = New System.Drawing.Point(318, 133)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 466
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR28.Location = New System.Drawing.Point(318, 95)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub
End Class
