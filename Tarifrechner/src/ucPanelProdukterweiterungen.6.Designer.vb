Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer moeglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht moeglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelProdukterweiterungen))
        Me.curMB197000.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curMB197000.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curMB197000.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curMB197000.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMB197000.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB197000.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curMB197000.Properties.AppearanceFocused.Options.UseFont = True
        Me.curMB197000.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curMB197000.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curMB197000.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curMB197000.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curMB197000.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curMB197000.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curMB197000.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curMB197000.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curMB197000.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curMB197000.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curMB197000.Properties.AutoHeight = False
        Me.curMB197000.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curMB197000.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curMB197000.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curMB197000.Properties.ReadOnly = True
        Me.curMB197000.Round1000 = False
        Me.curMB197000.ShowErrorMsg = True
        Me.curMB197000.ShowZeroValue = False
        Me.curMB197000.Size = New System.Drawing.Size(115, 25)
        Me.curMB197000.TabIndex = 7
        Me.curMB197000.TabStop = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR1.Location = New System.Drawing.Point(401, 98)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 8
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel1.Location = New System.Drawing.Point(37, 97)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(245, 16)
        Me.GenLabel1.TabIndex = 6
        Me.GenLabel1.Text = "Mindestbeitrag"
        '
        'lblBS197000Suffix
        '
        Me.lblBS197000Suffix.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBS197000Suffix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBS197000Suffix.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBS197000Suffix.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBS197000Suffix.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBS197000Suffix.Location = New System.Drawing.Point(401, 130)
        Me.lblBS197000Suffix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBS197000Suffix.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBS197000Suffix.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.lblBS197000Suffix.Name = "lblBS197000Suffix"
        Me.lblBS197000Suffix.Size = New System.Drawing.Size(20, 16)
        Me.lblBS197000Suffix.TabIndex = 11
        Me.lblBS197000Suffix.Text = "‰"
        '
        'GenLabelEUR47
        '
        Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR47.Location = New System.Drawing.Point(900, 66)
        Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR47.Name = "GenLabelEUR47"
        Me.GenLabelEUR47.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR47.TabIndex = 14
        Me.GenLabelEUR47.Text = "€"
        '
        'chkRisiko197000
        '
        Me.chkRisiko197000.Fehlermeldung = Nothing
        Me.chkRisiko197000.IsError = False
        Me.chkRisiko197000.IsPflichtfeld = False
        Me.chkRisiko197000.KillCheckByDisabling = False
        Me.chkRisiko197000.Location = New System.Drawing.Point(17, 33)
        Me.chkRisiko197000.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko197000.Name = "chkRisiko197000"
        Me.chkRisiko197000.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko197000.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko197000.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko197000.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko197000.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko197000.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko197000.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko197000.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko197000.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko197000.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko197000.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko197000.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko197000.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko197000.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko197000.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko197000.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko197000.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko197000.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko197000.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko197000.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko197000.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko197000.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko197000.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko197000.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko197000.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko197000.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko197000.Properties.AutoWidth = True
        Me.chkRisiko197000.Properties.Caption = "Mitversicherung Zusatzrisiko Generalunternehmer, Wagnis 197000"
        Me.chkRisiko197000.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko197000.Size = New System.Drawing.Size(444, 19)
        Me.chkRisiko197000.TabIndex = 0
        '
        'lblBS197000
        '
        Me.lblBS197000.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBS197000.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBS197000.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBS197000.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBS197000.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBS197000.Location = New System.Drawing.Point(37, 129)
        Me.lblBS197000.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBS197000.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBS197000.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBS197000.Name = "lblBS197000"
        Me.lblBS197000.Size = New System.Drawing.Size(245, 16)
        Me.lblBS197000.TabIndex = 9
        Me.lblBS197000.Text = "Beitragssatz"
        '
        'grpBHVLW01_17
        '
        Me.grpBHVLW01_17.AktivesPanel = True
        Me.grpBHVLW01_17.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBHVLW01_17.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBHVLW01_17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHVLW01_17.Appearance.Options.UseBackColor = True
        Me.grpBHVLW01_17.Appearance.Options.UseBorderColor = True
        Me.grpBHVLW01_17.Appearance.Options.UseFont = True
        Me.grpBHVLW01_17.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHVLW01_17.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBHVLW01_17.AppearanceCaption.Options.UseFont = True
        Me.grpBHVLW01_17.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHVLW01_17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHVLW01_17.Controls.Add(Me.curLWAusschlussFlurschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.praefixLWAusschlussFlurschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.sufLWAusschlussFlurschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.curLWAusschlussGewahrsamsschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.praefixLWAusschlussGewahrsamsschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.sufLWAusschlussGewahrsamsschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.infoLWAusschlussFlurschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.curLWEinschluss)
        Me.grpBHVLW01_17.Controls.Add(Me.praefixLWEinschluss)
        Me.grpBHVLW01_17.Controls.Add(Me.sufLWEinschluss)
        Me.grpBHVLW01_17.Controls.Add(Me.lblLWEinschluss)
        Me.grpBHVLW01_17.Controls.Add(Me.chkLWEinschluss)
        Me.grpBHVLW01_17.Controls.Add(Me.infoHauptwagnis2)
        Me.grpBHVLW01_17.Controls.Add(Me.chkLWAusschlussGewahrsamsschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.chkLWAusschlussFlurschaeden)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko300700)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302606)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302602)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302603)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302801)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302604)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko302605)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko461300)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko235800)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko238701)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko240200)
        Me.grpBHVLW01_17.Controls.Add(Me.risiko240600)
        Me.grpBHVLW01_17.Label = "Betriebshaftpflichtversicherung"
        Me.grpBHVLW01_17.Location = New System.Drawing.Point(0, 1827)
        Me.grpBHVLW01_17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHVLW01_17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHVLW01_17.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHVLW01_17.Name = "grpBHVLW01_17"
        Me.grpBHVLW01_17.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHVLW01_17.Size = New System.Drawing.Size(944, 1209)
        Me.grpBHVLW01_17.TabIndex = 0
        '
        'curLWAusschlussFlurschaeden
        '
        Me.curLWAusschlussFlurschaeden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curLWAusschlussFlurschaeden.EditValue = ""
        Me.curLWAusschlussFlurschaeden.Fehlermeldung = Nothing
        Me.curLWAusschlussFlurschaeden.HideValueByDisabling = False
        Me.curLWAusschlussFlurschaeden.IsError = False
        Me.curLWAusschlussFlurschaeden.IsPflichtfeld = False
        Me.curLWAusschlussFlurschaeden.IsReadOnly = True
        Me.curLWAusschlussFlurschaeden.KillValueByDisabling = True
        Me.curLWAusschlussFlurschaeden.Location = New System.Drawing.Point(816, 102)
        Me.curLWAusschlussFlurschaeden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curLWAusschlussFlurschaeden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curLWAusschlussFlurschaeden.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.curLWAusschlussFlurschaeden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curLWAusschlussFlurschaeden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curLWAusschlussFlurschaeden.Name = "curLWAusschlussFlurschaeden"
        Me.curLWAusschlussFlurschaeden.NullByDisabled = True
        Me.curLWAusschlussFlurschaeden.NumericFormat = "n2"
        Me.curLWAusschlussFlurschaeden.Precision = 2
        Me.curLWAusschlussFlurschaeden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.Options.UseFont = True
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.Options.UseForeColor = True
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.Options.UseTextOptions = True
        Me.curLWAusschlussFlurschaeden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curLWAusschlussFlurschaeden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWAusschlussFlurschaeden.Properties.AutoHeight = False
        Me.curLWAusschlussFlurschaeden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curLWAusschlussFlurschaeden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curLWAusschlussFlurschaeden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curLWAusschlussFlurschaeden.Properties.ReadOnly = True
        Me.curLWAusschlussFlurschaeden.Round1000 = False
        Me.curLWAusschlussFlurschaeden.ShowErrorMsg = True
        Me.curLWAusschlussFlurschaeden.ShowZeroValue = False
        Me.curLWAusschlussFlurschaeden.Size = New System.Drawing.Size(80, 25)
        Me.curLWAusschlussFlurschaeden.TabIndex = 24
        Me.curLWAusschlussFlurschaeden.TabStop = False
        '
        'praefixLWAusschlussFlurschaeden
        '
        Me.praefixLWAusschlussFlurschaeden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.praefixLWAusschlussFlurschaeden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.praefixLWAusschlussFlurschaeden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.praefixLWAusschlussFlurschaeden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.praefixLWAusschlussFlurschaeden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.praefixLWAusschlussFlurschaeden.Location = New System.Drawing.Point(681, 106)
        Me.praefixLWAusschlussFlurschaeden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.praefixLWAusschlussFlurschaeden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.praefixLWAusschlussFlurschaeden.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.praefixLWAusschlussFlurschaeden.Name = "praefixLWAusschlussFlurschaeden"
        Me.praefixLWAusschlussFlurschaeden.Size = New System.Drawing.Size(125, 16)
        Me.praefixLWAusschlussFlurschaeden.TabIndex = 23
        Me.praefixLWAusschlussFlurschaeden.Text = "Jahresnettobeitrag"
        '
        'sufLWAusschlussFlurschaeden
        '
        Me.sufLWAusschlussFlurschaeden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufLWAusschlussFlurschaeden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufLWAusschlussFlurschaeden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufLWAusschlussFlurschaeden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufLWAusschlussFlurschaeden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufLWAusschlussFlurschaeden.Location = New System.Drawing.Point(900, 107)
        Me.sufLWAusschlussFlurschaeden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufLWAusschlussFlurschaeden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufLWAusschlussFlurschaeden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufLWAusschlussFlurschaeden.Name = "sufLWAusschlussFlurschaeden"
        Me.sufLWAusschlussFlurschaeden.Size = New System.Drawing.Size(8, 16)
        Me.sufLWAusschlussFlurschaeden.TabIndex = 25
        Me.sufLWAusschlussFlurschaeden.Text = "€"
        '
        'curLWAusschlussGewahrsamsschaeden
        '
        Me.curLWAusschlussGewahrsamsschaeden.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curLWAusschlussGewahrsamsschaeden.EditValue = ""
        Me.curLWAusschlussGewahrsamsschaeden.Fehlermeldung = Nothing
        Me.curLWAusschlussGewahrsamsschaeden.HideValueByDisabling = False
        Me.curLWAusschlussGewahrsamsschaeden.IsError = False
        Me.curLWAusschlussGewahrsamsschaeden.IsPflichtfeld = False
        Me.curLWAusschlussGewahrsamsschaeden.IsReadOnly = True
        Me.curLWAusschlussGewahrsamsschaeden.KillValueByDisabling = True
        Me.curLWAusschlussGewahrsamsschaeden.Location = New System.Drawing.Point(816, 69)
        Me.curLWAusschlussGewahrsamsschaeden.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curLWAusschlussGewahrsamsschaeden.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curLWAusschlussGewahrsamsschaeden.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.curLWAusschlussGewahrsamsschaeden.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curLWAusschlussGewahrsamsschaeden.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curLWAusschlussGewahrsamsschaeden.Name = "curLWAusschlussGewahrsamsschaeden"
        Me.curLWAusschlussGewahrsamsschaeden.NullByDisabled = True
        Me.curLWAusschlussGewahrsamsschaeden.NumericFormat = "n2"
        Me.curLWAusschlussGewahrsamsschaeden.Precision = 2
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseFont = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseForeColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.Options.UseTextOptions = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Options.UseFont = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWAusschlussGewahrsamsschaeden.Properties.AutoHeight = False
        Me.curLWAusschlussGewahrsamsschaeden.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curLWAusschlussGewahrsamsschaeden.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curLWAusschlussGewahrsamsschaeden.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curLWAusschlussGewahrsamsschaeden.Properties.ReadOnly = True
        Me.curLWAusschlussGewahrsamsschaeden.Round1000 = False
        Me.curLWAusschlussGewahrsamsschaeden.ShowErrorMsg = True
        Me.curLWAusschlussGewahrsamsschaeden.ShowZeroValue = False
        Me.curLWAusschlussGewahrsamsschaeden.Size = New System.Drawing.Size(80, 25)
        Me.curLWAusschlussGewahrsamsschaeden.TabIndex = 21
        Me.curLWAusschlussGewahrsamsschaeden.TabStop = False
        '
        'praefixLWAusschlussGewahrsamsschaeden
        '
        Me.praefixLWAusschlussGewahrsamsschaeden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.praefixLWAusschlussGewahrsamsschaeden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.praefixLWAusschlussGewahrsamsschaeden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.praefixLWAusschlussGewahrsamsschaeden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.praefixLWAusschlussGewahrsamsschaeden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.praefixLWAusschlussGewahrsamsschaeden.Location = New System.Drawing.Point(681, 73)
        Me.praefixLWAusschlussGewahrsamsschaeden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.praefixLWAusschlussGewahrsamsschaeden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.praefixLWAusschlussGewahrsamsschaeden.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.praefixLWAusschlussGewahrsamsschaeden.Name = "praefixLWAusschlussGewahrsamsschaeden"
        Me.praefixLWAusschlussGewahrsamsschaeden.Size = New System.Drawing.Size(125, 16)
        Me.praefixLWAusschlussGewahrsamsschaeden.TabIndex = 20
        Me.praefixLWAusschlussGewahrsamsschaeden.Text = "Jahresnettobeitrag"
        '
        'sufLWAusschlussGewahrsamsschaeden
        '
        Me.sufLWAusschlussGewahrsamsschaeden.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufLWAusschlussGewahrsamsschaeden.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufLWAusschlussGewahrsamsschaeden.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufLWAusschlussGewahrsamsschaeden.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufLWAusschlussGewahrsamsschaeden.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufLWAusschlussGewahrsamsschaeden.Location = New System.Drawing.Point(900, 74)
        Me.sufLWAusschlussGewahrsamsschaeden.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufLWAusschlussGewahrsamsschaeden.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufLWAusschlussGewahrsamsschaeden.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufLWAusschlussGewahrsamsschaeden.Name = "sufLWAusschlussGewahrsamsschaeden"
        Me.sufLWAusschlussGewahrsamsschaeden.Size = New System.Drawing.Size(8, 16)
        Me.sufLWAusschlussGewahrsamsschaeden.TabIndex = 22
        Me.sufLWAusschlussGewahrsamsschaeden.Text = "€"
        '
        'infoLWAusschlussFlurschaeden
        '
        Me.infoLWAusschlussFlurschaeden.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoLWAusschlussFlurschaeden.Image = CType(resources.GetObject("infoLWAusschlussFlurschaeden.Image"), System.Drawing.Image)
        Me.infoLWAusschlussFlurschaeden.Location = New System.Drawing.Point(418, 107)
        Me.infoLWAusschlussFlurschaeden.Margin = New System.Windows.Forms.Padding(0)
        Me.infoLWAusschlussFlurschaeden.Name = "infoLWAusschlussFlurschaeden"
        Me.infoLWAusschlussFlurschaeden.Size = New System.Drawing.Size(14, 14)
        Me.infoLWAusschlussFlurschaeden.TabIndex = 19
        Me.infoLWAusschlussFlurschaeden.TabStop = False
        Me.infoLWAusschlussFlurschaeden.Visible = False
        '
        'curLWEinschluss
        '
        Me.curLWEinschluss.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curLWEinschluss.EditValue = ""
        Me.curLWEinschluss.Fehlermeldung = Nothing
        Me.curLWEinschluss.HideValueByDisabling = False
        Me.curLWEinschluss.IsError = False
        Me.curLWEinschluss.IsPflichtfeld = False
        Me.curLWEinschluss.IsReadOnly = True
        Me.curLWEinschluss.KillValueByDisabling = True
        Me.curLWEinschluss.Location = New System.Drawing.Point(816, 32)
        Me.curLWEinschluss.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curLWEinschluss.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curLWEinschluss.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curLWEinschluss.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curLWEinschluss.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curLWEinschluss.Name = "curLWEinschluss"
        Me.curLWEinschluss.NullByDisabled = True
        Me.curLWEinschluss.NumericFormat = "n2"
        Me.curLWEinschluss.Precision = 2
        Me.curLWEinschluss.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curLWEinschluss.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWEinschluss.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curLWEinschluss.Properties.Appearance.Options.UseFont = True
        Me.curLWEinschluss.Properties.Appearance.Options.UseForeColor = True
        Me.curLWEinschluss.Properties.Appearance.Options.UseTextOptions = True
        Me.curLWEinschluss.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curLWEinschluss.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWEinschluss.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWEinschluss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curLWEinschluss.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curLWEinschluss.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curLWEinschluss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curLWEinschluss.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curLWEinschluss.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWEinschluss.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWEinschluss.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curLWEinschluss.Properties.AppearanceFocused.Options.UseFont = True
        Me.curLWEinschluss.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curLWEinschluss.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curLWEinschluss.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curLWEinschluss.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curLWEinschluss.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curLWEinschluss.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curLWEinschluss.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curLWEinschluss.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curLWEinschluss.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curLWEinschluss.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curLWEinschluss.Properties.AutoHeight = False
        Me.curLWEinschluss.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curLWEinschluss.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curLWEinschluss.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curLWEinschluss.Properties.ReadOnly = True
        Me.curLWEinschluss.Round1000 = False
        Me.curLWEinschluss.ShowErrorMsg = True
        Me.curLWEinschluss.ShowZeroValue = False
        Me.curLWEinschluss.Size = New System.Drawing.Size(80, 25)
        Me.curLWEinschluss.TabIndex = 3
        Me.curLWEinschluss.TabStop = False
        '
        'praefixLWEinschluss
        '
        Me.praefixLWEinschluss.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.praefixLWEinschluss.Appearance.ForeColor = System.Drawing.Color.Black
        Me.praefixLWEinschluss.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.praefixLWEinschluss.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.praefixLWEinschluss.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.praefixLWEinschluss.Location = New System.Drawing.Point(681, 36)
        Me.praefixLWEinschluss.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.praefixLWEinschluss.LookAndFeel.UseDefaultLookAndFeel = False
        Me.praefixLWEinschluss.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.praefixLWEinschluss.Name = "praefixLWEinschluss"
        Me.praefixLWEinschluss.Size = New System.Drawing.Size(125, 16)
        Me.praefixLWEinschluss.TabIndex = 2
        Me.praefixLWEinschluss.Text = "Jahresnettobeitrag"
        '
        'sufLWEinschluss
        '
        Me.sufLWEinschluss.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufLWEinschluss.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufLWEinschluss.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufLWEinschluss.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufLWEinschluss.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.sufLWEinschluss.Location = New System.Drawing.Point(900, 37)
        Me.sufLWEinschluss.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufLWEinschluss.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufLWEinschluss.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufLWEinschluss.Name = "sufLWEinschluss"
        Me.sufLWEinschluss.Size = New System.Drawing.Size(8, 16)
        Me.sufLWEinschluss.TabIndex = 4
        Me.sufLWEinschluss.Text = "€"
        '
        'lblLWEinschluss
        '
        Me.lblLWEinschluss.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblLWEinschluss.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLWEinschluss.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLWEinschluss.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLWEinschluss.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLWEinschluss.Location = New System.Drawing.Point(35, 36)
        Me.lblLWEinschluss.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblLWEinschluss.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblLWEinschluss.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblLWEinschluss.Name = "lblLWEinschluss"
        Me.lblLWEinschluss.Size = New System.Drawing.Size(413, 28)
        Me.lblLWEinschluss.TabIndex = 1
        Me.lblLWEinschluss.Text = "Einschluss von Gewahrsamsschäden inkl. Brems-, Betriebs- und Bruchschäden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'chkLWEinschluss
        '
        Me.chkLWEinschluss.Fehlermeldung = Nothing
        Me.chkLWEinschluss.IsError = False
        Me.chkLWEinschluss.IsPflichtfeld = False
        Me.chkLWEinschluss.KillCheckByDisabling = False
        Me.chkLWEinschluss.Location = New System.Drawing.Point(15, 33)
        Me.chkLWEinschluss.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkLWEinschluss.Name = "chkLWEinschluss"
        Me.chkLWEinschluss.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkLWEinschluss.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkLWEinschluss.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkLWEinschluss.Properties.Appearance.Options.UseBackColor = True
        Me.chkLWEinschluss.Properties.Appearance.Options.UseFont = True
        Me.chkLWEinschluss.Properties.Appearance.Options.UseForeColor = True
        Me.chkLWEinschluss.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLWEinschluss.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class
