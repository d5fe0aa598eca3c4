Imports DevExpress.XtraEditors
Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.perSondernachlassB.Location = New System.Drawing.Point(231, 144)
        Me.perSondernachlassB.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSondernachlassB.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSondernachlassB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSondernachlassB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSondernachlassB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 99 ein!"
        Me.perSondernachlassB.Name = "perSondernachlassB"
        Me.perSondernachlassB.NullByDisabled = True
        Me.perSondernachlassB.NumericFormat = "n0"
        Me.perSondernachlassB.Precision = 0
        Me.perSondernachlassB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSondernachlassB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassB.Properties.Appearance.Options.UseFont = True
        Me.perSondernachlassB.Properties.Appearance.Options.UseForeColor = True
        Me.perSondernachlassB.Properties.Appearance.Options.UseTextOptions = True
        Me.perSondernachlassB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSondernachlassB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlassB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSondernachlassB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSondernachlassB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSondernachlassB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSondernachlassB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassB.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSondernachlassB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSondernachlassB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSondernachlassB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSondernachlassB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSondernachlassB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSondernachlassB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSondernachlassB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSondernachlassB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSondernachlassB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSondernachlassB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSondernachlassB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSondernachlassB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSondernachlassB.Properties.AutoHeight = False
        Me.perSondernachlassB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.perSondernachlassB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSondernachlassB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSondernachlassB.Round1000 = False
        Me.perSondernachlassB.ShowErrorMsg = True
        Me.perSondernachlassB.ShowZeroValue = False
        Me.perSondernachlassB.Size = New System.Drawing.Size(80, 25)
        Me.perSondernachlassB.TabIndex = 31
        '
        'GenLabelEUR6
        '
        Me.GenLabelEUR6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR6.Location = New System.Drawing.Point(315, 148)
        Me.GenLabelEUR6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR6.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR6.Name = "GenLabelEUR6"
        Me.GenLabelEUR6.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR6.TabIndex = 32
        Me.GenLabelEUR6.Text = "%"
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(17, 116)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel6.TabIndex = 27
        Me.GenLabel6.Text = "Risikozuschlag"
        '
        'perRisikozuschlagB
        '
        Me.perRisikozuschlagB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlagB.EditValue = ""
        Me.perRisikozuschlagB.Fehlermeldung = Nothing
        Me.perRisikozuschlagB.HideValueByDisabling = False
        Me.perRisikozuschlagB.IsError = False
        Me.perRisikozuschlagB.IsPflichtfeld = False
        Me.perRisikozuschlagB.IsReadOnly = False
        Me.perRisikozuschlagB.KillValueByDisabling = True
        Me.perRisikozuschlagB.Location = New System.Drawing.Point(231, 112)
        Me.perRisikozuschlagB.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.perRisikozuschlagB.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.perRisikozuschlagB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlagB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlagB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 999 ein!"
        Me.perRisikozuschlagB.Name = "perRisikozuschlagB"
        Me.perRisikozuschlagB.NullByDisabled = True
        Me.perRisikozuschlagB.NumericFormat = "n0"
        Me.perRisikozuschlagB.Precision = 0
        Me.perRisikozuschlagB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlagB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagB.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlagB.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlagB.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlagB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlagB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlagB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagB.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlagB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlagB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perRisikozuschlagB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perRisikozuschlagB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlagB.Properties.AutoHeight = False
        Me.perRisikozuschlagB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.perRisikozuschlagB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlagB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlagB.Round1000 = False
        Me.perRisikozuschlagB.ShowErrorMsg = True
        Me.perRisikozuschlagB.ShowZeroValue = False
        Me.perRisikozuschlagB.Size = New System.Drawing.Size(80, 25)
        Me.perRisikozuschlagB.TabIndex = 28
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(315, 116)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR5.TabIndex = 29
        Me.GenLabelEUR5.Text = "%"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(17, 68)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(97, 14)
        Me.GenLabel5.TabIndex = 24
        Me.GenLabel5.Text = "Beitragssumme"
        '
        'curBeitragssummeB
        '
        Me.curBeitragssummeB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragssummeB.EditValue = ""
        Me.curBeitragssummeB.Fehlermeldung = Nothing
        Me.curBeitragssummeB.HideValueByDisabling = False
        Me.curBeitragssummeB.IsError = False
        Me.curBeitragssummeB.IsPflichtfeld = False
        Me.curBeitragssummeB.IsReadOnly = True
        Me.curBeitragssummeB.KillValueByDisabling = True
        Me.curBeitragssummeB.Location = New System.Drawing.Point(231, 64)
        Me.curBeitragssummeB.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragssummeB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragssummeB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragssummeB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragssummeB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragssummeB.Name = "curBeitragssummeB"
        Me.curBeitragssummeB.NullByDisabled = True
        Me.curBeitragssummeB.NumericFormat = "n2"
        Me.curBeitragssummeB.Precision = 2
        Me.curBeitragssummeB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragssummeB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeB.Properties.Appearance.Options.UseFont = True
        Me.curBeitragssummeB.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragssummeB.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragssummeB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBeitragssummeB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragssummeB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragssummeB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragssummeB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragssummeB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragssummeB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragssummeB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragssummeB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBeitragssummeB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragssummeB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragssummeB.Properties.AutoHeight = False
        Me.curBeitragssummeB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curBeitragssummeB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragssummeB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragssummeB.Properties.ReadOnly = True
        Me.curBeitragssummeB.Round1000 = False
        Me.curBeitragssummeB.ShowErrorMsg = True
        Me.curBeitragssummeB.ShowZeroValue = False
        Me.curBeitragssummeB.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragssummeB.TabIndex = 25
        Me.curBeitragssummeB.TabStop = False
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(315, 68)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 26
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(154, 14)
        Me.GenLabel4.TabIndex = 0
        Me.GenLabel4.Text = "Gesamtanzahl Personen"
        '
        'intAnzPersonenB
        '
        Me.intAnzPersonenB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenB.EditValue = ""
        Me.intAnzPersonenB.Fehlermeldung = Nothing
        Me.intAnzPersonenB.HideValueByDisabling = False
        Me.intAnzPersonenB.IsError = False
        Me.intAnzPersonenB.IsPflichtfeld = False
        Me.intAnzPersonenB.IsReadOnly = True
        Me.intAnzPersonenB.KillValueByDisabling = True
        Me.intAnzPersonenB.Location = New System.Drawing.Point(231, 32)
        Me.intAnzPersonenB.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intAnzPersonenB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intAnzPersonenB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intAnzPersonenB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intAnzPersonenB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intAnzPersonenB.Name = "intAnzPersonenB"
        Me.intAnzPersonenB.NullByDisabled = True
        Me.intAnzPersonenB.NumericFormat = "n0"
        Me.intAnzPersonenB.Precision = 0
        Me.intAnzPersonenB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intAnzPersonenB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenB.Properties.Appearance.Options.UseFont = True
        Me.intAnzPersonenB.Properties.Appearance.Options.UseForeColor = True
        Me.intAnzPersonenB.Properties.Appearance.Options.UseTextOptions = True
        Me.intAnzPersonenB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intAnzPersonenB.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intAnzPersonenB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intAnzPersonenB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intAnzPersonenB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intAnzPersonenB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenB.Properties.AppearanceFocused.Options.UseFont = True
        Me.intAnzPersonenB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intAnzPersonenB.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intAnzPersonenB.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intAnzPersonenB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intAnzPersonenB.Properties.AutoHeight = False
        Me.intAnzPersonenB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.intAnzPersonenB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intAnzPersonenB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intAnzPersonenB.Properties.ReadOnly = True
        Me.intAnzPersonenB.Round1000 = False
        Me.intAnzPersonenB.ShowErrorMsg = True
        Me.intAnzPersonenB.ShowZeroValue = False
        Me.intAnzPersonenB.Size = New System.Drawing.Size(80, 25)
        Me.intAnzPersonenB.TabIndex = 22
        Me.intAnzPersonenB.TabStop = False
        '
        'grp00UberblickRisiken
        '
        Me.grp00UberblickRisiken.AktivesPanel = True
        Me.grp00UberblickRisiken.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp00UberblickRisiken.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp00UberblickRisiken.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp00UberblickRisiken.Appearance.Options.UseBackColor = True
        Me.grp00UberblickRisiken.Appearance.Options.UseBorderColor = True
        Me.grp00UberblickRisiken.Appearance.Options.UseFont = True
        Me.grp00UberblickRisiken.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp00UberblickRisiken.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp00UberblickRisiken.AppearanceCaption.Options.UseFont = True
        Me.grp00UberblickRisiken.AppearanceCaption.Options.UseForeColor = True
        Me.grp00UberblickRisiken.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp00UberblickRisiken.Controls.Add(Me.hinweisRisiko)
        Me.grp00UberblickRisiken.Label = "Versicherte Risiken"
        Me.grp00UberblickRisiken.Location = New System.Drawing.Point(5, 5)
        Me.grp00UberblickRisiken.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp00UberblickRisiken.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp00UberblickRisiken.Margin = New System.Windows.Forms.Padding(5)
        Me.grp00UberblickRisiken.Name = "grp00UberblickRisiken"
        Me.grp00UberblickRisiken.Padding = New System.Windows.Forms.Padding(5)
        Me.grp00UberblickRisiken.Size = New System.Drawing.Size(510, 74)
        Me.grp00UberblickRisiken.TabIndex = 3
        '
        'hinweisRisiko
        '
        Me.hinweisRisiko.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisRisiko.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisRisiko.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisRisiko.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.hinweisRisiko.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisRisiko.Location = New System.Drawing.Point(17, 36)
        Me.hinweisRisiko.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisRisiko.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisRisiko.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisRisiko.Name = "hinweisRisiko"
        Me.hinweisRisiko.Size = New System.Drawing.Size(454, 32)
        Me.hinweisRisiko.TabIndex = 1
        Me.hinweisRisiko.Text = "Bitte erfassen Sie mindestens eine und bis zu zwölf Gruppen im Betrieb." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Es müssen insgesamt mindest dre" & _
            "i Personen versichert werden."
        '
        'grpJahresbruttobeitraege
        '
        Me.grpJahresbruttobeitraege.AktivesPanel = True
        Me.grpJahresbruttobeitraege.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpJahresbruttobeitraege.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpJahresbruttobeitraege.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpJahresbruttobeitraege.Appearance.Options.UseBackColor = True
        Me.grpJahresbruttobeitraege.Appearance.Options.UseBorderColor = True
        Me.grpJahresbruttobeitraege.Appearance.Options.UseFont = True
        Me.grpJahresbruttobeitraege.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpJahresbruttobeitraege.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpJahresbruttobeitraege.AppearanceCaption.Options.UseFont = True
        Me.grpJahresbruttobeitraege.AppearanceCaption.Options.UseForeColor = True
        Me.grpJahresbruttobeitraege.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpJahresbruttobeitraege.Controls.Add(Me.lblBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.curGUVBruttoBetriebe)
        Me.grpJahresbruttobeitraege.Controls.Add(Me.suffixBruttoBeitragBHV)
        Me.grpJahresbruttobeitraege.Label = "Jahresbruttobeiträge"
        Me.grpJahresbruttobeitraege.Location = New System.Drawing.Point(525, 5)
        Me.grpJahresbruttobeitraege.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpJahresbruttobeitraege.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpJahresbruttobeitraege.Margin = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Name = "grpJahresbruttobeitraege"
        Me.grpJahresbruttobeitraege.Padding = New System.Windows.Forms.Padding(5)
        Me.grpJahresbruttobeitraege.Size = New System.Drawing.Size(459, 74)
        Me.grpJahresbruttobeitraege.TabIndex = 1
        '
        'lblBruttoBeitragBHV
        '
        Me.lblBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBruttoBeitragBHV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBruttoBeitragBHV.Location = New System.Drawing.Point(17, 36)
        Me.lblBruttoBeitragBHV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBruttoBeitragBHV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBruttoBeitragBHV.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.lblBruttoBeitragBHV.Name = "lblBruttoBeitragBHV"
        Me.lblBruttoBeitragBHV.Size = New System.Drawing.Size(106, 16)
        Me.lblBruttoBeitragBHV.TabIndex = 0
        Me.lblBruttoBeitragBHV.Text = "GUV"
        '
        'curGUVBruttoBetriebe
        '
        Me.curGUVBruttoBetriebe.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoBetriebe.EditValue = ""
        Me.curGUVBruttoBetriebe.Fehlermeldung = Nothing
        Me.curGUVBruttoBetriebe.HideValueByDisabling = False
        Me.curGUVBruttoBetriebe.IsError = False
        Me.curGUVBruttoBetriebe.IsPflichtfeld = False
        Me.curGUVBruttoBetriebe.IsReadOnly = True
        Me.curGUVBruttoBetriebe.KillValueByDisabling = True
        Me.curGUVBruttoBetriebe.Location = New System.Drawing.Point(127, 32)
        Me.curGUVBruttoBetriebe.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curGUVBruttoBetriebe.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curGUVBruttoBetriebe.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curGUVBruttoBetriebe.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curGUVBruttoBetriebe.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curGUVBruttoBetriebe.Name = "curGUVBruttoBetriebe"
        Me.curGUVBruttoBetriebe.NullByDisabled = True
        Me.curGUVBruttoBetriebe.NumericFormat = "n2"
        Me.curGUVBruttoBetriebe.Precision = 2
        Me.curGUVBruttoBetriebe.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curGUVBruttoBetriebe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoBetriebe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoBetriebe.Properties.Appearance.Options.UseFont = True
        Me.curGUVBruttoBetriebe.Properties.Appearance.Options.UseForeColor = True
        Me.curGUVBruttoBetriebe.Properties.Appearance.Options.UseTextOptions = True
        Me.curGUVBruttoBetriebe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curGUVBruttoBetriebe.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.Options.UseFont = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curGUVBruttoBetriebe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curGUVBruttoBetriebe.Properties.AutoHeight = False
        Me.curGUVBruttoBetriebe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curGUVBruttoBetriebe.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curGUVBruttoBetriebe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curGUVBruttoBetriebe.Properties.ReadOnly = True
        Me.curGUVBruttoBetriebe.Round1000 = False
        Me.curGUVBruttoBetriebe.ShowErrorMsg = True
        Me.curGUVBruttoBetriebe.ShowZeroValue = False
        Me.curGUVBruttoBetriebe.Size = New System.Drawing.Size(80, 25)
        Me.curGUVBruttoBetriebe.TabIndex = 22
        Me.curGUVBruttoBetriebe.TabStop = False
        '
        'suffixBruttoBeitragBHV
        '
        Me.suffixBruttoBeitragBHV.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.suffixBruttoBeitragBHV.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixBruttoBeitragBHV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        'pg00Modell
        '
        Me.pg00Modell.Controls.Add(Me.GenGroupBox8)
        Me.pg00Modell.Controls.Add(Me.grpModell3)
        Me.pg00Modell.Controls.Add(Me.grpModell2)

    End Sub


End Class
