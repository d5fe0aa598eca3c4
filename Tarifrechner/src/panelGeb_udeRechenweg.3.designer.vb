Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.curCalc_DNL_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_DNL_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_MVST.Properties.AutoHeight = False
        Me.curCalc_DNL_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_DNL_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_DNL_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_DNL_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_DNL_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_DNL_MVST.Properties.ReadOnly = True
        Me.curCalc_DNL_MVST.Round1000 = False
        Me.curCalc_DNL_MVST.ShowErrorMsg = True
        Me.curCalc_DNL_MVST.ShowZeroValue = False
        Me.curCalc_DNL_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_DNL_MVST.TabIndex = 568
        Me.curCalc_DNL_MVST.TabStop = False
        '
        'GenLabelEUR49
        '
        Me.GenLabelEUR49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR49.Location = New System.Drawing.Point(555, 373)
        Me.GenLabelEUR49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR49.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR49.Name = "GenLabelEUR49"
        Me.GenLabelEUR49.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR49.TabIndex = 567
        Me.GenLabelEUR49.Text = "€"
        '
        'curCalc_DNL_MVLW
        '
        Me.curCalc_DNL_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_MVLW.EditValue = ""
        Me.curCalc_DNL_MVLW.Fehlermeldung = Nothing
        Me.curCalc_DNL_MVLW.HideValueByDisabling = False
        Me.curCalc_DNL_MVLW.IsError = False
        Me.curCalc_DNL_MVLW.IsPflichtfeld = False
        Me.curCalc_DNL_MVLW.IsReadOnly = True
        Me.curCalc_DNL_MVLW.KillValueByDisabling = True
        Me.curCalc_DNL_MVLW.Location = New System.Drawing.Point(460, 367)
        Me.curCalc_DNL_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_DNL_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_DNL_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_DNL_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_DNL_MVLW.Name = "curCalc_DNL_MVLW"
        Me.curCalc_DNL_MVLW.NullByDisabled = True
        Me.curCalc_DNL_MVLW.NumericFormat = "n2"
        Me.curCalc_DNL_MVLW.Precision = 2
        Me.curCalc_DNL_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_DNL_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_DNL_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_DNL_MVLW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_DNL_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_DNL_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_DNL_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_MVLW.Properties.AutoHeight = False
        Me.curCalc_DNL_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_DNL_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_DNL_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_DNL_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_DNL_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_DNL_MVLW.Properties.ReadOnly = True
        Me.curCalc_DNL_MVLW.Round1000 = False
        Me.curCalc_DNL_MVLW.ShowErrorMsg = True
        Me.curCalc_DNL_MVLW.ShowZeroValue = False
        Me.curCalc_DNL_MVLW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_DNL_MVLW.TabIndex = 566
        Me.curCalc_DNL_MVLW.TabStop = False
        '
        'GenLabelEUR50
        '
        Me.GenLabelEUR50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR50.Location = New System.Drawing.Point(435, 373)
        Me.GenLabelEUR50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR50.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR50.Name = "GenLabelEUR50"
        Me.GenLabelEUR50.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR50.TabIndex = 565
        Me.GenLabelEUR50.Text = "€"
        '
        'curCalc_DNL_MVFE
        '
        Me.curCalc_DNL_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_MVFE.EditValue = ""
        Me.curCalc_DNL_MVFE.Fehlermeldung = Nothing
        Me.curCalc_DNL_MVFE.HideValueByDisabling = False
        Me.curCalc_DNL_MVFE.IsError = False
        Me.curCalc_DNL_MVFE.IsPflichtfeld = False
        Me.curCalc_DNL_MVFE.IsReadOnly = True
        Me.curCalc_DNL_MVFE.KillValueByDisabling = True
        Me.curCalc_DNL_MVFE.Location = New System.Drawing.Point(340, 367)
        Me.curCalc_DNL_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_DNL_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_DNL_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_DNL_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_DNL_MVFE.Name = "curCalc_DNL_MVFE"
        Me.curCalc_DNL_MVFE.NullByDisabled = True
        Me.curCalc_DNL_MVFE.NumericFormat = "n2"
        Me.curCalc_DNL_MVFE.Precision = 2
        Me.curCalc_DNL_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_DNL_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_DNL_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_DNL_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_DNL_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_DNL_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_DNL_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_DNL_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_DNL_MVFE.Properties.AutoHeight = False
        Me.curCalc_DNL_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_DNL_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_DNL_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_DNL_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_DNL_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_DNL_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_DNL_MVFE.Properties.ReadOnly = True
        Me.curCalc_DNL_MVFE.Round1000 = False
        Me.curCalc_DNL_MVFE.ShowErrorMsg = True
        Me.curCalc_DNL_MVFE.ShowZeroValue = False
        Me.curCalc_DNL_MVFE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_DNL_MVFE.TabIndex = 564
        Me.curCalc_DNL_MVFE.TabStop = False
        '
        'GenLabel42
        '
        Me.GenLabel42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel42.Location = New System.Drawing.Point(12, 373)
        Me.GenLabel42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel42.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel42.Name = "GenLabel42"
        Me.GenLabel42.Size = New System.Drawing.Size(110, 14)
        Me.GenLabel42.TabIndex = 563
        Me.GenLabel42.Text = "./. Dauernachlass"
        '
        'GenLabelEUR51
        '
        Me.GenLabelEUR51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR51.Location = New System.Drawing.Point(675, 341)
        Me.GenLabelEUR51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR51.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR51.Name = "GenLabelEUR51"
        Me.GenLabelEUR51.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR51.TabIndex = 562
        Me.GenLabelEUR51.Text = "€"
        '
        'curCalc_ZS1_MVST
        '
        Me.curCalc_ZS1_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVST.EditValue = ""
        Me.curCalc_ZS1_MVST.Fehlermeldung = Nothing
        Me.curCalc_ZS1_MVST.HideValueByDisabling = False
        Me.curCalc_ZS1_MVST.IsError = False
        Me.curCalc_ZS1_MVST.IsPflichtfeld = False
        Me.curCalc_ZS1_MVST.IsReadOnly = True
        Me.curCalc_ZS1_MVST.KillValueByDisabling = True
        Me.curCalc_ZS1_MVST.Location = New System.Drawing.Point(580, 335)
        Me.curCalc_ZS1_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_MVST.Name = "curCalc_ZS1_MVST"
        Me.curCalc_ZS1_MVST.NullByDisabled = True
        Me.curCalc_ZS1_MVST.NumericFormat = "n2"
        Me.curCalc_ZS1_MVST.Precision = 2
        Me.curCalc_ZS1_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_MVST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVST.Properties.AutoHeight = False
        Me.curCalc_ZS1_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_MVST.Properties.ReadOnly = True
        Me.curCalc_ZS1_MVST.Round1000 = False
        Me.curCalc_ZS1_MVST.ShowErrorMsg = True
        Me.curCalc_ZS1_MVST.ShowZeroValue = False
        Me.curCalc_ZS1_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_MVST.TabIndex = 561
        Me.curCalc_ZS1_MVST.TabStop = False
        '
        'GenLabelEUR52
        '
        Me.GenLabelEUR52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR52.Location = New System.Drawing.Point(555, 341)
        Me.GenLabelEUR52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR52.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR52.Name = "GenLabelEUR52"
        Me.GenLabelEUR52.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR52.TabIndex = 560
        Me.GenLabelEUR52.Text = "€"
        '
        'curCalc_ZS1_MVLW
        '
        Me.curCalc_ZS1_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVLW.EditValue = ""
        Me.curCalc_ZS1_MVLW.Fehlermeldung = Nothing
        Me.curCalc_ZS1_MVLW.HideValueByDisabling = False
        Me.curCalc_ZS1_MVLW.IsError = False
        Me.curCalc_ZS1_MVLW.IsPflichtfeld = False
        Me.curCalc_ZS1_MVLW.IsReadOnly = True
        Me.curCalc_ZS1_MVLW.KillValueByDisabling = True
        Me.curCalc_ZS1_MVLW.Location = New System.Drawing.Point(460, 335)
        Me.curCalc_ZS1_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_MVLW.Name = "curCalc_ZS1_MVLW"
        Me.curCalc_ZS1_MVLW.NullByDisabled = True
        Me.curCalc_ZS1_MVLW.NumericFormat = "n2"
        Me.curCalc_ZS1_MVLW.Precision = 2
        Me.curCalc_ZS1_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_MVLW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVLW.Properties.AutoHeight = False
        Me.curCalc_ZS1_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_MVLW.Properties.ReadOnly = True
        Me.curCalc_ZS1_MVLW.Round1000 = False
        Me.curCalc_ZS1_MVLW.ShowErrorMsg = True
        Me.curCalc_ZS1_MVLW.ShowZeroValue = False
        Me.curCalc_ZS1_MVLW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_MVLW.TabIndex = 559
        Me.curCalc_ZS1_MVLW.TabStop = False
        '
        'GenLabelEUR53
        '
        Me.GenLabelEUR53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR53.Location = New System.Drawing.Point(435, 341)
        Me.GenLabelEUR53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR53.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR53.Name = "GenLabelEUR53"
        Me.GenLabelEUR53.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR53.TabIndex = 558
        Me.GenLabelEUR53.Text = "€"
        '
        'curCalc_ZS1_MVFE
        '
        Me.curCalc_ZS1_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVFE.EditValue = ""
        Me.curCalc_ZS1_MVFE.Fehlermeldung = Nothing
        Me.curCalc_ZS1_MVFE.HideValueByDisabling = False
        Me.curCalc_ZS1_MVFE.IsError = False
        Me.curCalc_ZS1_MVFE.IsPflichtfeld = False
        Me.curCalc_ZS1_MVFE.IsReadOnly = True
        Me.curCalc_ZS1_MVFE.KillValueByDisabling = True
        Me.curCalc_ZS1_MVFE.Location = New System.Drawing.Point(340, 335)
        Me.curCalc_ZS1_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_MVFE.Name = "curCalc_ZS1_MVFE"
        Me.curCalc_ZS1_MVFE.NullByDisabled = True
        Me.curCalc_ZS1_MVFE.NumericFormat = "n2"
        Me.curCalc_ZS1_MVFE.Precision = 2
        Me.curCalc_ZS1_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_MVFE.Properties.AutoHeight = False
        Me.curCalc_ZS1_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_MVFE.Properties.ReadOnly = True
        Me.curCalc_ZS1_MVFE.Round1000 = False
        Me.curCalc_ZS1_MVFE.ShowErrorMsg = True
        Me.curCalc_ZS1_MVFE.ShowZeroValue = False
        Me.curCalc_ZS1_MVFE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_MVFE.TabIndex = 557
        Me.curCalc_ZS1_MVFE.TabStop = False
        '
        'GenLabel43
        '
        Me.GenLabel43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel43.Location = New System.Drawing.Point(12, 341)
        Me.GenLabel43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel43.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel43.Name = "GenLabel43"
        Me.GenLabel43.Size = New System.Drawing.Size(104, 14)
        Me.GenLabel43.TabIndex = 556
        Me.GenLabel43.Text = "Zwischensumme"
        '
        'GenLabelEUR54
        '
        Me.GenLabelEUR54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class
