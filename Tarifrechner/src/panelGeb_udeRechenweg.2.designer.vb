Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(12, 441)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(291, 14)
        Me.GenLabel5.TabIndex = 617
        Me.GenLabel5.Text = "Jahresnettobeitrag Wiedereinschluss Terror"
        '
        'GenLabel48
        '
        Me.GenLabel48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel48.Location = New System.Drawing.Point(12, 211)
        Me.GenLabel48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel48.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel48.Name = "GenLabel48"
        Me.GenLabel48.Size = New System.Drawing.Size(224, 14)
        Me.GenLabel48.TabIndex = 610
        Me.GenLabel48.Text = "./. Nachlass für überjährige Haftzeit"
        '
        'bsCalc_NLHZ_MVFE
        '
        Me.bsCalc_NLHZ_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVFE.EditValue = ""
        Me.bsCalc_NLHZ_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_NLHZ_MVFE.HideValueByDisabling = False
        Me.bsCalc_NLHZ_MVFE.IsError = False
        Me.bsCalc_NLHZ_MVFE.IsPflichtfeld = False
        Me.bsCalc_NLHZ_MVFE.IsReadOnly = True
        Me.bsCalc_NLHZ_MVFE.KillValueByDisabling = True
        Me.bsCalc_NLHZ_MVFE.Location = New System.Drawing.Point(340, 207)
        Me.bsCalc_NLHZ_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_NLHZ_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_NLHZ_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_NLHZ_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_NLHZ_MVFE.Name = "bsCalc_NLHZ_MVFE"
        Me.bsCalc_NLHZ_MVFE.NullByDisabled = True
        Me.bsCalc_NLHZ_MVFE.NumericFormat = "n5"
        Me.bsCalc_NLHZ_MVFE.Precision = 5
        Me.bsCalc_NLHZ_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVFE.Properties.AutoHeight = False
        Me.bsCalc_NLHZ_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_NLHZ_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_NLHZ_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_NLHZ_MVFE.Properties.ReadOnly = True
        Me.bsCalc_NLHZ_MVFE.Round1000 = False
        Me.bsCalc_NLHZ_MVFE.ShowErrorMsg = True
        Me.bsCalc_NLHZ_MVFE.ShowZeroValue = False
        Me.bsCalc_NLHZ_MVFE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_NLHZ_MVFE.TabIndex = 611
        Me.bsCalc_NLHZ_MVFE.TabStop = False
        '
        'GenLabel49
        '
        Me.GenLabel49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel49.Location = New System.Drawing.Point(644, 212)
        Me.GenLabel49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel49.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel49.Name = "GenLabel49"
        Me.GenLabel49.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel49.TabIndex = 616
        Me.GenLabel49.Text = "‰"
        '
        'bsCalc_NLHZ_MVST
        '
        Me.bsCalc_NLHZ_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVST.EditValue = ""
        Me.bsCalc_NLHZ_MVST.Fehlermeldung = Nothing
        Me.bsCalc_NLHZ_MVST.HideValueByDisabling = False
        Me.bsCalc_NLHZ_MVST.IsError = False
        Me.bsCalc_NLHZ_MVST.IsPflichtfeld = False
        Me.bsCalc_NLHZ_MVST.IsReadOnly = True
        Me.bsCalc_NLHZ_MVST.KillValueByDisabling = True
        Me.bsCalc_NLHZ_MVST.Location = New System.Drawing.Point(580, 207)
        Me.bsCalc_NLHZ_MVST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_NLHZ_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_NLHZ_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_NLHZ_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_NLHZ_MVST.Name = "bsCalc_NLHZ_MVST"
        Me.bsCalc_NLHZ_MVST.NullByDisabled = True
        Me.bsCalc_NLHZ_MVST.NumericFormat = "n5"
        Me.bsCalc_NLHZ_MVST.Precision = 5
        Me.bsCalc_NLHZ_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVST.Properties.AutoHeight = False
        Me.bsCalc_NLHZ_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_NLHZ_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_NLHZ_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_NLHZ_MVST.Properties.ReadOnly = True
        Me.bsCalc_NLHZ_MVST.Round1000 = False
        Me.bsCalc_NLHZ_MVST.ShowErrorMsg = True
        Me.bsCalc_NLHZ_MVST.ShowZeroValue = False
        Me.bsCalc_NLHZ_MVST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_NLHZ_MVST.TabIndex = 615
        Me.bsCalc_NLHZ_MVST.TabStop = False
        '
        'GenLabel58
        '
        Me.GenLabel58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel58.Location = New System.Drawing.Point(404, 212)
        Me.GenLabel58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel58.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel58.Name = "GenLabel58"
        Me.GenLabel58.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel58.TabIndex = 612
        Me.GenLabel58.Text = "‰"
        '
        'GenLabel59
        '
        Me.GenLabel59.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel59.Location = New System.Drawing.Point(524, 212)
        Me.GenLabel59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel59.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel59.Name = "GenLabel59"
        Me.GenLabel59.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel59.TabIndex = 614
        Me.GenLabel59.Text = "‰"
        '
        'bsCalc_NLHZ_MVLW
        '
        Me.bsCalc_NLHZ_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVLW.EditValue = ""
        Me.bsCalc_NLHZ_MVLW.Fehlermeldung = Nothing
        Me.bsCalc_NLHZ_MVLW.HideValueByDisabling = False
        Me.bsCalc_NLHZ_MVLW.IsError = False
        Me.bsCalc_NLHZ_MVLW.IsPflichtfeld = False
        Me.bsCalc_NLHZ_MVLW.IsReadOnly = True
        Me.bsCalc_NLHZ_MVLW.KillValueByDisabling = True
        Me.bsCalc_NLHZ_MVLW.Location = New System.Drawing.Point(460, 207)
        Me.bsCalc_NLHZ_MVLW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_NLHZ_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_NLHZ_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_NLHZ_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_NLHZ_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_NLHZ_MVLW.Name = "bsCalc_NLHZ_MVLW"
        Me.bsCalc_NLHZ_MVLW.NullByDisabled = True
        Me.bsCalc_NLHZ_MVLW.NumericFormat = "n5"
        Me.bsCalc_NLHZ_MVLW.Precision = 5
        Me.bsCalc_NLHZ_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_NLHZ_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_NLHZ_MVLW.Properties.AutoHeight = False
        Me.bsCalc_NLHZ_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_NLHZ_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_NLHZ_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_NLHZ_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_NLHZ_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_NLHZ_MVLW.Properties.ReadOnly = True
        Me.bsCalc_NLHZ_MVLW.Round1000 = False
        Me.bsCalc_NLHZ_MVLW.ShowErrorMsg = True
        Me.bsCalc_NLHZ_MVLW.ShowZeroValue = False
        Me.bsCalc_NLHZ_MVLW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_NLHZ_MVLW.TabIndex = 613
        Me.bsCalc_NLHZ_MVLW.TabStop = False
        '
        'bsCalc_ZS2_MVFE
        '
        Me.bsCalc_ZS2_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_MVFE.EditValue = ""
        Me.bsCalc_ZS2_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_ZS2_MVFE.HideValueByDisabling = False
        Me.bsCalc_ZS2_MVFE.IsError = False
        Me.bsCalc_ZS2_MVFE.IsPflichtfeld = False
        Me.bsCalc_ZS2_MVFE.IsReadOnly = True
        Me.bsCalc_ZS2_MVFE.KillValueByDisabling = True
        Me.bsCalc_ZS2_MVFE.Location = New System.Drawing.Point(340, 175)
        Me.bsCalc_ZS2_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS2_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS2_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS2_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS2_MVFE.Name = "bsCalc_ZS2_MVFE"
        Me.bsCalc_ZS2_MVFE.NullByDisabled = True
        Me.bsCalc_ZS2_MVFE.NumericFormat = "n5"
        Me.bsCalc_ZS2_MVFE.Precision = 5
        Me.bsCalc_ZS2_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_MVFE.Properties.AutoHeight = False
        Me.bsCalc_ZS2_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZS2_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZS2_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZS2_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZS2_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZS2_MVFE.Properties.ReadOnly = True
        Me.bsCalc_ZS2_MVFE.Round1000 = False
        Me.bsCalc_ZS2_MVFE.ShowErrorMsg = True
        Me.bsCalc_ZS2_MVFE.ShowZeroValue = False
        Me.bsCalc_ZS2_MVFE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZS2_MVFE.TabIndex = 606
        Me.bsCalc_ZS2_MVFE.TabStop = False
        '
        'GenLabel45
        '
        Me.GenLabel45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel45.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel45.Location = New System.Drawing.Point(12, 179)
        Me.GenLabel45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel45.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel45.Name = "GenLabel45"
        Me.GenLabel45.Size = New System.Drawing.Size(202, 14)
        Me.GenLabel45.TabIndex = 605
        Me.GenLabel45.Text = "Zwischensumme"
        '
        'GenLabel46
        '
        Me.GenLabel46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel46.Location = New System.Drawing.Point(644, 180)
        Me.GenLabel46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel46.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel46.Name = "GenLabel46"
        Me.GenLabel46.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel46.TabIndex = 609
        Me.GenLabel46.Text = "‰"
        '
        'bsCalc_ZS2_MVST
        '
        Me.bsCalc_ZS2_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_MVST.EditValue = ""
        Me.bsCalc_ZS2_MVST.Fehlermeldung = Nothing
        Me.bsCalc_ZS2_MVST.HideValueByDisabling = False
        Me.bsCalc_ZS2_MVST.IsError = False
        Me.bsCalc_ZS2_MVST.IsPflichtfeld = False
        Me.bsCalc_ZS2_MVST.IsReadOnly = True
        Me.bsCalc_ZS2_MVST.KillValueByDisabling = True
        Me.bsCalc_ZS2_MVST.Location = New System.Drawing.Point(580, 175)
        Me.bsCalc_ZS2_MVST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ZS2_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ZS2_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ZS2_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ZS2_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ZS2_MVST.Name = "bsCalc_ZS2_MVST"
        Me.bsCalc_ZS2_MVST.NullByDisabled = True
        Me.bsCalc_ZS2_MVST.NumericFormat = "n5"
        Me.bsCalc_ZS2_MVST.Precision = 5
        Me.bsCalc_ZS2_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ZS2_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_ZS2_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_ZS2_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ZS2_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_ZS2_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ZS2_MVST.Properties.AutoHeight = False
        Me.bsCalc_ZS2_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_ZS2_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ZS2_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_MVST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ZS2_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ZS2_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ZS2_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ZS2_MVST.Properties.ReadOnly = True
        Me.bsCalc_ZS2_MVST.Round1000 = False
        Me.bsCalc_ZS2_MVST.ShowErrorMsg = True
        Me.bsCalc_ZS2_MVST.ShowZeroValue = False
        Me.bsCalc_ZS2_MVST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ZS2_MVST.TabIndex = 608
        Me.bsCalc_ZS2_MVST.TabStop = False
        '
        'GenLabel47
        '
        Me.GenLabel47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel47.Location = New System.Drawing.Point(404, 180)
        Me.GenLabel47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel47.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel47.Name = "GenLabel47"
        Me.GenLabel47.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel47.TabIndex = 607
        Me.GenLabel47.Text = "‰"
        '
        'curCalc_KNL_MVFE
        '
        Me.curCalc_KNL_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVFE.EditValue = ""
        Me.curCalc_KNL_MVFE.Fehlermeldung = Nothing
        Me.curCalc_KNL_MVFE.HideValueByDisabling = False
        Me.curCalc_KNL_MVFE.IsError = False
        Me.curCalc_KNL_MVFE.IsPflichtfeld = False
        Me.curCalc_KNL_MVFE.IsReadOnly = True
        Me.curCalc_KNL_MVFE.KillValueByDisabling = True
        Me.curCalc_KNL_MVFE.Location = New System.Drawing.Point(340, 303)
        Me.curCalc_KNL_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_MVFE.Name = "curCalc_KNL_MVFE"
        Me.curCalc_KNL_MVFE.NullByDisabled = True
        Me.curCalc_KNL_MVFE.NumericFormat = "n2"
        Me.curCalc_KNL_MVFE.Precision = 2
        Me.curCalc_KNL_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    End Sub

End Class
