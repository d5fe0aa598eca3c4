Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeRechenweg))
        '
        'GenLabel72
        '
        Me.GenLabel72.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel72.Name = "GenLabel72"
        Me.GenLabel72.Size = New System.Drawing.Size(295, 14)
        Me.GenLabel72.TabIndex = 461
        Me.GenLabel72.Text = "Grundbeitragssatz"
        '
        'bsCalc_GBS_MVFE
        '
        Me.bsCalc_GBS_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVFE.EditValue = ""
        Me.bsCalc_GBS_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_GBS_MVFE.HideValueByDisabling = False
        Me.bsCalc_GBS_MVFE.IsError = False
        Me.bsCalc_GBS_MVFE.IsPflichtfeld = False
        Me.bsCalc_GBS_MVFE.IsReadOnly = True
        Me.bsCalc_GBS_MVFE.KillValueByDisabling = True
        Me.bsCalc_GBS_MVFE.Location = New System.Drawing.Point(340, 47)
        Me.bsCalc_GBS_MVFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_MVFE.Name = "bsCalc_GBS_MVFE"
        Me.bsCalc_GBS_MVFE.NullByDisabled = True
        Me.bsCalc_GBS_MVFE.NumericFormat = "n5"
        Me.bsCalc_GBS_MVFE.Precision = 5
        Me.bsCalc_GBS_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_MVFE.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVFE.Properties.AutoHeight = False
        Me.bsCalc_GBS_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_MVFE.Properties.ReadOnly = True
        Me.bsCalc_GBS_MVFE.Round1000 = False
        Me.bsCalc_GBS_MVFE.ShowErrorMsg = True
        Me.bsCalc_GBS_MVFE.ShowZeroValue = False
        Me.bsCalc_GBS_MVFE.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_MVFE.TabIndex = 463
        Me.bsCalc_GBS_MVFE.TabStop = False
        '
        'GenLabel73
        '
        Me.GenLabel73.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel73.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel73.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel73.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel73.Location = New System.Drawing.Point(644, 52)
        Me.GenLabel73.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel73.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel73.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel73.Name = "GenLabel73"
        Me.GenLabel73.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel73.TabIndex = 470
        Me.GenLabel73.Text = "‰"
        '
        'bsCalc_GBS_MVST
        '
        Me.bsCalc_GBS_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVST.EditValue = ""
        Me.bsCalc_GBS_MVST.Fehlermeldung = Nothing
        Me.bsCalc_GBS_MVST.HideValueByDisabling = False
        Me.bsCalc_GBS_MVST.IsError = False
        Me.bsCalc_GBS_MVST.IsPflichtfeld = False
        Me.bsCalc_GBS_MVST.IsReadOnly = True
        Me.bsCalc_GBS_MVST.KillValueByDisabling = True
        Me.bsCalc_GBS_MVST.Location = New System.Drawing.Point(580, 47)
        Me.bsCalc_GBS_MVST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_MVST.Name = "bsCalc_GBS_MVST"
        Me.bsCalc_GBS_MVST.NullByDisabled = True
        Me.bsCalc_GBS_MVST.NumericFormat = "n5"
        Me.bsCalc_GBS_MVST.Precision = 5
        Me.bsCalc_GBS_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.bsCalc_GBS_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_MVST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVST.Properties.AutoHeight = False
        Me.bsCalc_GBS_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_MVST.Properties.ReadOnly = True
        Me.bsCalc_GBS_MVST.Round1000 = False
        Me.bsCalc_GBS_MVST.ShowErrorMsg = True
        Me.bsCalc_GBS_MVST.ShowZeroValue = False
        Me.bsCalc_GBS_MVST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_MVST.TabIndex = 469
        Me.bsCalc_GBS_MVST.TabStop = False
        '
        'GenLabel74
        '
        Me.GenLabel74.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel74.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel74.Location = New System.Drawing.Point(404, 52)
        Me.GenLabel74.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel74.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel74.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel74.Name = "GenLabel74"
        Me.GenLabel74.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel74.TabIndex = 464
        Me.GenLabel74.Text = "‰"
        '
        'GenLabel75
        '
        Me.GenLabel75.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel75.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel75.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel75.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel75.Location = New System.Drawing.Point(524, 52)
        Me.GenLabel75.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel75.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel75.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel75.Name = "GenLabel75"
        Me.GenLabel75.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel75.TabIndex = 467
        Me.GenLabel75.Text = "‰"
        '
        'bsCalc_GBS_MVLW
        '
        Me.bsCalc_GBS_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVLW.EditValue = ""
        Me.bsCalc_GBS_MVLW.Fehlermeldung = Nothing
        Me.bsCalc_GBS_MVLW.HideValueByDisabling = False
        Me.bsCalc_GBS_MVLW.IsError = False
        Me.bsCalc_GBS_MVLW.IsPflichtfeld = False
        Me.bsCalc_GBS_MVLW.IsReadOnly = True
        Me.bsCalc_GBS_MVLW.KillValueByDisabling = True
        Me.bsCalc_GBS_MVLW.Location = New System.Drawing.Point(460, 47)
        Me.bsCalc_GBS_MVLW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_MVLW.Name = "bsCalc_GBS_MVLW"
        Me.bsCalc_GBS_MVLW.NullByDisabled = True
        Me.bsCalc_GBS_MVLW.NumericFormat = "n5"
        Me.bsCalc_GBS_MVLW.Precision = 5
        Me.bsCalc_GBS_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_MVLW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_MVLW.Properties.AutoHeight = False
        Me.bsCalc_GBS_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_MVLW.Properties.ReadOnly = True
        Me.bsCalc_GBS_MVLW.Round1000 = False
        Me.bsCalc_GBS_MVLW.ShowErrorMsg = True
        Me.bsCalc_GBS_MVLW.ShowZeroValue = False
        Me.bsCalc_GBS_MVLW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_MVLW.TabIndex = 466
        Me.bsCalc_GBS_MVLW.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 460
        Me.PictureBox1.TabStop = False
        '
        'GenLabel76
        '
        Me.GenLabel76.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel76.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel76.Location = New System.Drawing.Point(580, 27)
        Me.GenLabel76.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel76.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel76.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel76.Name = "GenLabel76"
        Me.GenLabel76.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel76.TabIndex = 5
        Me.GenLabel76.Text = "ST"
        Me.GenLabel76.ToolTip = "Sturm"
        Me.GenLabel76.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel77
        '
        Me.GenLabel77.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel77.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel77.Location = New System.Drawing.Point(460, 27)
        Me.GenLabel77.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel77.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel77.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel77.Name = "GenLabel77"
        Me.GenLabel77.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel77.TabIndex = 4
        Me.GenLabel77.Text = "LW"
        Me.GenLabel77.ToolTip = "Leitungswasser"
        Me.GenLabel77.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel78
        '
        Me.GenLabel78.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel78.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel78.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel78.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel78.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel78.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel78.Name = "GenLabel78"
        Me.GenLabel78.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel78.TabIndex = 1
        Me.GenLabel78.Text = "FE"
        Me.GenLabel78.ToolTip = "Feuer"
        Me.GenLabel78.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'grp01Gebaeude
        '
        Me.grp01Gebaeude.AktivesPanel = False
        Me.grp01Gebaeude.Appearance.BackColor = Global.Tarifrechner.My.Resources.globalLayout.BACKGROUND_COLOR
        Me.grp01Gebaeude.Appearance.BorderColor = Global.Tarifrechner.My.Resources.globalLayout.BORDER_COLOR
        Me.grp01Gebaeude.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Gebaeude.Appearance.Options.UseBackColor = True
        Me.grp01Gebaeude.Appearance.Options.UseBorderColor = True
        Me.grp01Gebaeude.Appearance.Options.UseFont = True
        Me.grp01Gebaeude.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Gebaeude.AppearanceCaption.ForeColor = Global.Tarifrechner.My.Resources.globalLayout.SELECTED_COLOR
        Me.grp01Gebaeude.AppearanceCaption.Options.UseFont = True
        Me.grp01Gebaeude.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Gebaeude.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR66)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JNBeitrag_Terror)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel1)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_TNLp_GG)
        Me.grp01Gebaeude.Controls.Add(Me.perCalc_TNL_ST)
        Me.grp01Gebaeude.Controls.Add(Me.perCalc_TNL_LW)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_Abw_ST)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_Abw_F)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_Abw_LW)
        Me.grp01Gebaeude.Controls.Add(Me.perCalc_TNL_FE)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR32)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_TNL_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR33)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_TNL_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR34)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_TNL_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_TNL_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR23)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JBBeitrag_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR24)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JBBeitrag_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR25)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JBBeitrag_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_JBBeitrag_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR26)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_VersSt_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR27)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_VersSt_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR28)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_VersSt_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_VersSt_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR29)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JNBeitrag_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR30)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JNBeitrag_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR31)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_JNBeitrag_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_JNBeitrag_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR17)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_DNL_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR18)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_DNL_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR19)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_DNL_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_DNL_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR20)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS3_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR21)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS3_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR22)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS3_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZS3y_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR14)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_KNL_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR15)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_KNL_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR16)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_KNL_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_KNL_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR11)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS2_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR12)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS2_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR13)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS2_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZS2y_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR8)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ErhEnt_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR9)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ErhEnt_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR10)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ErhEnt_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ErhEnt_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR5)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS1_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR6)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS1_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR7)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_ZS1_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZS1y_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR1)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_Beitrag442_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_Beitrag442_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR3)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_Beitrag441_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_Beitrag441_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR4)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_Beitrag_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR2)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_Beitrag_LW)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabelEUR43)
        Me.grp01Gebaeude.Controls.Add(Me.curCalc_Beitrag_FE)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_Beitrag_GG)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_BBS_GG)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BBS_FE)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel20)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BBS_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel21)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel22)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BBS_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZusGef_GG)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZusGef_FE)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel15)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZusGef_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel17)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZS2_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel14)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZS2_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel16)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZS2_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_SBNL_GG)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel10)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_SBNL_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel12)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_SBNL_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_ZS1_GG)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZS1_FE)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel6)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZS1_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel7)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel8)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_ZS1_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_BesGef_GG)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BesGef_FE)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel2)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BesGef_ST)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel3)
        Me.grp01Gebaeude.Controls.Add(Me.GenLabel4)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_BesGef_LW)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_GBS_GG)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_GBS_ST)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_GBS_FE)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_GBS_ST)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_GBS_F)
        Me.grp01Gebaeude.Controls.Add(Me.unitCalc_GBS_LW)
        Me.grp01Gebaeude.Controls.Add(Me.bsCalc_GBS_LW)
        Me.grp01Gebaeude.Controls.Add(Me.PictureBox4)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_3_ST)
        Me.grp01Gebaeude.Controls.Add(Me.LabelControl44)
        Me.grp01Gebaeude.Controls.Add(Me.lblCalc_3_F)
        Me.grp01Gebaeude.FireScrollEventOnMouseWheel = True
        Me.grp01Gebaeude.Label = "Gebündelte Gebäudeversicherung"
        Me.grp01Gebaeude.Location = New System.Drawing.Point(0, 0)
        Me.grp01Gebaeude.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Gebaeude.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Gebaeude.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Gebaeude.Name = "grp01Gebaeude"
        Me.grp01Gebaeude.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Gebaeude.Size = New System.Drawing.Size(910, 771)
        Me.grp01Gebaeude.TabIndex = 0
        Me.grp01Gebaeude.UseDisabledStatePainter = False
        '
        'GenLabelEUR66
        '
        Me.GenLabelEUR66.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR66.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR66.Location = New System.Drawing.Point(435, 601)
        Me.GenLabelEUR66.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR66.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR66.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR66.Name = "GenLabelEUR66"
        Me.GenLabelEUR66.Size = New System.Drawing.Size(8, 16)
    End Sub

End Class
