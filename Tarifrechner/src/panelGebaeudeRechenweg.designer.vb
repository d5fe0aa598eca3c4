Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Location = New System.Drawing.Point(435, 545)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR37.TabIndex = 593
        Me.GenLabelEUR37.Text = "€"
        '
        'curCalc_TNL_MVFE
        '
        Me.curCalc_TNL_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_MVFE.EditValue = ""
        Me.curCalc_TNL_MVFE.Fehlermeldung = Nothing
        Me.curCalc_TNL_MVFE.HideValueByDisabling = False
        Me.curCalc_TNL_MVFE.IsError = False
        Me.curCalc_TNL_MVFE.IsPflichtfeld = False
        Me.curCalc_TNL_MVFE.IsReadOnly = True
        Me.curCalc_TNL_MVFE.KillValueByDisabling = True
        Me.curCalc_TNL_MVFE.Location = New System.Drawing.Point(340, 539)
        Me.curCalc_TNL_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_TNL_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_TNL_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_TNL_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_TNL_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_TNL_MVFE.Name = "curCalc_TNL_MVFE"
        Me.curCalc_TNL_MVFE.NullByDisabled = True
        Me.curCalc_TNL_MVFE.NumericFormat = "n2"
        Me.curCalc_TNL_MVFE.Precision = 2
        Me.curCalc_TNL_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_TNL_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_TNL_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_TNL_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_TNL_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_TNL_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_TNL_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_TNL_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_TNL_MVFE.Properties.AutoHeight = False
        Me.curCalc_TNL_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_TNL_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_TNL_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_TNL_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_TNL_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_TNL_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_TNL_MVFE.Properties.ReadOnly = True
        Me.curCalc_TNL_MVFE.Round1000 = False
        Me.curCalc_TNL_MVFE.ShowErrorMsg = True
        Me.curCalc_TNL_MVFE.ShowZeroValue = False
        Me.curCalc_TNL_MVFE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_TNL_MVFE.TabIndex = 592
        Me.curCalc_TNL_MVFE.TabStop = False
        '
        'GenLabel38
        '
        Me.GenLabel38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel38.Location = New System.Drawing.Point(12, 545)
        Me.GenLabel38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel38.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel38.Name = "GenLabel38"
        Me.GenLabel38.Size = New System.Drawing.Size(250, 14)
        Me.GenLabel38.TabIndex = 591
        Me.GenLabel38.Text = "Tarifnachlass (im Beitrag berücksichtigt)"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(675, 509)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR38.TabIndex = 590
        Me.GenLabelEUR38.Text = "€"
        '
        'curCalc_JBBeitrag_MVST
        '
        Me.curCalc_JBBeitrag_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVST.EditValue = ""
        Me.curCalc_JBBeitrag_MVST.Fehlermeldung = Nothing
        Me.curCalc_JBBeitrag_MVST.HideValueByDisabling = False
        Me.curCalc_JBBeitrag_MVST.IsError = False
        Me.curCalc_JBBeitrag_MVST.IsPflichtfeld = False
        Me.curCalc_JBBeitrag_MVST.IsReadOnly = True
        Me.curCalc_JBBeitrag_MVST.KillValueByDisabling = True
        Me.curCalc_JBBeitrag_MVST.Location = New System.Drawing.Point(580, 503)
        Me.curCalc_JBBeitrag_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JBBeitrag_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JBBeitrag_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JBBeitrag_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JBBeitrag_MVST.Name = "curCalc_JBBeitrag_MVST"
        Me.curCalc_JBBeitrag_MVST.NullByDisabled = True
        Me.curCalc_JBBeitrag_MVST.NumericFormat = "n2"
        Me.curCalc_JBBeitrag_MVST.Precision = 2
        Me.curCalc_JBBeitrag_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVST.Properties.AutoHeight = False
        Me.curCalc_JBBeitrag_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_JBBeitrag_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JBBeitrag_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JBBeitrag_MVST.Properties.ReadOnly = True
        Me.curCalc_JBBeitrag_MVST.Round1000 = False
        Me.curCalc_JBBeitrag_MVST.ShowErrorMsg = True
        Me.curCalc_JBBeitrag_MVST.ShowZeroValue = False
        Me.curCalc_JBBeitrag_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JBBeitrag_MVST.TabIndex = 589
        Me.curCalc_JBBeitrag_MVST.TabStop = False
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(555, 509)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR39.TabIndex = 588
        Me.GenLabelEUR39.Text = "€"
        '
        'curCalc_JBBeitrag_MVLW
        '
        Me.curCalc_JBBeitrag_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVLW.EditValue = ""
        Me.curCalc_JBBeitrag_MVLW.Fehlermeldung = Nothing
        Me.curCalc_JBBeitrag_MVLW.HideValueByDisabling = False
        Me.curCalc_JBBeitrag_MVLW.IsError = False
        Me.curCalc_JBBeitrag_MVLW.IsPflichtfeld = False
        Me.curCalc_JBBeitrag_MVLW.IsReadOnly = True
        Me.curCalc_JBBeitrag_MVLW.KillValueByDisabling = True
        Me.curCalc_JBBeitrag_MVLW.Location = New System.Drawing.Point(460, 503)
        Me.curCalc_JBBeitrag_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JBBeitrag_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JBBeitrag_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JBBeitrag_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JBBeitrag_MVLW.Name = "curCalc_JBBeitrag_MVLW"
        Me.curCalc_JBBeitrag_MVLW.NullByDisabled = True
        Me.curCalc_JBBeitrag_MVLW.NumericFormat = "n2"
        Me.curCalc_JBBeitrag_MVLW.Precision = 2
        Me.curCalc_JBBeitrag_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVLW.Properties.AutoHeight = False
        Me.curCalc_JBBeitrag_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_JBBeitrag_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JBBeitrag_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JBBeitrag_MVLW.Properties.ReadOnly = True
        Me.curCalc_JBBeitrag_MVLW.Round1000 = False
        Me.curCalc_JBBeitrag_MVLW.ShowErrorMsg = True
        Me.curCalc_JBBeitrag_MVLW.ShowZeroValue = False
        Me.curCalc_JBBeitrag_MVLW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JBBeitrag_MVLW.TabIndex = 587
        Me.curCalc_JBBeitrag_MVLW.TabStop = False
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(435, 509)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR40.TabIndex = 586
        Me.GenLabelEUR40.Text = "€"
        '
        'curCalc_JBBeitrag_MVFE
        '
        Me.curCalc_JBBeitrag_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVFE.EditValue = ""
        Me.curCalc_JBBeitrag_MVFE.Fehlermeldung = Nothing
        Me.curCalc_JBBeitrag_MVFE.HideValueByDisabling = False
        Me.curCalc_JBBeitrag_MVFE.IsError = False
        Me.curCalc_JBBeitrag_MVFE.IsPflichtfeld = False
        Me.curCalc_JBBeitrag_MVFE.IsReadOnly = True
        Me.curCalc_JBBeitrag_MVFE.KillValueByDisabling = True
        Me.curCalc_JBBeitrag_MVFE.Location = New System.Drawing.Point(340, 503)
        Me.curCalc_JBBeitrag_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JBBeitrag_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JBBeitrag_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JBBeitrag_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JBBeitrag_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JBBeitrag_MVFE.Name = "curCalc_JBBeitrag_MVFE"
        Me.curCalc_JBBeitrag_MVFE.NullByDisabled = True
        Me.curCalc_JBBeitrag_MVFE.NumericFormat = "n2"
        Me.curCalc_JBBeitrag_MVFE.Precision = 2
        Me.curCalc_JBBeitrag_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JBBeitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JBBeitrag_MVFE.Properties.AutoHeight = False
        Me.curCalc_JBBeitrag_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_JBBeitrag_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JBBeitrag_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JBBeitrag_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JBBeitrag_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JBBeitrag_MVFE.Properties.ReadOnly = True
        Me.curCalc_JBBeitrag_MVFE.Round1000 = False
        Me.curCalc_JBBeitrag_MVFE.ShowErrorMsg = True
        Me.curCalc_JBBeitrag_MVFE.ShowZeroValue = False
        Me.curCalc_JBBeitrag_MVFE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JBBeitrag_MVFE.TabIndex = 585
        Me.curCalc_JBBeitrag_MVFE.TabStop = False
        '
        'GenLabel39
        '
        Me.GenLabel39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel39.Location = New System.Drawing.Point(12, 509)
        Me.GenLabel39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel39.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel39.Name = "GenLabel39"
        Me.GenLabel39.Size = New System.Drawing.Size(131, 14)
        Me.GenLabel39.TabIndex = 584
        Me.GenLabel39.Text = "Jahresbruttobeitrag"
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR41.Location = New System.Drawing.Point(675, 477)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR41.TabIndex = 583
        Me.GenLabelEUR41.Text = "€"
        '
        'curCalc_VersSt_MVST
        '
        Me.curCalc_VersSt_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_MVST.EditValue = ""
        Me.curCalc_VersSt_MVST.Fehlermeldung = Nothing
        Me.curCalc_VersSt_MVST.HideValueByDisabling = False
        Me.curCalc_VersSt_MVST.IsError = False
        Me.curCalc_VersSt_MVST.IsPflichtfeld = False
        Me.curCalc_VersSt_MVST.IsReadOnly = True
        Me.curCalc_VersSt_MVST.KillValueByDisabling = True
        Me.curCalc_VersSt_MVST.Location = New System.Drawing.Point(580, 471)
        Me.curCalc_VersSt_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_VersSt_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_VersSt_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_VersSt_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_VersSt_MVST.Name = "curCalc_VersSt_MVST"
        Me.curCalc_VersSt_MVST.NullByDisabled = True
        Me.curCalc_VersSt_MVST.NumericFormat = "n2"
        Me.curCalc_VersSt_MVST.Precision = 2
        Me.curCalc_VersSt_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_VersSt_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_VersSt_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_VersSt_MVST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_VersSt_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_VersSt_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_VersSt_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_MVST.Properties.AutoHeight = False
        Me.curCalc_VersSt_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_VersSt_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_VersSt_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_VersSt_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_VersSt_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_VersSt_MVST.Properties.ReadOnly = True
        Me.curCalc_VersSt_MVST.Round1000 = False
        Me.curCalc_VersSt_MVST.ShowErrorMsg = True
        Me.curCalc_VersSt_MVST.ShowZeroValue = False
        Me.curCalc_VersSt_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_VersSt_MVST.TabIndex = 582
        Me.curCalc_VersSt_MVST.TabStop = False
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR42.Location = New System.Drawing.Point(555, 477)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR42.TabIndex = 581
        Me.GenLabelEUR42.Text = "€"
        '
        'curCalc_VersSt_MVLW
        '
        Me.curCalc_VersSt_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_MVLW.EditValue = ""
        Me.curCalc_VersSt_MVLW.Fehlermeldung = Nothing
        Me.curCalc_VersSt_MVLW.HideValueByDisabling = False
        Me.curCalc_VersSt_MVLW.IsError = False
        Me.curCalc_VersSt_MVLW.IsPflichtfeld = False
        Me.curCalc_VersSt_MVLW.IsReadOnly = True
        Me.curCalc_VersSt_MVLW.KillValueByDisabling = True
        Me.curCalc_VersSt_MVLW.Location = New System.Drawing.Point(460, 471)
        Me.curCalc_VersSt_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_VersSt_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_VersSt_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_VersSt_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_VersSt_MVLW.Name = "curCalc_VersSt_MVLW"
        Me.curCalc_VersSt_MVLW.NullByDisabled = True
        Me.curCalc_VersSt_MVLW.NumericFormat = "n2"
        Me.curCalc_VersSt_MVLW.Precision = 2

    End Sub
End Class
