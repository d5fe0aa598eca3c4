Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
        <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'curErhoehungWerbeanlagen
        '
        Me.curErhoehungWerbeanlagen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehungWerbeanlagen.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehungWerbeanlagen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehungWerbeanlagen.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehungWerbeanlagen.Name = "curErhoehungWerbeanlagen"
        Me.curErhoehungWerbeanlagen.NullByDisabled = True
        Me.curErhoehungWerbeanlagen.NumericFormat = "n0"
        Me.curErhoehungWerbeanlagen.Precision = 0
        Me.curErhoehungWerbeanlagen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehungWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungWerbeanlagen.Properties.Appearance.Options.UseFont = True
        Me.curErhoehungWerbeanlagen.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehungWerbeanlagen.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehungWerbeanlagen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehungWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehungWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehungWerbeanlagen.Properties.AutoHeight = False
        Me.curErhoehungWerbeanlagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehungWerbeanlagen.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehungWerbeanlagen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehungWerbeanlagen.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehungWerbeanlagen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehungWerbeanlagen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehungWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehungWerbeanlagen.Round1000 = False
        Me.curErhoehungWerbeanlagen.ShowErrorMsg = True
        Me.curErhoehungWerbeanlagen.ShowZeroValue = False
        Me.curErhoehungWerbeanlagen.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehungWerbeanlagen.TabIndex = 4
        Me.curErhoehungWerbeanlagen.Tag = "Save"
        Me.curErhoehungWerbeanlagen.ToolTip = "Wiederherstellungskosten zum Zeitpunkt der Antragstellung"
        Me.curErhoehungWerbeanlagen.ToolTipTitle = "Versicherungssumme"
        '
        'curEinschlussWerbeanlagen
        '
        Me.curEinschlussWerbeanlagen.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschlussWerbeanlagen.EditValue = ""
        Me.curEinschlussWerbeanlagen.Fehlermeldung = Nothing
        Me.curEinschlussWerbeanlagen.HideValueByDisabling = False
        Me.curEinschlussWerbeanlagen.IsError = False
        Me.curEinschlussWerbeanlagen.IsPflichtfeld = False
        Me.curEinschlussWerbeanlagen.IsReadOnly = True
        Me.curEinschlussWerbeanlagen.KillValueByDisabling = True
        Me.curEinschlussWerbeanlagen.Location = New System.Drawing.Point(793, 57)
        Me.curEinschlussWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschlussWerbeanlagen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschlussWerbeanlagen.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschlussWerbeanlagen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschlussWerbeanlagen.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschlussWerbeanlagen.Name = "curEinschlussWerbeanlagen"
        Me.curEinschlussWerbeanlagen.NullByDisabled = True
        Me.curEinschlussWerbeanlagen.NumericFormat = "n2"
        Me.curEinschlussWerbeanlagen.Precision = 2
        Me.curEinschlussWerbeanlagen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschlussWerbeanlagen.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschlussWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussWerbeanlagen.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschlussWerbeanlagen.Properties.Appearance.Options.UseFont = True
        Me.curEinschlussWerbeanlagen.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschlussWerbeanlagen.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschlussWerbeanlagen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschlussWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschlussWerbeanlagen.Properties.AutoHeight = False
        Me.curEinschlussWerbeanlagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curEinschlussWerbeanlagen.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschlussWerbeanlagen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschlussWerbeanlagen.Properties.EditFormat.FormatString = "c2"
        Me.curEinschlussWerbeanlagen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschlussWerbeanlagen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschlussWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschlussWerbeanlagen.Properties.ReadOnly = True
        Me.curEinschlussWerbeanlagen.Round1000 = False
        Me.curEinschlussWerbeanlagen.ShowErrorMsg = True
        Me.curEinschlussWerbeanlagen.ShowZeroValue = False
        Me.curEinschlussWerbeanlagen.Size = New System.Drawing.Size(80, 25)
        Me.curEinschlussWerbeanlagen.TabIndex = 9
        Me.curEinschlussWerbeanlagen.TabStop = False
        '
        'lblGlasSonderkosten
        '
        Me.lblGlasSonderkosten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSonderkosten.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSonderkosten.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSonderkosten.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasSonderkosten.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSonderkosten.Location = New System.Drawing.Point(675, 95)
        Me.lblGlasSonderkosten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSonderkosten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSonderkosten.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSonderkosten.Name = "lblGlasSonderkosten"
        Me.lblGlasSonderkosten.Size = New System.Drawing.Size(79, 14)
        Me.lblGlasSonderkosten.TabIndex = 14
        Me.lblGlasSonderkosten.Text = "Beitragssatz"
        '
        'unitEinschlussWerbeanlagen
        '
        Me.unitEinschlussWerbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschlussWerbeanlagen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschlussWerbeanlagen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschlussWerbeanlagen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitEinschlussWerbeanlagen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschlussWerbeanlagen.Location = New System.Drawing.Point(759, 62)
        Me.unitEinschlussWerbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschlussWerbeanlagen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschlussWerbeanlagen.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschlussWerbeanlagen.Name = "unitEinschlussWerbeanlagen"
        Me.unitEinschlussWerbeanlagen.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschlussWerbeanlagen.TabIndex = 7
        Me.unitEinschlussWerbeanlagen.Text = "%"
        '
        'lblGlasSonderkostenBeitrag
        '
        Me.lblGlasSonderkostenBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSonderkostenBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSonderkostenBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSonderkostenBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasSonderkostenBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSonderkostenBeitrag.Location = New System.Drawing.Point(793, 95)
        Me.lblGlasSonderkostenBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSonderkostenBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSonderkostenBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSonderkostenBeitrag.Name = "lblGlasSonderkostenBeitrag"
        Me.lblGlasSonderkostenBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblGlasSonderkostenBeitrag.TabIndex = 17
        Me.lblGlasSonderkostenBeitrag.Text = "Beitrag"
        '
        'lblErhoehungWerbeanlagen
        '
        Me.lblErhoehungWerbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblErhoehungWerbeanlagen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblErhoehungWerbeanlagen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblErhoehungWerbeanlagen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblErhoehungWerbeanlagen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblErhoehungWerbeanlagen.Location = New System.Drawing.Point(550, 37)
        Me.lblErhoehungWerbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblErhoehungWerbeanlagen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblErhoehungWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.lblErhoehungWerbeanlagen.Name = "lblErhoehungWerbeanlagen"
        Me.lblErhoehungWerbeanlagen.Size = New System.Drawing.Size(123, 16)
        Me.lblErhoehungWerbeanlagen.TabIndex = 3
        Me.lblErhoehungWerbeanlagen.Text = "VSe"
        '
        'lblGlasSonderkostenErhoehung
        '
        Me.lblGlasSonderkostenErhoehung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasSonderkostenErhoehung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasSonderkostenErhoehung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasSonderkostenErhoehung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasSonderkostenErhoehung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGlasSonderkostenErhoehung.Location = New System.Drawing.Point(550, 95)
        Me.lblGlasSonderkostenErhoehung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasSonderkostenErhoehung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasSonderkostenErhoehung.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasSonderkostenErhoehung.Name = "lblGlasSonderkostenErhoehung"
        Me.lblGlasSonderkostenErhoehung.Size = New System.Drawing.Size(103, 16)
        Me.lblGlasSonderkostenErhoehung.TabIndex = 12
        Me.lblGlasSonderkostenErhoehung.Text = "Erhöhung VSe um"
        '
        'lblEinschlussWerbeanlagenBeitrag
        '
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinschlussWerbeanlagenBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinschlussWerbeanlagenBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinschlussWerbeanlagenBeitrag.Location = New System.Drawing.Point(793, 37)
        Me.lblEinschlussWerbeanlagenBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinschlussWerbeanlagenBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinschlussWerbeanlagenBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEinschlussWerbeanlagenBeitrag.Name = "lblEinschlussWerbeanlagenBeitrag"
        Me.lblEinschlussWerbeanlagenBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblEinschlussWerbeanlagenBeitrag.TabIndex = 8
        Me.lblEinschlussWerbeanlagenBeitrag.Text = "Beitrag"
        '
        'lblEinschlussWerbeanlagen
        '
        Me.lblEinschlussWerbeanlagen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblEinschlussWerbeanlagen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEinschlussWerbeanlagen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEinschlussWerbeanlagen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEinschlussWerbeanlagen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEinschlussWerbeanlagen.Location = New System.Drawing.Point(675, 37)
        Me.lblEinschlussWerbeanlagen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblEinschlussWerbeanlagen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEinschlussWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.lblEinschlussWerbeanlagen.Name = "lblEinschlussWerbeanlagen"
        Me.lblEinschlussWerbeanlagen.Size = New System.Drawing.Size(79, 14)
        Me.lblEinschlussWerbeanlagen.TabIndex = 5
        Me.lblEinschlussWerbeanlagen.Text = "Beitragssatz"
        '
        'curGlasSonderkostenBeitrag
        '
        Me.curGlasSonderkostenBeitrag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenBeitrag.EditValue = ""
        Me.curGlasSonderkostenBeitrag.Fehlermeldung = Nothing
        Me.curGlasSonderkostenBeitrag.HideValueByDisabling = False
        Me.curGlasSonderkostenBeitrag.IsError = False
        Me.curGlasSonderkostenBeitrag.IsPflichtfeld = False
        Me.curGlasSonderkostenBeitrag.IsReadOnly = True
        Me.curGlasSonderkostenBeitrag.KillValueByDisabling = True
        Me.curGlasSonderkostenBeitrag.Location = New System.Drawing.Point(793, 115)
        Me.curGlasSonderkostenBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSonderkostenBeitrag.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSonderkostenBeitrag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenBeitrag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSonderkostenBeitrag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSonderkostenBeitrag.Name = "curGlasSonderkostenBeitrag"
        Me.curGlasSonderkostenBeitrag.NullByDisabled = True
        Me.curGlasSonderkostenBeitrag.NumericFormat = "n2"
        Me.curGlasSonderkostenBeitrag.Precision = 2
        Me.curGlasSonderkostenBeitrag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSonderkostenBeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenBeitrag.Properties.AutoHeight = False
        Me.curGlasSonderkostenBeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curGlasSonderkostenBeitrag.Properties.DisplayFormat.FormatString = "c2"
        Me.curGlasSonderkostenBeitrag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenBeitrag.Properties.EditFormat.FormatString = "c2"
        Me.curGlasSonderkostenBeitrag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenBeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGlasSonderkostenBeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGlasSonderkostenBeitrag.Properties.ReadOnly = True
        Me.curGlasSonderkostenBeitrag.Round1000 = False
        Me.curGlasSonderkostenBeitrag.ShowErrorMsg = True
        Me.curGlasSonderkostenBeitrag.ShowZeroValue = False
        Me.curGlasSonderkostenBeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curGlasSonderkostenBeitrag.TabIndex = 18
        Me.curGlasSonderkostenBeitrag.TabStop = False
        '
        'unitGlasSonderkosten
        '
        Me.unitGlasSonderkosten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGlasSonderkosten.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGlasSonderkosten.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGlasSonderkosten.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitGlasSonderkosten.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGlasSonderkosten.Location = New System.Drawing.Point(759, 120)
        Me.unitGlasSonderkosten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGlasSonderkosten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGlasSonderkosten.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitGlasSonderkosten.Name = "unitGlasSonderkosten"
        Me.unitGlasSonderkosten.Size = New System.Drawing.Size(13, 14)
        Me.unitGlasSonderkosten.TabIndex = 16
        Me.unitGlasSonderkosten.Text = "%"
        '
        'bsGlasSonderkosten
        '
        Me.bsGlasSonderkosten.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsGlasSonderkosten.EditValue = ""
        Me.bsGlasSonderkosten.Fehlermeldung = Nothing
        Me.bsGlasSonderkosten.HideValueByDisabling = False
        Me.bsGlasSonderkosten.IsError = False
        Me.bsGlasSonderkosten.IsPflichtfeld = False
        Me.bsGlasSonderkosten.IsReadOnly = True
        Me.bsGlasSonderkosten.KillValueByDisabling = True
        Me.bsGlasSonderkosten.Location = New System.Drawing.Point(675, 115)
        Me.bsGlasSonderkosten.Margin = New System.Windows.Forms.Padding(4)
        Me.bsGlasSonderkosten.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsGlasSonderkosten.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsGlasSonderkosten.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsGlasSonderkosten.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsGlasSonderkosten.Name = "bsGlasSonderkosten"
        Me.bsGlasSonderkosten.NullByDisabled = True
        Me.bsGlasSonderkosten.NumericFormat = "n2"
        Me.bsGlasSonderkosten.Precision = 2
        Me.bsGlasSonderkosten.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsGlasSonderkosten.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsGlasSonderkosten.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsGlasSonderkosten.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsGlasSonderkosten.Properties.Appearance.Options.UseBackColor = True
        Me.bsGlasSonderkosten.Properties.Appearance.Options.UseFont = True
        Me.bsGlasSonderkosten.Properties.Appearance.Options.UseForeColor = True
        Me.bsGlasSonderkosten.Properties.Appearance.Options.UseTextOptions = True
        Me.bsGlasSonderkosten.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsGlasSonderkosten.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsGlasSonderkosten.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsGlasSonderkosten.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsGlasSonderkosten.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsGlasSonderkosten.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsGlasSonderkosten.Properties.AutoHeight = False
        Me.bsGlasSonderkosten.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsGlasSonderkosten.Properties.DisplayFormat.FormatString = "c2"
        Me.bsGlasSonderkosten.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsGlasSonderkosten.Properties.EditFormat.FormatString = "c2"
        Me.bsGlasSonderkosten.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsGlasSonderkosten.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsGlasSonderkosten.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsGlasSonderkosten.Properties.ReadOnly = True
        Me.bsGlasSonderkosten.Round1000 = False
        Me.bsGlasSonderkosten.ShowErrorMsg = True
        Me.bsGlasSonderkosten.ShowZeroValue = False
        Me.bsGlasSonderkosten.Size = New System.Drawing.Size(80, 25)
        Me.bsGlasSonderkosten.TabIndex = 15
        Me.bsGlasSonderkosten.TabStop = False
        '
        'curGlasSonderkostenErhoehung
        '
        Me.curGlasSonderkostenErhoehung.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenErhoehung.EditValue = ""
        Me.curGlasSonderkostenErhoehung.Enabled = False
        Me.curGlasSonderkostenErhoehung.Fehlermeldung = Nothing
        Me.curGlasSonderkostenErhoehung.HideValueByDisabling = True
        Me.curGlasSonderkostenErhoehung.IsError = False
        Me.curGlasSonderkostenErhoehung.IsPflichtfeld = False
        Me.curGlasSonderkostenErhoehung.IsReadOnly = False
        Me.curGlasSonderkostenErhoehung.KillValueByDisabling = False
        Me.curGlasSonderkostenErhoehung.Location = New System.Drawing.Point(550, 115)
        Me.curGlasSonderkostenErhoehung.Margin = New System.Windows.Forms.Padding(4)
        Me.curGlasSonderkostenErhoehung.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGlasSonderkostenErhoehung.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGlasSonderkostenErhoehung.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGlasSonderkostenErhoehung.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGlasSonderkostenErhoehung.Name = "curGlasSonderkostenErhoehung"
        Me.curGlasSonderkostenErhoehung.NullByDisabled = True
        Me.curGlasSonderkostenErhoehung.NumericFormat = "n0"
        Me.curGlasSonderkostenErhoehung.Precision = 0
        Me.curGlasSonderkostenErhoehung.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.Options.UseTextOptions = True
        Me.curGlasSonderkostenErhoehung.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGlasSonderkostenErhoehung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGlasSonderkostenErhoehung.Properties.AutoHeight = False
        Me.curGlasSonderkostenErhoehung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curGlasSonderkostenErhoehung.Properties.DisplayFormat.FormatString = "c2"
        Me.curGlasSonderkostenErhoehung.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenErhoehung.Properties.EditFormat.FormatString = "c2"
        Me.curGlasSonderkostenErhoehung.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curGlasSonderkostenErhoehung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGlasSonderkostenErhoehung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGlasSonderkostenErhoehung.Round1000 = False
        Me.curGlasSonderkostenErhoehung.ShowErrorMsg = True
        Me.curGlasSonderkostenErhoehung.ShowZeroValue = False
        Me.curGlasSonderkostenErhoehung.Size = New System.Drawing.Size(80, 25)
        Me.curGlasSonderkostenErhoehung.TabIndex = 13
        Me.curGlasSonderkostenErhoehung.Tag = "Save"
        Me.curGlasSonderkostenErhoehung.ToolTip = "Wiederherstellungskosten zum Zeitpunkt der Antragstellung"
        Me.curGlasSonderkostenErhoehung.ToolTipTitle = "Versicherungssumme"
        '
        'chkGlasSonderkosten
        '
        Me.chkGlasSonderkosten.Fehlermeldung = Nothing
        Me.chkGlasSonderkosten.IsError = False
        Me.chkGlasSonderkosten.IsPflichtfeld = False
        Me.chkGlasSonderkosten.KillCheckByDisabling = False
        Me.chkGlasSonderkosten.Location = New System.Drawing.Point(7, 117)
        Me.chkGlasSonderkosten.Margin = New System.Windows.Forms.Padding(4)
        Me.chkGlasSonderkosten.Name = "chkGlasSonderkosten"
        Me.chkGlasSonderkosten.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasSonderkosten.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonderkosten.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonderkosten.Properties.Appearance.Options.UseBackColor = True
        Me.chkGlasSonderkosten.Properties.Appearance.Options.UseFont = True
        Me.chkGlasSonderkosten.Properties.Appearance.Options.UseForeColor = True
        Me.chkGlasSonderkosten.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGlasSonderkosten.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGlasSonderkosten.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class
