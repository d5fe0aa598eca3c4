Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.Options.UseFont = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.Options.UseForeColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.Options.UseTextOptions = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBauhelferNettoeinmalbeitrag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBauhelferNettoeinmalbeitrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferNettoeinmalbeitrag.Properties.AutoHeight = False
        Me.curBauhelferNettoeinmalbeitrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBauhelferNettoeinmalbeitrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBauhelferNettoeinmalbeitrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBauhelferNettoeinmalbeitrag.Properties.ReadOnly = True
        Me.curBauhelferNettoeinmalbeitrag.Round1000 = False
        Me.curBauhelferNettoeinmalbeitrag.ShowErrorMsg = True
        Me.curBauhelferNettoeinmalbeitrag.ShowZeroValue = False
        Me.curBauhelferNettoeinmalbeitrag.Size = New System.Drawing.Size(80, 25)
        Me.curBauhelferNettoeinmalbeitrag.TabIndex = 37
        Me.curBauhelferNettoeinmalbeitrag.TabStop = False
        '
        'GenLabelEUR59
        '
        Me.GenLabelEUR59.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR59.Location = New System.Drawing.Point(315, 196)
        Me.GenLabelEUR59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR59.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR59.Name = "GenLabelEUR59"
        Me.GenLabelEUR59.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR59.TabIndex = 38
        Me.GenLabelEUR59.Text = "€"
        '
        'GenLabel37
        '
        Me.GenLabel37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel37.Location = New System.Drawing.Point(17, 148)
        Me.GenLabel37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel37.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel37.Name = "GenLabel37"
        Me.GenLabel37.Size = New System.Drawing.Size(100, 14)
        Me.GenLabel37.TabIndex = 30
        Me.GenLabel37.Text = "Sondernachlass"
        '
        'perBauhelferSondernachlass
        '
        Me.perBauhelferSondernachlass.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBauhelferSondernachlass.EditValue = ""
        Me.perBauhelferSondernachlass.Fehlermeldung = Nothing
        Me.perBauhelferSondernachlass.HideValueByDisabling = False
        Me.perBauhelferSondernachlass.IsError = False
        Me.perBauhelferSondernachlass.IsPflichtfeld = False
        Me.perBauhelferSondernachlass.IsReadOnly = False
        Me.perBauhelferSondernachlass.KillValueByDisabling = True
        Me.perBauhelferSondernachlass.Location = New System.Drawing.Point(231, 144)
        Me.perBauhelferSondernachlass.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perBauhelferSondernachlass.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perBauhelferSondernachlass.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBauhelferSondernachlass.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perBauhelferSondernachlass.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 99 ein!"
        Me.perBauhelferSondernachlass.Name = "perBauhelferSondernachlass"
        Me.perBauhelferSondernachlass.NullByDisabled = True
        Me.perBauhelferSondernachlass.NumericFormat = "n0"
        Me.perBauhelferSondernachlass.Precision = 0
        Me.perBauhelferSondernachlass.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perBauhelferSondernachlass.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferSondernachlass.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferSondernachlass.Properties.Appearance.Options.UseFont = True
        Me.perBauhelferSondernachlass.Properties.Appearance.Options.UseForeColor = True
        Me.perBauhelferSondernachlass.Properties.Appearance.Options.UseTextOptions = True
        Me.perBauhelferSondernachlass.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perBauhelferSondernachlass.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perBauhelferSondernachlass.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.Options.UseFont = True
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perBauhelferSondernachlass.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perBauhelferSondernachlass.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perBauhelferSondernachlass.Properties.AutoHeight = False
        Me.perBauhelferSondernachlass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perBauhelferSondernachlass.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perBauhelferSondernachlass.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perBauhelferSondernachlass.Round1000 = False
        Me.perBauhelferSondernachlass.ShowErrorMsg = True
        Me.perBauhelferSondernachlass.ShowZeroValue = False
        Me.perBauhelferSondernachlass.Size = New System.Drawing.Size(80, 25)
        Me.perBauhelferSondernachlass.TabIndex = 31
        '
        'GenLabelEUR61
        '
        Me.GenLabelEUR61.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR61.Location = New System.Drawing.Point(315, 148)
        Me.GenLabelEUR61.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR61.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR61.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR61.Name = "GenLabelEUR61"
        Me.GenLabelEUR61.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR61.TabIndex = 32
        Me.GenLabelEUR61.Text = "%"
        '
        'GenLabel38
        '
        Me.GenLabel38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel38.Location = New System.Drawing.Point(17, 116)
        Me.GenLabel38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel38.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel38.Name = "GenLabel38"
        Me.GenLabel38.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel38.TabIndex = 27
        Me.GenLabel38.Text = "Risikozuschlag"
        '
        'perBauhelferRisikozuschlag
        '
        Me.perBauhelferRisikozuschlag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBauhelferRisikozuschlag.EditValue = ""
        Me.perBauhelferRisikozuschlag.Fehlermeldung = Nothing
        Me.perBauhelferRisikozuschlag.HideValueByDisabling = False
        Me.perBauhelferRisikozuschlag.IsError = False
        Me.perBauhelferRisikozuschlag.IsPflichtfeld = False
        Me.perBauhelferRisikozuschlag.IsReadOnly = False
        Me.perBauhelferRisikozuschlag.KillValueByDisabling = True
        Me.perBauhelferRisikozuschlag.Location = New System.Drawing.Point(231, 112)
        Me.perBauhelferRisikozuschlag.Margin = New System.Windows.Forms.Padding(10, 20, 4, 3)
        Me.perBauhelferRisikozuschlag.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.perBauhelferRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perBauhelferRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perBauhelferRisikozuschlag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem 1 und 999 ein!"
        Me.perBauhelferRisikozuschlag.Name = "perBauhelferRisikozuschlag"
        Me.perBauhelferRisikozuschlag.NullByDisabled = True
        Me.perBauhelferRisikozuschlag.NumericFormat = "n0"
        Me.perBauhelferRisikozuschlag.Precision = 0
        Me.perBauhelferRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perBauhelferRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perBauhelferRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perBauhelferRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perBauhelferRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perBauhelferRisikozuschlag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perBauhelferRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perBauhelferRisikozuschlag.Properties.AutoHeight = False
        Me.perBauhelferRisikozuschlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perBauhelferRisikozuschlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perBauhelferRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perBauhelferRisikozuschlag.Round1000 = False
        Me.perBauhelferRisikozuschlag.ShowErrorMsg = True
        Me.perBauhelferRisikozuschlag.ShowZeroValue = False
        Me.perBauhelferRisikozuschlag.Size = New System.Drawing.Size(80, 25)
        Me.perBauhelferRisikozuschlag.TabIndex = 28
        '
        'GenLabelEUR62
        '
        Me.GenLabelEUR62.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR62.Location = New System.Drawing.Point(315, 116)
        Me.GenLabelEUR62.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR62.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR62.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR62.Name = "GenLabelEUR62"
        Me.GenLabelEUR62.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR62.TabIndex = 29
        Me.GenLabelEUR62.Text = "%"
        '
        'GenLabel39
        '
        Me.GenLabel39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel39.Location = New System.Drawing.Point(17, 68)
        Me.GenLabel39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel39.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel39.Name = "GenLabel39"
        Me.GenLabel39.Size = New System.Drawing.Size(97, 14)
        Me.GenLabel39.TabIndex = 24
        Me.GenLabel39.Text = "Beitragssumme"
        '
        'curBauhelferBeitragssumme
        '
        Me.curBauhelferBeitragssumme.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferBeitragssumme.EditValue = ""
        Me.curBauhelferBeitragssumme.Fehlermeldung = Nothing
        Me.curBauhelferBeitragssumme.HideValueByDisabling = False
        Me.curBauhelferBeitragssumme.IsError = False
        Me.curBauhelferBeitragssumme.IsPflichtfeld = False
        Me.curBauhelferBeitragssumme.IsReadOnly = True
        Me.curBauhelferBeitragssumme.KillValueByDisabling = True
        Me.curBauhelferBeitragssumme.Location = New System.Drawing.Point(231, 64)
        Me.curBauhelferBeitragssumme.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBauhelferBeitragssumme.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBauhelferBeitragssumme.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBauhelferBeitragssumme.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBauhelferBeitragssumme.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBauhelferBeitragssumme.Name = "curBauhelferBeitragssumme"
        Me.curBauhelferBeitragssumme.NullByDisabled = True
        Me.curBauhelferBeitragssumme.NumericFormat = "n2"
        Me.curBauhelferBeitragssumme.Precision = 2
        Me.curBauhelferBeitragssumme.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBauhelferBeitragssumme.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBeitragssumme.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBeitragssumme.Properties.Appearance.Options.UseFont = True
        Me.curBauhelferBeitragssumme.Properties.Appearance.Options.UseForeColor = True
        Me.curBauhelferBeitragssumme.Properties.Appearance.Options.UseTextOptions = True
        Me.curBauhelferBeitragssumme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curBauhelferBeitragssumme.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBauhelferBeitragssumme.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBauhelferBeitragssumme.Properties.AutoHeight = False
        Me.curBauhelferBeitragssumme.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBauhelferBeitragssumme.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBauhelferBeitragssumme.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBauhelferBeitragssumme.Properties.ReadOnly = True
        Me.curBauhelferBeitragssumme.Round1000 = False
        Me.curBauhelferBeitragssumme.ShowErrorMsg = True
        Me.curBauhelferBeitragssumme.ShowZeroValue = False
        Me.curBauhelferBeitragssumme.Size = New System.Drawing.Size(80, 25)
        Me.curBauhelferBeitragssumme.TabIndex = 25
        Me.curBauhelferBeitragssumme.TabStop = False
        '
        'GenLabelEUR63
        '
        Me.GenLabelEUR63.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR63.Location = New System.Drawing.Point(315, 68)
        Me.GenLabelEUR63.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR63.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR63.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR63.Name = "GenLabelEUR63"
        Me.GenLabelEUR63.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR63.TabIndex = 26
        Me.GenLabelEUR63.Text = "€"
        '
        'GenLabel40
        '
        Me.GenLabel40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel40.Location = New System.Drawing.Point(17, 36)
        Me.GenLabel40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel40.Margin = New System.Windows.Forms.Padding(10, 8, 3, 8)
        Me.GenLabel40.Name = "GenLabel40"
        Me.GenLabel40.Size = New System.Drawing.Size(154, 14)
        Me.GenLabel40.TabIndex = 0
        Me.GenLabel40.Text = "Gesamtanzahl Personen"
        '
        'intBauhelferAnzahl
        '
        Me.intBauhelferAnzahl.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intBauhelferAnzahl.EditValue = ""
        Me.intBauhelferAnzahl.Fehlermeldung = Nothing
        Me.intBauhelferAnzahl.HideValueByDisabling = False
        Me.intBauhelferAnzahl.IsError = False
        Me.intBauhelferAnzahl.IsPflichtfeld = False
        Me.intBauhelferAnzahl.IsReadOnly = True
        Me.intBauhelferAnzahl.KillValueByDisabling = True
        Me.intBauhelferAnzahl.Location = New System.Drawing.Point(231, 32)
        Me.intBauhelferAnzahl.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.intBauhelferAnzahl.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.intBauhelferAnzahl.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intBauhelferAnzahl.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.intBauhelferAnzahl.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.intBauhelferAnzahl.Name = "intBauhelferAnzahl"
        Me.intBauhelferAnzahl.NullByDisabled = True
        Me.intBauhelferAnzahl.NumericFormat = "n0"
        Me.intBauhelferAnzahl.Precision = 0
        Me.intBauhelferAnzahl.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.intBauhelferAnzahl.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intBauhelferAnzahl.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.intBauhelferAnzahl.Properties.Appearance.Options.UseFont = True
        Me.intBauhelferAnzahl.Properties.Appearance.Options.UseForeColor = True
        Me.intBauhelferAnzahl.Properties.Appearance.Options.UseTextOptions = True
        Me.intBauhelferAnzahl.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.intBauhelferAnzahl.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.Options.UseFont = True
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.intBauhelferAnzahl.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.Options.UseFont = True
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.intBauhelferAnzahl.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.intBauhelferAnzahl.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.intBauhelferAnzahl.Properties.AutoHeight = False
        Me.intBauhelferAnzahl.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.intBauhelferAnzahl.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.intBauhelferAnzahl.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.intBauhelferAnzahl.Properties.ReadOnly = True
        Me.intBauhelferAnzahl.Round1000 = False
        Me.intBauhelferAnzahl.ShowErrorMsg = True
        Me.intBauhelferAnzahl.ShowZeroValue = False
        Me.intBauhelferAnzahl.Size = New System.Drawing.Size(80, 25)
        Me.intBauhelferAnzahl.TabIndex = 22
        Me.intBauhelferAnzahl.TabStop = False
        '
        'grpBauhelfer01
        '
        Me.grpBauhelfer01.AktivesPanel = True
        Me.grpBauhelfer01.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBauhelfer01.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpBauhelfer01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer01.Appearance.Options.UseBackColor = True
        Me.grpBauhelfer01.Appearance.Options.UseBorderColor = True
        Me.grpBauhelfer01.Appearance.Options.UseFont = True
        Me.grpBauhelfer01.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBauhelfer01.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpBauhelfer01.AppearanceCaption.Options.UseFont = True
        Me.grpBauhelfer01.AppearanceCaption.Options.UseForeColor = True
        Me.grpBauhelfer01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBauhelfer01.Controls.Add(Me.hinweisBauhelfer)
        Me.grpBauhelfer01.Label = "Versicherte Risiken"
        Me.grpBauhelfer01.Location = New System.Drawing.Point(5, 5)
        Me.grpBauhelfer01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBauhelfer01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBauhelfer01.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer01.Name = "grpBauhelfer01"
        Me.grpBauhelfer01.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer01.Size = New System.Drawing.Size(510, 74)
        Me.grpBauhelfer01.TabIndex = 0
        '
        'hinweisBauhelfer
        '
        Me.hinweisBauhelfer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.hinweisBauhelfer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.hinweisBauhelfer.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.hinweisBauhelfer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.hinweisBauhelfer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweisBauhelfer.Location = New System.Drawing.Point(17, 36)
        Me.hinweisBauhelfer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.hinweisBauhelfer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.hinweisBauhelfer.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.hinweisBauhelfer.Name = "hinweisBauhelfer"
        Me.hinweisBauhelfer.Size = New System.Drawing.Size(454, 32)
        Me.hinweisBauhelfer.TabIndex = 0
        Me.hinweisBauhelfer.Text = "Bitte erfassen Sie die maximale Anzahl der am Bau tätigen Personen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Es " & _
            "müssen mindestens drei Personen versichert werden."
        '
        'grpBauhelfer02
        '
        Me.grpBauhelfer02.AktivesPanel = True
        Me.grpBauhelfer02.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBauhelfer02.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpBauhelfer02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBauhelfer02.Appearance.Options.UseBackColor = True
        Me.grpBauhelfer02.Appearance.Options.UseBorderColor = True
        Me.grpBauhelfer02.Appearance.Options.UseFont = True
        Me.grpBauhelfer02.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBauhelfer02.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpBauhelfer02.AppearanceCaption.Options.UseFont = True
        Me.grpBauhelfer02.AppearanceCaption.Options.UseForeColor = True
        Me.grpBauhelfer02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBauhelfer02.Controls.Add(Me.GenLabel28)
        Me.grpBauhelfer02.Controls.Add(Me.curBauhelferJahresbrutto)
        Me.grpBauhelfer02.Controls.Add(Me.GenLabelEUR21)
        Me.grpBauhelfer02.Label = "Bruttoeinmalbeitrag"
        Me.grpBauhelfer02.Location = New System.Drawing.Point(525, 5)
        Me.grpBauhelfer02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBauhelfer02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBauhelfer02.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer02.Name = "grpBauhelfer02"
        Me.grpBauhelfer02.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBauhelfer02.Size = New System.Drawing.Size(459, 74)
        Me.grpBauhelfer02.TabIndex = 1
        '
        'GenLabel28
        '
        Me.GenLabel28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class
