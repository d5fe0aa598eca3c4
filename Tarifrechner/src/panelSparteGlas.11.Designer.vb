Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Wird vom Windows Form-Designer benötigt.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
    '
    'curGlasSonderkostenErhoehung
    '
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
    Me.bsGlasSonderkosten.Location = New System.Drawing.Point(690, 126)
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
    Me.bsGlasSonderkosten.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
    Me.bsGlasSonderkosten.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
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
    'chkGlasSonderkosten
    '
    Me.chkGlasSonderkosten.Enabled = False
    Me.chkGlasSonderkosten.Fehlermeldung = Nothing
    Me.chkGlasSonderkosten.IsError = False
    Me.chkGlasSonderkosten.IsPflichtfeld = False
    Me.chkGlasSonderkosten.KillCheckByDisabling = False
    Me.chkGlasSonderkosten.Location = New System.Drawing.Point(7, 128)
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
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseFont = True
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.Options.UseTextOptions = True
    Me.chkGlasSonderkosten.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.chkGlasSonderkosten.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.chkGlasSonderkosten.Properties.AutoWidth = True
    Me.chkGlasSonderkosten.Properties.Caption = "Sonderkosten für Gerüste, Kräne, Beseitigung von Hindernissen"
    Me.chkGlasSonderkosten.Properties.LookAndFeel.SkinName = "RentadorSkin"
    Me.chkGlasSonderkosten.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chkGlasSonderkosten.Size = New System.Drawing.Size(426, 19)
    Me.chkGlasSonderkosten.TabIndex = 11
    Me.chkGlasSonderkosten.Tag = "Save"
    '
    'lblGlasSonderkosten
    '
    Me.lblGlasSonderkosten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblGlasSonderkosten.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblGlasSonderkosten.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblGlasSonderkosten.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblGlasSonderkosten.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblGlasSonderkosten.Location = New System.Drawing.Point(690, 106)
    Me.lblGlasSonderkosten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblGlasSonderkosten.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblGlasSonderkosten.Margin = New System.Windows.Forms.Padding(4)
    Me.lblGlasSonderkosten.Name = "lblGlasSonderkosten"
    Me.lblGlasSonderkosten.Size = New System.Drawing.Size(79, 14)
    Me.lblGlasSonderkosten.TabIndex = 14
    Me.lblGlasSonderkosten.Text = "Beitragssatz"
    '
    'lblGlasSonderkostenBeitrag
    '
    Me.lblGlasSonderkostenBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblGlasSonderkostenBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblGlasSonderkostenBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblGlasSonderkostenBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblGlasSonderkostenBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblGlasSonderkostenBeitrag.Location = New System.Drawing.Point(815, 106)
    Me.lblGlasSonderkostenBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblGlasSonderkostenBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblGlasSonderkostenBeitrag.Margin = New System.Windows.Forms.Padding(4)
    Me.lblGlasSonderkostenBeitrag.Name = "lblGlasSonderkostenBeitrag"
    Me.lblGlasSonderkostenBeitrag.Size = New System.Drawing.Size(45, 14)
    Me.lblGlasSonderkostenBeitrag.TabIndex = 17
    Me.lblGlasSonderkostenBeitrag.Text = "Beitrag"
    '
    'lblGlasSonderkostenErhoehung
    '
    Me.lblGlasSonderkostenErhoehung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblGlasSonderkostenErhoehung.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblGlasSonderkostenErhoehung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblGlasSonderkostenErhoehung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblGlasSonderkostenErhoehung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblGlasSonderkostenErhoehung.Location = New System.Drawing.Point(565, 106)
    Me.lblGlasSonderkostenErhoehung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblGlasSonderkostenErhoehung.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblGlasSonderkostenErhoehung.Margin = New System.Windows.Forms.Padding(4)
    Me.lblGlasSonderkostenErhoehung.Name = "lblGlasSonderkostenErhoehung"
    Me.lblGlasSonderkostenErhoehung.Size = New System.Drawing.Size(103, 16)
    Me.lblGlasSonderkostenErhoehung.TabIndex = 12
    Me.lblGlasSonderkostenErhoehung.Text = "Erhöhung VSe um"
    '
    'grpGlas1
    '
    Me.grpGlas1.AktivesPanel = False
    Me.grpGlas1.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
    Me.grpGlas1.Appearance.BorderColor = globalLayout.BORDER_COLOR
    Me.grpGlas1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grpGlas1.Appearance.Options.UseBackColor = True
    Me.grpGlas1.Appearance.Options.UseBorderColor = True
    Me.grpGlas1.Appearance.Options.UseFont = True
    Me.grpGlas1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grpGlas1.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
    Me.grpGlas1.AppearanceCaption.Options.UseFont = True
    Me.grpGlas1.AppearanceCaption.Options.UseForeColor = True
    Me.grpGlas1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR10)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR9)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR8)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR7)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR6)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR4)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR3)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR2)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR1)
    Me.grpGlas1.Controls.Add(Me.chkGlasI)
    Me.grpGlas1.Controls.Add(Me.GenLabelEUR5)
    Me.grpGlas1.Controls.Add(Me.curMindestbeitragIII)
    Me.grpGlas1.Controls.Add(Me.lblMindestbeitragIII)
    Me.grpGlas1.Controls.Add(Me.curMindestbeitragII)
    Me.grpGlas1.Controls.Add(Me.lblMindestbeitragII)
    Me.grpGlas1.Controls.Add(Me.intFlaecheI)
    Me.grpGlas1.Controls.Add(Me.curBeitragsatzI)
    Me.grpGlas1.Controls.Add(Me.curBeitragI)
    Me.grpGlas1.Controls.Add(Me.lblFlaecheI)
    Me.grpGlas1.Controls.Add(Me.lblBeitragI)
    Me.grpGlas1.Controls.Add(Me.lblBeitragsatzI)
    Me.grpGlas1.Controls.Add(Me.chkGlasII)
    Me.grpGlas1.Controls.Add(Me.unitFlaecheI)
    Me.grpGlas1.Controls.Add(Me.intFlaecheII)
    Me.grpGlas1.Controls.Add(Me.curBeitragsatzII)
    Me.grpGlas1.Controls.Add(Me.lblFlaecheII)
    Me.grpGlas1.Controls.Add(Me.curBeitragII)
    Me.grpGlas1.Controls.Add(Me.unitFlaecheII)
    Me.grpGlas1.Controls.Add(Me.lblBeitragsatzII)
    Me.grpGlas1.Controls.Add(Me.lblBeitragII)
    Me.grpGlas1.Controls.Add(Me.chkGlasIII)
    Me.grpGlas1.Controls.Add(Me.lblGlasII)
    Me.grpGlas1.Controls.Add(Me.curVSUIII)
    Me.grpGlas1.Controls.Add(Me.lblVSUIII)
    Me.grpGlas1.Controls.Add(Me.curBeitragIII)
    Me.grpGlas1.Controls.Add(Me.bsBeitragsatzIII)
    Me.grpGlas1.Controls.Add(Me.chkGlasIV)
    Me.grpGlas1.Controls.Add(Me.lblBeitragsatzIII)
    Me.grpGlas1.Controls.Add(Me.lblBeitragIII)
    Me.grpGlas1.Controls.Add(Me.lblGlasIII)
    Me.grpGlas1.Controls.Add(Me.intFlaecheIV)
    Me.grpGlas1.Controls.Add(Me.curBeitragsatzIV)
    Me.grpGlas1.Controls.Add(Me.lblFlaecheIV)
    Me.grpGlas1.Controls.Add(Me.curBeitragIV)
    Me.grpGlas1.Controls.Add(Me.unitFlaecheIV)
    Me.grpGlas1.Controls.Add(Me.lblBeitragsatzIV)
    Me.grpGlas1.Controls.Add(Me.lblBeitragIV)
    Me.grpGlas1.Controls.Add(Me.lblGlasIV)
    Me.grpGlas1.Controls.Add(Me.lblGlasI)
    Me.grpGlas1.Controls.Add(Me.unitBeitragsatzIII)
    Me.grpGlas1.FireScrollEventOnMouseWheel = True
    Me.grpGlas1.Label = "Glasversicherung für Geschäfte (Büro-, Handels- und Produktionsbetriebe)"
    Me.grpGlas1.Location = New System.Drawing.Point(0, 0)
    Me.grpGlas1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.grpGlas1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.grpGlas1.Margin = New System.Windows.Forms.Padding(4)
    Me.grpGlas1.Name = "grpGlas1"
    Me.grpGlas1.Padding = New System.Windows.Forms.Padding(5)
    Me.grpGlas1.Size = New System.Drawing.Size(944, 274)
    Me.grpGlas1.TabIndex = 0
    '
    'GenLabelEUR10
    '
    Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR10.Location = New System.Drawing.Point(637, 238)
    Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR10.Name = "GenLabelEUR10"
    Me.GenLabelEUR10.Size = New System.Drawing.Size(33, 16)
    Me.GenLabelEUR10.TabIndex = 49
    Me.GenLabelEUR10.Text = "€/qm"
    '
    'GenLabelEUR9
    '
    Me.GenLabelEUR9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR9.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR9.Location = New System.Drawing.Point(634, 121)
    Me.GenLabelEUR9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR9.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR9.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR9.Name = "GenLabelEUR9"
    Me.GenLabelEUR9.Size = New System.Drawing.Size(33, 16)
    Me.GenLabelEUR9.TabIndex = 48
    Me.GenLabelEUR9.Text = "€/qm"
    '
    'GenLabelEUR8
    '
    Me.GenLabelEUR8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR8.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR8.Location = New System.Drawing.Point(543, 180)
    Me.GenLabelEUR8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR8.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR8.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR8.Name = "GenLabelEUR8"
    Me.GenLabelEUR8.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR8.TabIndex = 47
    Me.GenLabelEUR8.Text = "€"
    '
    'GenLabelEUR7
    '
    Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR7.Location = New System.Drawing.Point(634, 62)
    Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR7.Name = "GenLabelEUR7"
    Me.GenLabelEUR7.Size = New System.Drawing.Size(33, 16)
    Me.GenLabelEUR7.TabIndex = 46
    Me.GenLabelEUR7.Text = "€/qm"
    '
    'GenLabelEUR6
    '
    Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR6.Location = New System.Drawing.Point(774, 180)
    Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR6.Name = "GenLabelEUR6"
    Me.GenLabelEUR6.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR6.TabIndex = 45
    Me.GenLabelEUR6.Text = "€"
    '
    'GenLabelEUR4
    '
    Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR4.Location = New System.Drawing.Point(774, 121)
    Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR4.Name = "GenLabelEUR4"
    Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR4.TabIndex = 44
    Me.GenLabelEUR4.Text = "€"
    '
    'GenLabelEUR3
    '
    Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR3.Location = New System.Drawing.Point(909, 239)
    Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR3.Name = "GenLabelEUR3"
    Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR3.TabIndex = 43
    Me.GenLabelEUR3.Text = "€"
    '
    'GenLabelEUR2
    '
    Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR2.Location = New System.Drawing.Point(909, 180)
    Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR2.Name = "GenLabelEUR2"
    Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR2.TabIndex = 42
    Me.GenLabelEUR2.Text = "€"
    '
    'GenLabelEUR1
    '
    Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR1.Location = New System.Drawing.Point(909, 121)
    Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR1.Name = "GenLabelEUR1"
    Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR1.TabIndex = 41
    Me.GenLabelEUR1.Text = "€"
    '
    'GenLabelEUR5
    '
    Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR5.Location = New System.Drawing.Point(909, 62)
    Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR5.Name = "GenLabelEUR5"
    Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 16)
    Me.GenLabelEUR5.TabIndex = 40
    Me.GenLabelEUR5.Text = "€"
    '
    'curMindestbeitragIII
    '
    Me.curMindestbeitragIII.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curMindestbeitragIII.EditValue = ""
    Me.curMindestbeitragIII.Fehlermeldung = Nothing
    Me.curMindestbeitragIII.HideValueByDisabling = False
    Me.curMindestbeitragIII.IsError = False
    Me.curMindestbeitragIII.IsPflichtfeld = False
    Me.curMindestbeitragIII.IsReadOnly = True
    Me.curMindestbeitragIII.KillValueByDisabling = True
    Me.curMindestbeitragIII.Location = New System.Drawing.Point(690, 175)
    Me.curMindestbeitragIII.Margin = New System.Windows.Forms.Padding(4)
    Me.curMindestbeitragIII.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curMindestbeitragIII.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curMindestbeitragIII.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curMindestbeitragIII.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curMindestbeitragIII.Name = "curMindestbeitragIII"
    Me.curMindestbeitragIII.NullByDisabled = True
    Me.curMindestbeitragIII.NumericFormat = "n2"
    Me.curMindestbeitragIII.Precision = 2
    Me.curMindestbeitragIII.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curMindestbeitragIII.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curMindestbeitragIII.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragIII.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragIII.Properties.Appearance.Options.UseBackColor = True
    Me.curMindestbeitragIII.Properties.Appearance.Options.UseFont = True
    Me.curMindestbeitragIII.Properties.Appearance.Options.UseForeColor = True
    Me.curMindestbeitragIII.Properties.Appearance.Options.UseTextOptions = True
    Me.curMindestbeitragIII.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curMindestbeitragIII.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curMindestbeitragIII.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragIII.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragIII.Properties.AppearanceFocused.Options.UseFont = True
    Me.curMindestbeitragIII.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curMindestbeitragIII.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curMindestbeitragIII.Properties.AutoHeight = False
    Me.curMindestbeitragIII.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.curMindestbeitragIII.Properties.DisplayFormat.FormatString = "c2"
    Me.curMindestbeitragIII.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curMindestbeitragIII.Properties.EditFormat.FormatString = "c2"
    Me.curMindestbeitragIII.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curMindestbeitragIII.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curMindestbeitragIII.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curMindestbeitragIII.Properties.ReadOnly = True
    Me.curMindestbeitragIII.Round1000 = False
    Me.curMindestbeitragIII.ShowErrorMsg = True
    Me.curMindestbeitragIII.ShowZeroValue = False
    Me.curMindestbeitragIII.Size = New System.Drawing.Size(80, 25)
    Me.curMindestbeitragIII.TabIndex = 28
    Me.curMindestbeitragIII.TabStop = False
    '
    'lblMindestbeitragIII
    '
    Me.lblMindestbeitragIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblMindestbeitragIII.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblMindestbeitragIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblMindestbeitragIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblMindestbeitragIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblMindestbeitragIII.Location = New System.Drawing.Point(690, 155)
    Me.lblMindestbeitragIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblMindestbeitragIII.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblMindestbeitragIII.Margin = New System.Windows.Forms.Padding(4)
    Me.lblMindestbeitragIII.Name = "lblMindestbeitragIII"
    Me.lblMindestbeitragIII.Size = New System.Drawing.Size(94, 14)
    Me.lblMindestbeitragIII.TabIndex = 27
    Me.lblMindestbeitragIII.Text = "Mindestbeitrag"
    '
    'curMindestbeitragII
    '
    Me.curMindestbeitragII.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curMindestbeitragII.EditValue = ""
    Me.curMindestbeitragII.Fehlermeldung = Nothing
    Me.curMindestbeitragII.HideValueByDisabling = False
    Me.curMindestbeitragII.IsError = False
    Me.curMindestbeitragII.IsPflichtfeld = False
    Me.curMindestbeitragII.IsReadOnly = True
    Me.curMindestbeitragII.KillValueByDisabling = True
    Me.curMindestbeitragII.Location = New System.Drawing.Point(690, 116)
    Me.curMindestbeitragII.Margin = New System.Windows.Forms.Padding(4)
    Me.curMindestbeitragII.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curMindestbeitragII.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curMindestbeitragII.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curMindestbeitragII.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curMindestbeitragII.Name = "curMindestbeitragII"
    Me.curMindestbeitragII.NullByDisabled = True
    Me.curMindestbeitragII.NumericFormat = "n2"
    Me.curMindestbeitragII.Precision = 2
    Me.curMindestbeitragII.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curMindestbeitragII.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curMindestbeitragII.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragII.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragII.Properties.Appearance.Options.UseBackColor = True
    Me.curMindestbeitragII.Properties.Appearance.Options.UseFont = True
    Me.curMindestbeitragII.Properties.Appearance.Options.UseForeColor = True
    Me.curMindestbeitragII.Properties.Appearance.Options.UseTextOptions = True
    Me.curMindestbeitragII.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curMindestbeitragII.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
    Me.curMindestbeitragII.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curMindestbeitragII.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curMindestbeitragII.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curMindestbeitragII.Properties.AppearanceDisabled.Options.UseFont = True
    End Sub

End Class
