Partial Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGewerbeGebäude))
        Me.curBruttoMV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoMV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoMV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoMV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoMV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoMV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoMV.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoMV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoMV.Properties.AutoHeight = False
        Me.curBruttoMV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttoMV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoMV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoMV.Properties.ReadOnly = True
        Me.curBruttoMV.Round1000 = False
        Me.curBruttoMV.ShowErrorMsg = True
        Me.curBruttoMV.ShowZeroValue = False
        Me.curBruttoMV.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoMV.TabIndex = 34
        Me.curBruttoMV.TabStop = False
        '
        'curBruttoSum
        '
        Me.curBruttoSum.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoSum.EditValue = ""
        Me.curBruttoSum.Fehlermeldung = Nothing
        Me.curBruttoSum.HideValueByDisabling = False
        Me.curBruttoSum.IsError = False
        Me.curBruttoSum.IsPflichtfeld = False
        Me.curBruttoSum.IsReadOnly = True
        Me.curBruttoSum.KillValueByDisabling = True
        Me.curBruttoSum.Location = New System.Drawing.Point(349, 96)
        Me.curBruttoSum.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoSum.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoSum.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoSum.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoSum.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoSum.Name = "curBruttoSum"
        Me.curBruttoSum.NullByDisabled = True
        Me.curBruttoSum.NumericFormat = "n2"
        Me.curBruttoSum.Precision = 2
        Me.curBruttoSum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoSum.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.curBruttoSum.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curBruttoSum.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoSum.Properties.Appearance.Options.UseBackColor = True
        Me.curBruttoSum.Properties.Appearance.Options.UseFont = True
        Me.curBruttoSum.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoSum.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoSum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoSum.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoSum.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoSum.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoSum.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoSum.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoSum.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoSum.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoSum.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoSum.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoSum.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoSum.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoSum.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoSum.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoSum.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoSum.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoSum.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.curBruttoSum.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoSum.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoSum.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoSum.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoSum.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoSum.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoSum.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoSum.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoSum.Properties.AutoHeight = False
        Me.curBruttoSum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttoSum.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoSum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoSum.Properties.ReadOnly = True
        Me.curBruttoSum.Round1000 = False
        Me.curBruttoSum.ShowErrorMsg = True
        Me.curBruttoSum.ShowZeroValue = False
        Me.curBruttoSum.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoSum.TabIndex = 31
        Me.curBruttoSum.TabStop = False
        '
        'curBruttoLW
        '
        Me.curBruttoLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoLW.EditValue = ""
        Me.curBruttoLW.Fehlermeldung = Nothing
        Me.curBruttoLW.HideValueByDisabling = False
        Me.curBruttoLW.IsError = False
        Me.curBruttoLW.IsPflichtfeld = False
        Me.curBruttoLW.IsReadOnly = True
        Me.curBruttoLW.KillValueByDisabling = True
        Me.curBruttoLW.Location = New System.Drawing.Point(127, 64)
        Me.curBruttoLW.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoLW.Name = "curBruttoLW"
        Me.curBruttoLW.NullByDisabled = True
        Me.curBruttoLW.NumericFormat = "n2"
        Me.curBruttoLW.Precision = 2
        Me.curBruttoLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoLW.Properties.Appearance.Options.UseFont = True
        Me.curBruttoLW.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoLW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoLW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoLW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoLW.Properties.AutoHeight = False
        Me.curBruttoLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttoLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoLW.Properties.ReadOnly = True
        Me.curBruttoLW.Round1000 = False
        Me.curBruttoLW.ShowErrorMsg = True
        Me.curBruttoLW.ShowZeroValue = False
        Me.curBruttoLW.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoLW.TabIndex = 25
        Me.curBruttoLW.TabStop = False
        '
        'lblBruttoBeitragGesamt
        '
        Me.lblBruttoBeitragGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttoBeitragGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragGesamt.Location = New System.Drawing.Point(239, 100)
        Me.lblBruttoBeitragGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragGesamt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragGesamt.Name = "lblBruttoBeitragGesamt"
        Me.lblBruttoBeitragGesamt.Size = New System.Drawing.Size(56, 16)
        Me.lblBruttoBeitragGesamt.TabIndex = 30
        Me.lblBruttoBeitragGesamt.Text = "Gesamt"
        '
        'lblBruttoBeitragPrivateRisiken
        '
        Me.lblBruttoBeitragPrivateRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragPrivateRisiken.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragPrivateRisiken.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragPrivateRisiken.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttoBeitragPrivateRisiken.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragPrivateRisiken.Location = New System.Drawing.Point(17, 100)
        Me.lblBruttoBeitragPrivateRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragPrivateRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragPrivateRisiken.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragPrivateRisiken.Name = "lblBruttoBeitragPrivateRisiken"
        Me.lblBruttoBeitragPrivateRisiken.Size = New System.Drawing.Size(80, 16)
        Me.lblBruttoBeitragPrivateRisiken.TabIndex = 27
        Me.lblBruttoBeitragPrivateRisiken.Text = "Sturm/Hagel"
        '
        'suffixBruttoBeitragPrivateRisiken
        '
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragPrivateRisiken.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBruttoBeitragPrivateRisiken.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragPrivateRisiken.Location = New System.Drawing.Point(211, 100)
        Me.suffixBruttoBeitragPrivateRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragPrivateRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragPrivateRisiken.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragPrivateRisiken.Name = "suffixBruttoBeitragPrivateRisiken"
        Me.suffixBruttoBeitragPrivateRisiken.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragPrivateRisiken.TabIndex = 29
        Me.suffixBruttoBeitragPrivateRisiken.Text = "€"
        '
        'lblBruttoBeitragUHV
        '
        Me.lblBruttoBeitragUHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragUHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragUHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragUHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttoBeitragUHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragUHV.Location = New System.Drawing.Point(17, 68)
        Me.lblBruttoBeitragUHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragUHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragUHV.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragUHV.Name = "lblBruttoBeitragUHV"
        Me.lblBruttoBeitragUHV.Size = New System.Drawing.Size(100, 16)
        Me.lblBruttoBeitragUHV.TabIndex = 24
        Me.lblBruttoBeitragUHV.Text = "Leitungswasser"
        '
        'lblBruttoBeitragBHV
        '
        Me.lblBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragBHV.Location = New System.Drawing.Point(17, 36)
        Me.lblBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBruttoBeitragBHV.Name = "lblBruttoBeitragBHV"
        Me.lblBruttoBeitragBHV.Size = New System.Drawing.Size(51, 16)
        Me.lblBruttoBeitragBHV.TabIndex = 0
        Me.lblBruttoBeitragBHV.Text = "Feuer"
        '
        'curBruttoFE
        '
        Me.curBruttoFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoFE.EditValue = ""
        Me.curBruttoFE.Fehlermeldung = Nothing
        Me.curBruttoFE.HideValueByDisabling = False
        Me.curBruttoFE.IsError = False
        Me.curBruttoFE.IsPflichtfeld = False
        Me.curBruttoFE.IsReadOnly = True
        Me.curBruttoFE.KillValueByDisabling = True
        Me.curBruttoFE.Location = New System.Drawing.Point(127, 32)
        Me.curBruttoFE.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoFE.Name = "curBruttoFE"
        Me.curBruttoFE.NullByDisabled = True
        Me.curBruttoFE.NumericFormat = "n2"
        Me.curBruttoFE.Precision = 2
        Me.curBruttoFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoFE.Properties.Appearance.Options.UseFont = True
        Me.curBruttoFE.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoFE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoFE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoFE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoFE.Properties.AutoHeight = False
        Me.curBruttoFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttoFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoFE.Properties.ReadOnly = True
        Me.curBruttoFE.Round1000 = False
        Me.curBruttoFE.ShowErrorMsg = True
        Me.curBruttoFE.ShowZeroValue = False
        Me.curBruttoFE.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoFE.TabIndex = 22
        Me.curBruttoFE.TabStop = False
        '
        'curBruttoST
        '
        Me.curBruttoST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoST.EditValue = ""
        Me.curBruttoST.Fehlermeldung = Nothing
        Me.curBruttoST.HideValueByDisabling = False
        Me.curBruttoST.IsError = False
        Me.curBruttoST.IsPflichtfeld = False
        Me.curBruttoST.IsReadOnly = True
        Me.curBruttoST.KillValueByDisabling = True
        Me.curBruttoST.Location = New System.Drawing.Point(127, 96)
        Me.curBruttoST.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBruttoST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBruttoST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBruttoST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBruttoST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBruttoST.Name = "curBruttoST"
        Me.curBruttoST.NullByDisabled = True
        Me.curBruttoST.NumericFormat = "n2"
        Me.curBruttoST.Precision = 2
        Me.curBruttoST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBruttoST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBruttoST.Properties.Appearance.Options.UseFont = True
        Me.curBruttoST.Properties.Appearance.Options.UseForeColor = True
        Me.curBruttoST.Properties.Appearance.Options.UseTextOptions = True
        Me.curBruttoST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBruttoST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBruttoST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBruttoST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBruttoST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBruttoST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBruttoST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBruttoST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBruttoST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBruttoST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBruttoST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBruttoST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBruttoST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBruttoST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBruttoST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBruttoST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBruttoST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBruttoST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBruttoST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBruttoST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBruttoST.Properties.AutoHeight = False
        Me.curBruttoST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBruttoST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBruttoST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBruttoST.Properties.ReadOnly = True
        Me.curBruttoST.Round1000 = False
        Me.curBruttoST.ShowErrorMsg = True
        Me.curBruttoST.ShowZeroValue = False
        Me.curBruttoST.Size = New System.Drawing.Size(80, 25)
        Me.curBruttoST.TabIndex = 28
        Me.curBruttoST.TabStop = False
        '
        'suffixBruttoBeitragUHV
        '
        Me.suffixBruttoBeitragUHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragUHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragUHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragUHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBruttoBeitragUHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragUHV.Location = New System.Drawing.Point(211, 68)
        Me.suffixBruttoBeitragUHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragUHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragUHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragUHV.Name = "suffixBruttoBeitragUHV"
        Me.suffixBruttoBeitragUHV.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragUHV.TabIndex = 26
        Me.suffixBruttoBeitragUHV.Text = "€"
        '
        'suffixBruttoBeitragBHV
        '
        Me.suffixBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.suffixBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixBruttoBeitragBHV.Location = New System.Drawing.Point(211, 36)
        Me.suffixBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.suffixBruttoBeitragBHV.Name = "suffixBruttoBeitragBHV"
        Me.suffixBruttoBeitragBHV.Size = New System.Drawing.Size(8, 14)
        Me.suffixBruttoBeitragBHV.TabIndex = 23
        Me.suffixBruttoBeitragBHV.Text = "€"
        '
        'objTabKalkulation
        '
        Me.objTabKalkulation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabKalkulation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulation.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabKalkulation.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.Appearance.Options.UseBackColor = True
        Me.objTabKalkulation.Appearance.Options.UseBorderColor = True
        Me.objTabKalkulation.Appearance.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.Header.BackColor = System.Drawing.Color.White
        Me.objTabKalkulation.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.Header.Options.UseBackColor = True
        Me.objTabKalkulation.AppearancePage.Header.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabKalkulation.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.objTabKalkulation.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabKalkulation.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabKalkulation.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabKalkulation.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabKalkulation.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabKalkulation.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabKalkulation.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.objTabKalkulation.Location = New System.Drawing.Point(5, 158)
        Me.objTabKalkulation.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabKalkulation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabKalkulation.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabKalkulation.Name = "objTabKalkulation"
        Me.objTabKalkulation.SelectedTabPage = Me.page01Risiken
        Me.objTabKalkulation.Size = New System.Drawing.Size(979, 468)
        Me.objTabKalkulation.TabIndex = 2
        Me.objTabKalkulation.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.page01Risiken, Me.page02Gebauede, Me.page03Pauschaldeklaration, Me.page04Mietverlust, Me.page05Glas, Me.page05bTerror, Me.page06Rechenweg})
        Me.objTabKalkulation.TabStop = False
        '
        'page01Risiken
        '
        Me.page01Risiken.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.page01Risiken.Appearance.PageClient.Options.UseBackColor = True
        Me.page01Risiken.AutoScroll = True
        Me.page01Risiken.Controls.Add(Me.info01Risiken)
        Me.page01Risiken.Controls.Add(Me.hinweis2)
        Me.page01Risiken.Controls.Add(Me.cmdAddRisikoort)
        Me.page01Risiken.Controls.Add(Me.objVersicherungsort1)
        Me.page01Risiken.Name = "page01Risiken"
        Me.page01Risiken.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.page01Risiken.Size = New System.Drawing.Size(974, 433)
        Me.page01Risiken.Text = "Versicherungsorte/Gebäude"
        '
        'info01Risiken
        '
        Me.info01Risiken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info01Risiken.Image = CType(resources.GetObject("info01Risiken.Image"), System.Drawing.Image)
        Me.info01Risiken.Location = New System.Drawing.Point(952, 17)
        Me.info01Risiken.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Risiken.Name = "info01Risiken"
        Me.info01Risiken.Size = New System.Drawing.Size(14, 14)
        Me.info01Risiken.TabIndex = 467
        Me.info01Risiken.TabStop = False
        '
        'hinweis2
        '
        Me.hinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.hinweis2.Location = New System.Drawing.Point(12, 17)
        Me.hinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweis2.Name = "hinweis2"
        Me.hinweis2.Size = New System.Drawing.Size(364, 14)
        Me.hinweis2.TabIndex = 14
        Me.hinweis2.Text = "Alle mit * gekennzeichneten Pflichtfelder sind auszufüllen."
        '
        'cmdAddRisikoort
        '
        Me.cmdAddRisikoort.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddRisikoort.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdAddRisikoort.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddRisikoort.Appearance.Options.UseBackColor = True
        Me.cmdAddRisikoort.Appearance.Options.UseFont = True
        Me.cmdAddRisikoort.Appearance.Options.UseForeColor = True
        Me.cmdAddRisikoort.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdAddRisikoort.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddRisikoort.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAddRisikoort.Location = New System.Drawing.Point(12, 269)
        Me.cmdAddRisikoort.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddRisikoort.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddRisikoort.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdAddRisikoort.Name = "cmdAddRisikoort"
        Me.cmdAddRisikoort.Size = New System.Drawing.Size(201, 20)
        Me.cmdAddRisikoort.TabIndex = 13
        Me.cmdAddRisikoort.Text = "Versicherungsort hinzufügen"
        '
        'objVersicherungsort1
        '
        Me.objVersicherungsort1.AnzGebaeude = 1
        Me.objVersicherungsort1.AutoSize = True
        Me.objVersicherungsort1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objVersicherungsort1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objVersicherungsort1.IsLoading = False
        Me.objVersicherungsort1.IsOffen = False
        Me.objVersicherungsort1.IsSilo = False
        Me.objVersicherungsort1.LfdNrRisikoort = 1
        Me.objVersicherungsort1.Location = New System.Drawing.Point(8, 45)
        Me.objVersicherungsort1.Margin = New System.Windows.Forms.Padding(0)
        Me.objVersicherungsort1.Name = "objVersicherungsort1"
        Me.objVersicherungsort1.ObjektIndex = 0
        Me.objVersicherungsort1.Size = New System.Drawing.Size(941, 216)
        Me.objVersicherungsort1.TabIndex = 2
        '
        'page02Gebauede
        '
        Me.page02Gebauede.Controls.Add(Me.cmdGBAuf)
        Me.page02Gebauede.Controls.Add(Me.cmdGBZu)
        Me.page02Gebauede.Name = "page02Gebauede"
        Me.page02Gebauede.PageEnabled = False
        Me.page02Gebauede.Size = New System.Drawing.Size(974, 433)
        Me.page02Gebauede.Text = "Gebäudevers."
        '
        'cmdGBAuf
        '
        Me.cmdGBAuf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGBAuf.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdGBAuf.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdGBAuf.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdGBAuf.Appearance.Options.UseBackColor = True
        Me.cmdGBAuf.Appearance.Options.UseFont = True
        Me.cmdGBAuf.Appearance.Options.UseForeColor = True
        Me.cmdGBAuf.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.cmdGBAuf.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdGBAuf.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGBAuf.Location = New System.Drawing.Point(621, 5)
        Me.cmdGBAuf.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdGBAuf.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdGBAuf.Margin = New System.Windows.Forms.Padding(5, 5, 5, 15)
        Me.cmdGBAuf.Name = "cmdGBAuf"
        Me.cmdGBAuf.Size = New System.Drawing.Size(173, 20)
        Me.cmdGBAuf.TabIndex = 15
        Me.cmdGBAuf.Text = "Alle Gebäude aufklappen"
    End Sub

End Class
