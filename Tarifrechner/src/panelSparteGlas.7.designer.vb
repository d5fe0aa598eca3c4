Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'bsEinschlussWerbeanlagen
        '
        Me.bsEinschlussWerbeanlagen.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschlussWerbeanlagen.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschlussWerbeanlagen.Name = "bsEinschlussWerbeanlagen"
        Me.bsEinschlussWerbeanlagen.NullByDisabled = True
        Me.bsEinschlussWerbeanlagen.NumericFormat = "n2"
        Me.bsEinschlussWerbeanlagen.Precision = 2
        Me.bsEinschlussWerbeanlagen.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseFont = True
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschlussWerbeanlagen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschlussWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschlussWerbeanlagen.Properties.AutoHeight = False
        Me.bsEinschlussWerbeanlagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschlussWerbeanlagen.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschlussWerbeanlagen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussWerbeanlagen.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschlussWerbeanlagen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschlussWerbeanlagen.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschlussWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschlussWerbeanlagen.Properties.ReadOnly = True
        Me.bsEinschlussWerbeanlagen.Round1000 = False
        Me.bsEinschlussWerbeanlagen.ShowErrorMsg = True
        Me.bsEinschlussWerbeanlagen.ShowZeroValue = False
        Me.bsEinschlussWerbeanlagen.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschlussWerbeanlagen.TabIndex = 6
        Me.bsEinschlussWerbeanlagen.TabStop = False
        '
        'chkGlasWerbeanlagen
        '
        Me.chkGlasWerbeanlagen.Fehlermeldung = Nothing
        Me.chkGlasWerbeanlagen.IsError = False
        Me.chkGlasWerbeanlagen.IsPflichtfeld = False
        Me.chkGlasWerbeanlagen.KillCheckByDisabling = False
        Me.chkGlasWerbeanlagen.Location = New System.Drawing.Point(7, 59)
        Me.chkGlasWerbeanlagen.Margin = New System.Windows.Forms.Padding(4)
        Me.chkGlasWerbeanlagen.Name = "chkGlasWerbeanlagen"
        Me.chkGlasWerbeanlagen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasWerbeanlagen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseBackColor = True
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseFont = True
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseForeColor = True
        Me.chkGlasWerbeanlagen.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGlasWerbeanlagen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGlasWerbeanlagen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasWerbeanlagen.Properties.AutoWidth = True
        Me.chkGlasWerbeanlagen.Properties.Caption = "Leuchtstoffröhren, Firmenschilder und Transparente"
        Me.chkGlasWerbeanlagen.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGlasWerbeanlagen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasWerbeanlagen.Size = New System.Drawing.Size(350, 19)
        Me.chkGlasWerbeanlagen.TabIndex = 0
        Me.chkGlasWerbeanlagen.Tag = "Save"
        '
        'lblGlasEinschlussBeitrag
        '
        Me.lblGlasEinschlussBeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussBeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussBeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussBeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussBeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasEinschlussBeitrag.Location = New System.Drawing.Point(815, 37)
        Me.lblGlasEinschlussBeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussBeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussBeitrag.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussBeitrag.Name = "lblGlasEinschlussBeitrag"
        Me.lblGlasEinschlussBeitrag.Size = New System.Drawing.Size(45, 14)
        Me.lblGlasEinschlussBeitrag.TabIndex = 7
        Me.lblGlasEinschlussBeitrag.Text = "Beitrag"
        '
        'lblGlasEinschlussGrenze
        '
        Me.lblGlasEinschlussGrenze.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasEinschlussGrenze.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasEinschlussGrenze.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasEinschlussGrenze.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasEinschlussGrenze.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasEinschlussGrenze.Location = New System.Drawing.Point(565, 37)
        Me.lblGlasEinschlussGrenze.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasEinschlussGrenze.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasEinschlussGrenze.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasEinschlussGrenze.Name = "lblGlasEinschlussGrenze"
        Me.lblGlasEinschlussGrenze.Size = New System.Drawing.Size(103, 16)
        Me.lblGlasEinschlussGrenze.TabIndex = 2
        Me.lblGlasEinschlussGrenze.Text = "Erhöhung VSe um"
        '
        'lblBeitragIV
        '
        Me.lblBeitragIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragIV.Location = New System.Drawing.Point(815, 214)
        Me.lblBeitragIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragIV.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragIV.Name = "lblBeitragIV"
        Me.lblBeitragIV.Size = New System.Drawing.Size(45, 14)
        Me.lblBeitragIV.TabIndex = 38
        Me.lblBeitragIV.Text = "Beitrag"
        '
        'unitFlaecheIV
        '
        Me.unitFlaecheIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFlaecheIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFlaecheIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFlaecheIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFlaecheIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitFlaecheIV.Location = New System.Drawing.Point(508, 238)
        Me.unitFlaecheIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFlaecheIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFlaecheIV.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitFlaecheIV.Name = "unitFlaecheIV"
        Me.unitFlaecheIV.Size = New System.Drawing.Size(19, 14)
        Me.unitFlaecheIV.TabIndex = 35
        Me.unitFlaecheIV.Text = "qm"
        '
        'lblBeitragsatzIV
        '
        Me.lblBeitragsatzIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragsatzIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragsatzIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragsatzIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragsatzIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragsatzIV.Location = New System.Drawing.Point(565, 214)
        Me.lblBeitragsatzIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragsatzIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragsatzIV.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragsatzIV.Name = "lblBeitragsatzIV"
        Me.lblBeitragsatzIV.Size = New System.Drawing.Size(79, 14)
        Me.lblBeitragsatzIV.TabIndex = 36
        Me.lblBeitragsatzIV.Text = "Beitragssatz"
        '
        'lblFlaecheIV
        '
        Me.lblFlaecheIV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFlaecheIV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFlaecheIV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFlaecheIV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFlaecheIV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFlaecheIV.Location = New System.Drawing.Point(439, 214)
        Me.lblFlaecheIV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFlaecheIV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFlaecheIV.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFlaecheIV.Name = "lblFlaecheIV"
        Me.lblFlaecheIV.Size = New System.Drawing.Size(64, 14)
        Me.lblFlaecheIV.TabIndex = 33
        Me.lblFlaecheIV.Text = "Glasfläche"
        '
        'curBeitragIV
        '
        Me.curBeitragIV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragIV.EditValue = ""
        Me.curBeitragIV.Fehlermeldung = Nothing
        Me.curBeitragIV.HideValueByDisabling = False
        Me.curBeitragIV.IsError = False
        Me.curBeitragIV.IsPflichtfeld = False
        Me.curBeitragIV.IsReadOnly = True
        Me.curBeitragIV.KillValueByDisabling = True
        Me.curBeitragIV.Location = New System.Drawing.Point(815, 234)
        Me.curBeitragIV.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitragIV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragIV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragIV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragIV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragIV.Name = "curBeitragIV"
        Me.curBeitragIV.NullByDisabled = True
        Me.curBeitragIV.NumericFormat = "n2"
        Me.curBeitragIV.Precision = 2
        Me.curBeitragIV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragIV.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitragIV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitragIV.Properties.Appearance.Options.UseFont = True
        Me.curBeitragIV.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragIV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragIV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragIV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragIV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragIV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragIV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragIV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragIV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragIV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragIV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragIV.Properties.AutoHeight = False
        Me.curBeitragIV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragIV.Properties.DisplayFormat.FormatString = "c2"
        Me.curBeitragIV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragIV.Properties.EditFormat.FormatString = "c2"
        Me.curBeitragIV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragIV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragIV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragIV.Properties.ReadOnly = True
        Me.curBeitragIV.Round1000 = False
        Me.curBeitragIV.ShowErrorMsg = True
        Me.curBeitragIV.ShowZeroValue = False
        Me.curBeitragIV.Size = New System.Drawing.Size(90, 25)
        Me.curBeitragIV.TabIndex = 39
        Me.curBeitragIV.TabStop = False
        '
        'intFlaecheIV
        '
        Me.intFlaecheIV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intFlaecheIV.EditValue = ""
        Me.intFlaecheIV.Enabled = False
        Me.intFlaecheIV.Fehlermeldung = Nothing
        Me.intFlaecheIV.HideValueByDisabling = True
        Me.intFlaecheIV.IsError = False
        Me.intFlaecheIV.IsPflichtfeld = False
        Me.intFlaecheIV.IsReadOnly = False
        Me.intFlaecheIV.KillValueByDisabling = False
        Me.intFlaecheIV.Location = New System.Drawing.Point(439, 234)
        Me.intFlaecheIV.Margin = New System.Windows.Forms.Padding(4)
        Me.intFlaecheIV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intFlaecheIV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intFlaecheIV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intFlaecheIV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intFlaecheIV.Name = "intFlaecheIV"
        Me.intFlaecheIV.NullByDisabled = True
        Me.intFlaecheIV.NumericFormat = "n0"
        Me.intFlaecheIV.Precision = 0
        Me.intFlaecheIV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intFlaecheIV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFlaecheIV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intFlaecheIV.Properties.Appearance.Options.UseFont = True
        Me.intFlaecheIV.Properties.Appearance.Options.UseForeColor = True
        Me.intFlaecheIV.Properties.Appearance.Options.UseTextOptions = True
        Me.intFlaecheIV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intFlaecheIV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intFlaecheIV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFlaecheIV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intFlaecheIV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intFlaecheIV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intFlaecheIV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intFlaecheIV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intFlaecheIV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intFlaecheIV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFlaecheIV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intFlaecheIV.Properties.AppearanceFocused.Options.UseFont = True
        Me.intFlaecheIV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intFlaecheIV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.intFlaecheIV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.intFlaecheIV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intFlaecheIV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intFlaecheIV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intFlaecheIV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intFlaecheIV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intFlaecheIV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intFlaecheIV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intFlaecheIV.Properties.AutoHeight = False
        Me.intFlaecheIV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intFlaecheIV.Properties.DisplayFormat.FormatString = "c2"
        Me.intFlaecheIV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intFlaecheIV.Properties.EditFormat.FormatString = "c2"
        Me.intFlaecheIV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intFlaecheIV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intFlaecheIV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intFlaecheIV.Round1000 = False
        Me.intFlaecheIV.ShowErrorMsg = True
        Me.intFlaecheIV.ShowZeroValue = False
        Me.intFlaecheIV.Size = New System.Drawing.Size(65, 25)
        Me.intFlaecheIV.TabIndex = 34
        Me.intFlaecheIV.Tag = "Save"
        '
        'curBeitragsatzIV
        '
        Me.curBeitragsatzIV.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragsatzIV.EditValue = ""
        Me.curBeitragsatzIV.Fehlermeldung = Nothing
        Me.curBeitragsatzIV.HideValueByDisabling = False
        Me.curBeitragsatzIV.IsError = False
        Me.curBeitragsatzIV.IsPflichtfeld = False
        Me.curBeitragsatzIV.IsReadOnly = True
        Me.curBeitragsatzIV.KillValueByDisabling = True
        Me.curBeitragsatzIV.Location = New System.Drawing.Point(565, 234)
        Me.curBeitragsatzIV.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitragsatzIV.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragsatzIV.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragsatzIV.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragsatzIV.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragsatzIV.Name = "curBeitragsatzIV"
        Me.curBeitragsatzIV.NullByDisabled = True
        Me.curBeitragsatzIV.NumericFormat = "n2"
        Me.curBeitragsatzIV.Precision = 2
        Me.curBeitragsatzIV.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragsatzIV.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBeitragsatzIV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzIV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzIV.Properties.Appearance.Options.UseBackColor = True
        Me.curBeitragsatzIV.Properties.Appearance.Options.UseFont = True
        Me.curBeitragsatzIV.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragsatzIV.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragsatzIV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragsatzIV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragsatzIV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzIV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzIV.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragsatzIV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragsatzIV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragsatzIV.Properties.AutoHeight = False
        Me.curBeitragsatzIV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragsatzIV.Properties.DisplayFormat.FormatString = "c2"
        Me.curBeitragsatzIV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragsatzIV.Properties.EditFormat.FormatString = "c2"
        Me.curBeitragsatzIV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBeitragsatzIV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragsatzIV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragsatzIV.Properties.ReadOnly = True
        Me.curBeitragsatzIV.Round1000 = False
        Me.curBeitragsatzIV.ShowErrorMsg = True
        Me.curBeitragsatzIV.ShowZeroValue = False
        Me.curBeitragsatzIV.Size = New System.Drawing.Size(65, 25)
        Me.curBeitragsatzIV.TabIndex = 37
        Me.curBeitragsatzIV.TabStop = False
        '
        'chkGlasIV
        '
        Me.chkGlasIV.Fehlermeldung = Nothing
        Me.chkGlasIV.IsError = False
        Me.chkGlasIV.IsPflichtfeld = False
        Me.chkGlasIV.KillCheckByDisabling = False
        Me.chkGlasIV.Location = New System.Drawing.Point(7, 212)
        Me.chkGlasIV.Margin = New System.Windows.Forms.Padding(4, 12, 4, 4)
        Me.chkGlasIV.Name = "chkGlasIV"
        Me.chkGlasIV.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGlasIV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasIV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGlasIV.Properties.Appearance.Options.UseBackColor = True
        Me.chkGlasIV.Properties.Appearance.Options.UseFont = True
        Me.chkGlasIV.Properties.Appearance.Options.UseForeColor = True
        Me.chkGlasIV.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGlasIV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasIV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasIV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGlasIV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGlasIV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGlasIV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGlasIV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasIV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasIV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGlasIV.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGlasIV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGlasIV.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGlasIV.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasIV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGlasIV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGlasIV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGlasIV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGlasIV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGlasIV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGlasIV.Properties.AutoWidth = True
        Me.chkGlasIV.Properties.Caption = "Für Berechnungsart I.-III."
        Me.chkGlasIV.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGlasIV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGlasIV.Size = New System.Drawing.Size(184, 19)
        Me.chkGlasIV.TabIndex = 31
        Me.chkGlasIV.Tag = "Save"
        '
        'lblGlasIII
        '
        Me.lblGlasIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGlasIII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGlasIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGlasIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGlasIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGlasIII.Location = New System.Drawing.Point(44, 180)
        Me.lblGlasIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGlasIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGlasIII.Margin = New System.Windows.Forms.Padding(4)
        Me.lblGlasIII.Name = "lblGlasIII"
        Me.lblGlasIII.Size = New System.Drawing.Size(377, 16)
        Me.lblGlasIII.TabIndex = 21
        Me.lblGlasIII.Text = "Außen- und/oder Innenverglasung bis 10 qm Scheibeneinzelgröße"
        '
        'lblBeitragIII
        '
        Me.lblBeitragIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragIII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragIII.Location = New System.Drawing.Point(815, 155)
        Me.lblBeitragIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragIII.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragIII.Name = "lblBeitragIII"
        Me.lblBeitragIII.Size = New System.Drawing.Size(45, 14)
        Me.lblBeitragIII.TabIndex = 29
        Me.lblBeitragIII.Text = "Beitrag"
        '
        'lblBeitragsatzIII
        '
        Me.lblBeitragsatzIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBeitragsatzIII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBeitragsatzIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBeitragsatzIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBeitragsatzIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBeitragsatzIII.Location = New System.Drawing.Point(565, 155)
        Me.lblBeitragsatzIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBeitragsatzIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBeitragsatzIII.Margin = New System.Windows.Forms.Padding(4)
        Me.lblBeitragsatzIII.Name = "lblBeitragsatzIII"
        Me.lblBeitragsatzIII.Size = New System.Drawing.Size(79, 14)
        Me.lblBeitragsatzIII.TabIndex = 24
        Me.lblBeitragsatzIII.Text = "Beitragssatz"
        '
        'lblVSUIII
        '
        Me.lblVSUIII.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblVSUIII.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUIII.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUIII.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVSUIII.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVSUIII.Location = New System.Drawing.Point(439, 155)
        Me.lblVSUIII.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUIII.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUIII.Margin = New System.Windows.Forms.Padding(4)
        Me.lblVSUIII.Name = "lblVSUIII"
        Me.lblVSUIII.Size = New System.Drawing.Size(24, 14)
        Me.lblVSUIII.TabIndex = 22
        Me.lblVSUIII.Text = "VSe"
        '
        'curBeitragIII
        '
        Me.curBeitragIII.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragIII.EditValue = ""
        Me.curBeitragIII.Fehlermeldung = Nothing
        Me.curBeitragIII.HideValueByDisabling = False
        Me.curBeitragIII.IsError = False
        Me.curBeitragIII.IsPflichtfeld = False
        Me.curBeitragIII.IsReadOnly = True
        Me.curBeitragIII.KillValueByDisabling = True
        Me.curBeitragIII.Location = New System.Drawing.Point(815, 175)
        Me.curBeitragIII.Margin = New System.Windows.Forms.Padding(4)
        Me.curBeitragIII.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragIII.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragIII.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragIII.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    End Sub

End Class
