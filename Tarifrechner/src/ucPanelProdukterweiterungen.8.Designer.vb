Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.curBS423200.Precision = 2
        Me.curBS423200.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBS423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBS423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBS423200.Properties.Appearance.Options.UseFont = True
        Me.curBS423200.Properties.Appearance.Options.UseForeColor = True
        Me.curBS423200.Properties.Appearance.Options.UseTextOptions = True
        Me.curBS423200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBS423200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBS423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBS423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBS423200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBS423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBS423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBS423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBS423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBS423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBS423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBS423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBS423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBS423200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBS423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBS423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBS423200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBS423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBS423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBS423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBS423200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBS423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBS423200.Properties.AutoHeight = False
        Me.curBS423200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBS423200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBS423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBS423200.Properties.ReadOnly = True
        Me.curBS423200.Round1000 = False
        Me.curBS423200.ShowErrorMsg = True
        Me.curBS423200.ShowZeroValue = False
        Me.curBS423200.Size = New System.Drawing.Size(80, 25)
        Me.curBS423200.TabIndex = 9
        Me.curBS423200.TabStop = False
        '
        'intMenge423200
        '
        Me.intMenge423200.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMenge423200.EditValue = ""
        Me.intMenge423200.Fehlermeldung = Nothing
        Me.intMenge423200.HideValueByDisabling = True
        Me.intMenge423200.IsError = False
        Me.intMenge423200.IsPflichtfeld = False
        Me.intMenge423200.IsReadOnly = False
        Me.intMenge423200.KillValueByDisabling = False
        Me.intMenge423200.Location = New System.Drawing.Point(282, 111)
        Me.intMenge423200.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intMenge423200.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intMenge423200.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intMenge423200.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intMenge423200.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intMenge423200.Name = "intMenge423200"
        Me.intMenge423200.NullByDisabled = True
        Me.intMenge423200.NumericFormat = "n0"
        Me.intMenge423200.Precision = 0
        Me.intMenge423200.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intMenge423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intMenge423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intMenge423200.Properties.Appearance.Options.UseFont = True
        Me.intMenge423200.Properties.Appearance.Options.UseForeColor = True
        Me.intMenge423200.Properties.Appearance.Options.UseTextOptions = True
        Me.intMenge423200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intMenge423200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intMenge423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intMenge423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intMenge423200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intMenge423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intMenge423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intMenge423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intMenge423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMenge423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intMenge423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intMenge423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.intMenge423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intMenge423200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intMenge423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intMenge423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intMenge423200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intMenge423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intMenge423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intMenge423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intMenge423200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intMenge423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intMenge423200.Properties.AutoHeight = False
        Me.intMenge423200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.intMenge423200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intMenge423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intMenge423200.Round1000 = False
        Me.intMenge423200.ShowErrorMsg = True
        Me.intMenge423200.ShowZeroValue = False
        Me.intMenge423200.Size = New System.Drawing.Size(80, 25)
        Me.intMenge423200.TabIndex = 4
        '
        'curBeitrag423200
        '
        Me.curBeitrag423200.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag423200.EditValue = ""
        Me.curBeitrag423200.Fehlermeldung = Nothing
        Me.curBeitrag423200.HideValueByDisabling = False
        Me.curBeitrag423200.IsError = False
        Me.curBeitrag423200.IsPflichtfeld = False
        Me.curBeitrag423200.IsReadOnly = True
        Me.curBeitrag423200.KillValueByDisabling = True
        Me.curBeitrag423200.Location = New System.Drawing.Point(816, 63)
        Me.curBeitrag423200.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitrag423200.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitrag423200.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitrag423200.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitrag423200.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitrag423200.Name = "curBeitrag423200"
        Me.curBeitrag423200.NullByDisabled = True
        Me.curBeitrag423200.NumericFormat = "n2"
        Me.curBeitrag423200.Precision = 2
        Me.curBeitrag423200.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitrag423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag423200.Properties.Appearance.Options.UseFont = True
        Me.curBeitrag423200.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitrag423200.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitrag423200.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitrag423200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag423200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitrag423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitrag423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitrag423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitrag423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitrag423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitrag423200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitrag423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitrag423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitrag423200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitrag423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitrag423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitrag423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitrag423200.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitrag423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitrag423200.Properties.AutoHeight = False
        Me.curBeitrag423200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitrag423200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitrag423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitrag423200.Properties.ReadOnly = True
        Me.curBeitrag423200.Round1000 = False
        Me.curBeitrag423200.ShowErrorMsg = True
        Me.curBeitrag423200.ShowZeroValue = False
        Me.curBeitrag423200.Size = New System.Drawing.Size(80, 25)
        Me.curBeitrag423200.TabIndex = 12
        Me.curBeitrag423200.TabStop = False
        '
        'lblBS423200Suffix
        '
        Me.lblBS423200Suffix.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBS423200Suffix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBS423200Suffix.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBS423200Suffix.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBS423200Suffix.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBS423200Suffix.Location = New System.Drawing.Point(366, 180)
        Me.lblBS423200Suffix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBS423200Suffix.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBS423200Suffix.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.lblBS423200Suffix.Name = "lblBS423200Suffix"
        Me.lblBS423200Suffix.Size = New System.Drawing.Size(105, 16)
        Me.lblBS423200Suffix.TabIndex = 10
        Me.lblBS423200Suffix.Text = "€ / 100 Scheine"
        '
        'lblBS423200
        '
        Me.lblBS423200.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBS423200.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBS423200.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBS423200.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBS423200.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBS423200.Location = New System.Drawing.Point(37, 179)
        Me.lblBS423200.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBS423200.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBS423200.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBS423200.Name = "lblBS423200"
        Me.lblBS423200.Size = New System.Drawing.Size(245, 16)
        Me.lblBS423200.TabIndex = 8
        Me.lblBS423200.Text = "Beitragssatz"
        '
        'lblBHVOpt07Beitrag
        '
        Me.lblBHVOpt07Beitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBHVOpt07Beitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBHVOpt07Beitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBHVOpt07Beitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBHVOpt07Beitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBHVOpt07Beitrag.Location = New System.Drawing.Point(681, 67)
        Me.lblBHVOpt07Beitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBHVOpt07Beitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBHVOpt07Beitrag.Margin = New System.Windows.Forms.Padding(10, 8, 0, 8)
        Me.lblBHVOpt07Beitrag.Name = "lblBHVOpt07Beitrag"
        Me.lblBHVOpt07Beitrag.Size = New System.Drawing.Size(125, 16)
        Me.lblBHVOpt07Beitrag.TabIndex = 11
        Me.lblBHVOpt07Beitrag.Text = "Jahresnettobeitrag"
        '
        'lblBHVOpt07BeitragSuffix
        '
        Me.lblBHVOpt07BeitragSuffix.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBHVOpt07BeitragSuffix.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBHVOpt07BeitragSuffix.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBHVOpt07BeitragSuffix.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBHVOpt07BeitragSuffix.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBHVOpt07BeitragSuffix.Location = New System.Drawing.Point(900, 68)
        Me.lblBHVOpt07BeitragSuffix.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBHVOpt07BeitragSuffix.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBHVOpt07BeitragSuffix.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.lblBHVOpt07BeitragSuffix.Name = "lblBHVOpt07BeitragSuffix"
        Me.lblBHVOpt07BeitragSuffix.Size = New System.Drawing.Size(8, 16)
        Me.lblBHVOpt07BeitragSuffix.TabIndex = 13
        Me.lblBHVOpt07BeitragSuffix.Text = "€"
        '
        'lblBHVOpt07Anzahl
        '
        Me.lblBHVOpt07Anzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBHVOpt07Anzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBHVOpt07Anzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBHVOpt07Anzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBHVOpt07Anzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBHVOpt07Anzahl.Location = New System.Drawing.Point(37, 115)
        Me.lblBHVOpt07Anzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBHVOpt07Anzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBHVOpt07Anzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBHVOpt07Anzahl.Name = "lblBHVOpt07Anzahl"
        Me.lblBHVOpt07Anzahl.Size = New System.Drawing.Size(245, 16)
        Me.lblBHVOpt07Anzahl.TabIndex = 3
        Me.lblBHVOpt07Anzahl.Text = "Anzahl Scheine"
        '
        'lblVSU423200
        '
        Me.lblVSU423200.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVSU423200.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSU423200.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSU423200.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVSU423200.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVSU423200.Location = New System.Drawing.Point(37, 66)
        Me.lblVSU423200.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSU423200.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSU423200.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVSU423200.Name = "lblVSU423200"
        Me.lblVSU423200.Size = New System.Drawing.Size(245, 32)
        Me.lblVSU423200.TabIndex = 1
        Me.lblVSU423200.Text = "Höchstersatzleistung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "je Garderobenschein"
        '
        'cmbStaffel423200
        '
        Me.cmbStaffel423200.EditValue = "Bitte wählen Sie..."
        Me.cmbStaffel423200.Fehlermeldung = Nothing
        Me.cmbStaffel423200.IsError = False
        Me.cmbStaffel423200.IsPflichtfeld = False
        Me.cmbStaffel423200.IsReadOnly = False
        Me.cmbStaffel423200.Location = New System.Drawing.Point(282, 63)
        Me.cmbStaffel423200.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbStaffel423200.Name = "cmbStaffel423200"
        Me.cmbStaffel423200.OnlyListentries = True
        Me.cmbStaffel423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbStaffel423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbStaffel423200.Properties.Appearance.Options.UseFont = True
        Me.cmbStaffel423200.Properties.Appearance.Options.UseForeColor = True
        Me.cmbStaffel423200.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbStaffel423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaffel423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbStaffel423200.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbStaffel423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbStaffel423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbStaffel423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbStaffel423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbStaffel423200.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaffel423200.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbStaffel423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaffel423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbStaffel423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbStaffel423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbStaffel423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbStaffel423200.Properties.AutoHeight = False
        Me.cmbStaffel423200.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbStaffel423200.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStaffel423200.Properties.Items.AddRange(New Object() {"1.000 €", "1.500 €", "2.500 €", "über 2.500 €"})
        Me.cmbStaffel423200.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbStaffel423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbStaffel423200.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbStaffel423200.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbStaffel423200.ShowErrorMsg = True
        Me.cmbStaffel423200.Size = New System.Drawing.Size(150, 25)
        Me.cmbStaffel423200.TabIndex = 2
        '
        'chkRisiko423200
        '
        Me.chkRisiko423200.Fehlermeldung = Nothing
        Me.chkRisiko423200.IsError = False
        Me.chkRisiko423200.IsPflichtfeld = False
        Me.chkRisiko423200.KillCheckByDisabling = False
        Me.chkRisiko423200.Location = New System.Drawing.Point(17, 33)
        Me.chkRisiko423200.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkRisiko423200.Name = "chkRisiko423200"
        Me.chkRisiko423200.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkRisiko423200.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko423200.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko423200.Properties.Appearance.Options.UseBackColor = True
        Me.chkRisiko423200.Properties.Appearance.Options.UseFont = True
        Me.chkRisiko423200.Properties.Appearance.Options.UseForeColor = True
        Me.chkRisiko423200.Properties.Appearance.Options.UseTextOptions = True
        Me.chkRisiko423200.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko423200.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko423200.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko423200.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkRisiko423200.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkRisiko423200.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkRisiko423200.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko423200.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko423200.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko423200.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkRisiko423200.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkRisiko423200.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkRisiko423200.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko423200.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkRisiko423200.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkRisiko423200.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkRisiko423200.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkRisiko423200.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkRisiko423200.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkRisiko423200.Properties.AutoWidth = True
        Me.chkRisiko423200.Properties.Caption = "Garderobenrisiko, Wagnis 423200"
        Me.chkRisiko423200.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkRisiko423200.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRisiko423200.Size = New System.Drawing.Size(238, 19)
        Me.chkRisiko423200.TabIndex = 0
        '
        'grpBHV04_06
        '
        Me.grpBHV04_06.AktivesPanel = True
        Me.grpBHV04_06.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBHV04_06.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBHV04_06.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV04_06.Appearance.Options.UseBackColor = True
        Me.grpBHV04_06.Appearance.Options.UseBorderColor = True
        Me.grpBHV04_06.Appearance.Options.UseFont = True
        Me.grpBHV04_06.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV04_06.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBHV04_06.AppearanceCaption.Options.UseFont = True
        Me.grpBHV04_06.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV04_06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV04_06.Controls.Add(Me.risiko002600)
        Me.grpBHV04_06.Controls.Add(Me.risiko441101)
        Me.grpBHV04_06.Controls.Add(Me.risiko449100)
        Me.grpBHV04_06.Label = "Verwahrungsrisiken in Beherbergungsbetrieben"
        Me.grpBHV04_06.Location = New System.Drawing.Point(0, 880)
        Me.grpBHV04_06.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV04_06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV04_06.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV04_06.Name = "grpBHV04_06"
        Me.grpBHV04_06.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV04_06.Size = New System.Drawing.Size(944, 345)
        Me.grpBHV04_06.TabIndex = 0
        '
        'risiko002600
        '
        Me.risiko002600.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko002600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko002600.EditableBeitragssatz = False
        Me.risiko002600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko002600.Infotext = ""
        Me.risiko002600.LabelBS = "Beitragssatz"
        Me.risiko002600.LabelMenge = "Menge"
        Me.risiko002600.LabelRisiko = "Zeile 1"
        Me.risiko002600.Location = New System.Drawing.Point(15, 30)
        Me.risiko002600.ManuellerBS = False
        Me.risiko002600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko002600.Name = "risiko002600"
        Me.risiko002600.ShowBeitrag = True
        Me.risiko002600.ShowControl = False
        Me.risiko002600.ShowInfo = True
        Me.risiko002600.ShowMenge = True
        Me.risiko002600.ShowMindestbeitrag = False
        Me.risiko002600.Size = New System.Drawing.Size(928, 88)
        Me.risiko002600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko002600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko002600.SuffixMenge = " "
        Me.risiko002600.TabIndex = 0
        Me.risiko002600.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko002600.Wagnis = Nothing
        '
        'risiko441101
        '
        Me.risiko441101.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko441101.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko441101.EditableBeitragssatz = False
        Me.risiko441101.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko441101.Infotext = ""
        Me.risiko441101.LabelBS = "Beitragssatz"
        Me.risiko441101.LabelMenge = "Menge"
        Me.risiko441101.LabelRisiko = "Zeile 1"
        Me.risiko441101.Location = New System.Drawing.Point(15, 118)
        Me.risiko441101.ManuellerBS = False
        Me.risiko441101.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko441101.Name = "risiko441101"
        Me.risiko441101.ShowBeitrag = True
        Me.risiko441101.ShowControl = False
        Me.risiko441101.ShowInfo = True
        Me.risiko441101.ShowMenge = True
        Me.risiko441101.ShowMindestbeitrag = False
        Me.risiko441101.Size = New System.Drawing.Size(928, 88)
        Me.risiko441101.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko441101.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko441101.SuffixMenge = " "
        Me.risiko441101.TabIndex = 1
        Me.risiko441101.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko441101.Wagnis = Nothing
        '
        'risiko449100
        '
        Me.risiko449100.BackColor = globalLayout.BACKGROUND_COLOR
        Me.risiko449100.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko449100.EditableBeitragssatz = False
        Me.risiko449100.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko449100.Infotext = ""
        Me.risiko449100.LabelBS = "Beitragssatz"
        Me.risiko449100.LabelMenge = "Menge"
        Me.risiko449100.LabelRisiko = "Zeile 1"
        Me.risiko449100.Location = New System.Drawing.Point(15, 206)
        Me.risiko449100.ManuellerBS = False
        Me.risiko449100.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko449100.Name = "risiko449100"
        Me.risiko449100.ShowBeitrag = True
        Me.risiko449100.ShowControl = False
        Me.risiko449100.ShowInfo = True
        Me.risiko449100.ShowMenge = True
        Me.risiko449100.ShowMindestbeitrag = False
        Me.risiko449100.Size = New System.Drawing.Size(928, 88)
        Me.risiko449100.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko449100.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko449100.SuffixMenge = " "
        Me.risiko449100.TabIndex = 2
        Me.risiko449100.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko449100.Wagnis = Nothing
        '
        'grpPHV01_03
        '
        Me.grpPHV01_03.AktivesPanel = True
        Me.grpPHV01_03.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpPHV01_03.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpPHV01_03.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpPHV01_03.Appearance.Options.UseBackColor = True
        Me.grpPHV01_03.Appearance.Options.UseBorderColor = True
        Me.grpPHV01_03.Appearance.Options.UseFont = True
        Me.grpPHV01_03.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpPHV01_03.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpPHV01_03.AppearanceCaption.Options.UseFont = True
        Me.grpPHV01_03.AppearanceCaption.Options.UseForeColor = True
        Me.grpPHV01_03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpPHV01_03.Controls.Add(Me.txt901003_VN)
        Me.grpPHV01_03.Controls.Add(Me.lbl901003_VN)
        Me.grpPHV01_03.Controls.Add(Me.txt900100_VN)
        Me.grpPHV01_03.Controls.Add(Me.lbl900100_VN)
        Me.grpPHV01_03.Controls.Add(Me.risiko183000)
        Me.grpPHV01_03.Controls.Add(Me.risiko900100)
        Me.grpPHV01_03.Controls.Add(Me.risiko901003)
        Me.grpPHV01_03.Controls.Add(Me.risiko300100)
        Me.grpPHV01_03.Controls.Add(Me.risiko301000)
        Me.grpPHV01_03.Label = "Private Risiken"
        Me.grpPHV01_03.Location = New System.Drawing.Point(0, 310)
        Me.grpPHV01_03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpPHV01_03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpPHV01_03.Margin = New System.Windows.Forms.Padding(5)
        Me.grpPHV01_03.Name = "grpPHV01_03"
        Me.grpPHV01_03.Padding = New System.Windows.Forms.Padding(5)
        Me.grpPHV01_03.Size = New System.Drawing.Size(944, 560)
        Me.grpPHV01_03.TabIndex = 0
        '
        'txt901003_VN
        '
        Me.txt901003_VN.EditValue = ""
        Me.txt901003_VN.Enabled = False
        Me.txt901003_VN.Fehlermeldung = Nothing
        Me.txt901003_VN.HideValueByDisabling = True
        Me.txt901003_VN.IsError = False
        Me.txt901003_VN.IsPflichtfeld = False
        Me.txt901003_VN.IsReadOnly = False
        Me.txt901003_VN.KillValueByDisabling = False
        Me.txt901003_VN.Location = New System.Drawing.Point(279, 339)
        Me.txt901003_VN.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txt901003_VN.Name = "txt901003_VN"
        Me.txt901003_VN.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt901003_VN.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt901003_VN.Properties.Appearance.Options.UseFont = True
        Me.txt901003_VN.Properties.Appearance.Options.UseForeColor = True
        Me.txt901003_VN.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txt901003_VN.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt901003_VN.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txt901003_VN.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txt901003_VN.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txt901003_VN.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txt901003_VN.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txt901003_VN.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt901003_VN.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt901003_VN.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txt901003_VN.Properties.AppearanceFocused.Options.UseFont = True
        Me.txt901003_VN.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txt901003_VN.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txt901003_VN.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txt901003_VN.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txt901003_VN.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txt901003_VN.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txt901003_VN.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txt901003_VN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txt901003_VN.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txt901003_VN.Properties.AutoHeight = False
        Me.txt901003_VN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txt901003_VN.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txt901003_VN.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txt901003_VN.Properties.MaxLength = 80
        Me.txt901003_VN.Size = New System.Drawing.Size(394, 25)
        Me.txt901003_VN.TabIndex = 6
        '
        'lbl901003_VN
        '
        Me.lbl901003_VN.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lbl901003_VN.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl901003_VN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl901003_VN.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lbl901003_VN.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl901003_VN.Location = New System.Drawing.Point(35, 343)
        Me.lbl901003_VN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl901003_VN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl901003_VN.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lbl901003_VN.Name = "lbl901003_VN"
        Me.lbl901003_VN.Size = New System.Drawing.Size(195, 16)
        Me.lbl901003_VN.TabIndex = 5
        Me.lbl901003_VN.Text = "Versicherte Personen"
        '
        'txt900100_VN
        '
        Me.txt900100_VN.EditValue = ""
        Me.txt900100_VN.Enabled = False
        Me.txt900100_VN.Fehlermeldung = Nothing
        Me.txt900100_VN.HideValueByDisabling = True
        Me.txt900100_VN.IsError = False
    End Sub

End Class
