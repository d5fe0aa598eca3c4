Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(606, 57)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR12.TabIndex = 49
        Me.GenLabelEUR12.Text = "€"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(500, 57)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR11.TabIndex = 48
        Me.GenLabelEUR11.Text = "€"
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(394, 57)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR10.TabIndex = 47
        Me.GenLabelEUR10.Text = "€"
        '
        'curRechenweg3_VS_GS
        '
        Me.curRechenweg3_VS_GS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_GS.EditValue = ""
        Me.curRechenweg3_VS_GS.Fehlermeldung = Nothing
        Me.curRechenweg3_VS_GS.HideValueByDisabling = False
        Me.curRechenweg3_VS_GS.IsError = False
        Me.curRechenweg3_VS_GS.IsPflichtfeld = False
        Me.curRechenweg3_VS_GS.IsReadOnly = True
        Me.curRechenweg3_VS_GS.KillValueByDisabling = True
        Me.curRechenweg3_VS_GS.Location = New System.Drawing.Point(832, 212)
        Me.curRechenweg3_VS_GS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg3_VS_GS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_VS_GS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_GS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_VS_GS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_VS_GS.Name = "curRechenweg3_VS_GS"
        Me.curRechenweg3_VS_GS.NullByDisabled = True
        Me.curRechenweg3_VS_GS.NumericFormat = "n2"
        Me.curRechenweg3_VS_GS.Precision = 2
        Me.curRechenweg3_VS_GS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_VS_GS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_VS_GS.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_GS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_GS.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_VS_GS.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_VS_GS.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_VS_GS.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_VS_GS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_GS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_GS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_GS.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_VS_GS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_VS_GS.Properties.AutoHeight = False
        Me.curRechenweg3_VS_GS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg3_VS_GS.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_VS_GS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_GS.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_VS_GS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_VS_GS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_VS_GS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_VS_GS.Properties.ReadOnly = True
        Me.curRechenweg3_VS_GS.Round1000 = False
        Me.curRechenweg3_VS_GS.ShowErrorMsg = True
        Me.curRechenweg3_VS_GS.ShowZeroValue = False
        Me.curRechenweg3_VS_GS.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_VS_GS.TabIndex = 46
        Me.curRechenweg3_VS_GS.TabStop = False
        '
        'curRechenweg3_NB_WeTerrorBU
        '
        Me.curRechenweg3_NB_WeTerrorBU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_WeTerrorBU.EditValue = ""
        Me.curRechenweg3_NB_WeTerrorBU.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_WeTerrorBU.HideValueByDisabling = False
        Me.curRechenweg3_NB_WeTerrorBU.IsError = False
        Me.curRechenweg3_NB_WeTerrorBU.IsPflichtfeld = False
        Me.curRechenweg3_NB_WeTerrorBU.IsReadOnly = True
        Me.curRechenweg3_NB_WeTerrorBU.KillValueByDisabling = True
        Me.curRechenweg3_NB_WeTerrorBU.Location = New System.Drawing.Point(832, 180)
        Me.curRechenweg3_NB_WeTerrorBU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg3_NB_WeTerrorBU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_WeTerrorBU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_WeTerrorBU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_WeTerrorBU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_WeTerrorBU.Name = "curRechenweg3_NB_WeTerrorBU"
        Me.curRechenweg3_NB_WeTerrorBU.NullByDisabled = True
        Me.curRechenweg3_NB_WeTerrorBU.NumericFormat = "n2"
        Me.curRechenweg3_NB_WeTerrorBU.Precision = 2
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_WeTerrorBU.Properties.AutoHeight = False
        Me.curRechenweg3_NB_WeTerrorBU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg3_NB_WeTerrorBU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_WeTerrorBU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_WeTerrorBU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_WeTerrorBU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_WeTerrorBU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_WeTerrorBU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_WeTerrorBU.Properties.ReadOnly = True
        Me.curRechenweg3_NB_WeTerrorBU.Round1000 = False
        Me.curRechenweg3_NB_WeTerrorBU.ShowErrorMsg = True
        Me.curRechenweg3_NB_WeTerrorBU.ShowZeroValue = False
        Me.curRechenweg3_NB_WeTerrorBU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_WeTerrorBU.TabIndex = 45
        Me.curRechenweg3_NB_WeTerrorBU.TabStop = False
        '
        'curRechenweg3_NB_FE_WeTerrorBU
        '
        Me.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_FE_WeTerrorBU.EditValue = ""
        Me.curRechenweg3_NB_FE_WeTerrorBU.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_FE_WeTerrorBU.HideValueByDisabling = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.IsError = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.IsPflichtfeld = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.IsReadOnly = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.KillValueByDisabling = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Location = New System.Drawing.Point(302, 180)
        Me.curRechenweg3_NB_FE_WeTerrorBU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB_FE_WeTerrorBU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_FE_WeTerrorBU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_FE_WeTerrorBU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_FE_WeTerrorBU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_FE_WeTerrorBU.Name = "curRechenweg3_NB_FE_WeTerrorBU"
        Me.curRechenweg3_NB_FE_WeTerrorBU.NullByDisabled = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.NumericFormat = "n2"
        Me.curRechenweg3_NB_FE_WeTerrorBU.Precision = 2
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.AutoHeight = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.Properties.ReadOnly = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.Round1000 = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.ShowErrorMsg = True
        Me.curRechenweg3_NB_FE_WeTerrorBU.ShowZeroValue = False
        Me.curRechenweg3_NB_FE_WeTerrorBU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_FE_WeTerrorBU.TabIndex = 44
        Me.curRechenweg3_NB_FE_WeTerrorBU.TabStop = False
        '
        'lblRechenweg3_NB_FE_WeTerrorBU
        '
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg3_NB_FE_WeTerrorBU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Location = New System.Drawing.Point(12, 185)
        Me.lblRechenweg3_NB_FE_WeTerrorBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg3_NB_FE_WeTerrorBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Name = "lblRechenweg3_NB_FE_WeTerrorBU"
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Size = New System.Drawing.Size(262, 14)
        Me.lblRechenweg3_NB_FE_WeTerrorBU.TabIndex = 43
        Me.lblRechenweg3_NB_FE_WeTerrorBU.Text = "Jahresnettobeitrag Einschluss Terror (BU)"
        '
        'curRechenweg3_NB_WeTerror
        '
        Me.curRechenweg3_NB_WeTerror.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_WeTerror.EditValue = ""
        Me.curRechenweg3_NB_WeTerror.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_WeTerror.HideValueByDisabling = False
        Me.curRechenweg3_NB_WeTerror.IsError = False
        Me.curRechenweg3_NB_WeTerror.IsPflichtfeld = False
        Me.curRechenweg3_NB_WeTerror.IsReadOnly = True
        Me.curRechenweg3_NB_WeTerror.KillValueByDisabling = True
        Me.curRechenweg3_NB_WeTerror.Location = New System.Drawing.Point(832, 148)
        Me.curRechenweg3_NB_WeTerror.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg3_NB_WeTerror.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_WeTerror.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_WeTerror.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_WeTerror.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_WeTerror.Name = "curRechenweg3_NB_WeTerror"
        Me.curRechenweg3_NB_WeTerror.NullByDisabled = True
        Me.curRechenweg3_NB_WeTerror.NumericFormat = "n2"
        Me.curRechenweg3_NB_WeTerror.Precision = 2
        Me.curRechenweg3_NB_WeTerror.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerror.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_WeTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_WeTerror.Properties.AutoHeight = False
        Me.curRechenweg3_NB_WeTerror.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg3_NB_WeTerror.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_WeTerror.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_WeTerror.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_WeTerror.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_WeTerror.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_WeTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_WeTerror.Properties.ReadOnly = True
        Me.curRechenweg3_NB_WeTerror.Round1000 = False
        Me.curRechenweg3_NB_WeTerror.ShowErrorMsg = True
        Me.curRechenweg3_NB_WeTerror.ShowZeroValue = False
        Me.curRechenweg3_NB_WeTerror.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_WeTerror.TabIndex = 42
        Me.curRechenweg3_NB_WeTerror.TabStop = False
        '
        'curRechenweg3_NB_FE_WeTerror
        '
        Me.curRechenweg3_NB_FE_WeTerror.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_FE_WeTerror.EditValue = ""
        Me.curRechenweg3_NB_FE_WeTerror.Fehlermeldung = Nothing
        Me.curRechenweg3_NB_FE_WeTerror.HideValueByDisabling = False
        Me.curRechenweg3_NB_FE_WeTerror.IsError = False
        Me.curRechenweg3_NB_FE_WeTerror.IsPflichtfeld = False
        Me.curRechenweg3_NB_FE_WeTerror.IsReadOnly = True
        Me.curRechenweg3_NB_FE_WeTerror.KillValueByDisabling = True
        Me.curRechenweg3_NB_FE_WeTerror.Location = New System.Drawing.Point(302, 148)
        Me.curRechenweg3_NB_FE_WeTerror.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_NB_FE_WeTerror.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_NB_FE_WeTerror.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_NB_FE_WeTerror.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_NB_FE_WeTerror.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_NB_FE_WeTerror.Name = "curRechenweg3_NB_FE_WeTerror"
        Me.curRechenweg3_NB_FE_WeTerror.NullByDisabled = True
        Me.curRechenweg3_NB_FE_WeTerror.NumericFormat = "n2"
        Me.curRechenweg3_NB_FE_WeTerror.Precision = 2
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg3_NB_FE_WeTerror.Properties.AutoHeight = False
        Me.curRechenweg3_NB_FE_WeTerror.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg3_NB_FE_WeTerror.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg3_NB_FE_WeTerror.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_FE_WeTerror.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg3_NB_FE_WeTerror.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg3_NB_FE_WeTerror.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg3_NB_FE_WeTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg3_NB_FE_WeTerror.Properties.ReadOnly = True
        Me.curRechenweg3_NB_FE_WeTerror.Round1000 = False
        Me.curRechenweg3_NB_FE_WeTerror.ShowErrorMsg = True
        Me.curRechenweg3_NB_FE_WeTerror.ShowZeroValue = False
        Me.curRechenweg3_NB_FE_WeTerror.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg3_NB_FE_WeTerror.TabIndex = 41
        Me.curRechenweg3_NB_FE_WeTerror.TabStop = False
        '
        'lblRechenweg3_NB_FE_WeTerror
        '
        Me.lblRechenweg3_NB_FE_WeTerror.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg3_NB_FE_WeTerror.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg3_NB_FE_WeTerror.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg3_NB_FE_WeTerror.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg3_NB_FE_WeTerror.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg3_NB_FE_WeTerror.Location = New System.Drawing.Point(12, 153)
        Me.lblRechenweg3_NB_FE_WeTerror.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg3_NB_FE_WeTerror.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg3_NB_FE_WeTerror.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg3_NB_FE_WeTerror.Name = "lblRechenweg3_NB_FE_WeTerror"
        Me.lblRechenweg3_NB_FE_WeTerror.Size = New System.Drawing.Size(231, 14)
        Me.lblRechenweg3_NB_FE_WeTerror.TabIndex = 40
        Me.lblRechenweg3_NB_FE_WeTerror.Text = "Jahresnettobeitrag Einschluss Terror"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(832, 32)
        Me.LabelControl29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl29.TabIndex = 39
        Me.LabelControl29.Text = "Gesamt"
        '
        'curRechenweg3_VS_GL
        '
        Me.curRechenweg3_VS_GL.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_GL.EditValue = ""
        Me.curRechenweg3_VS_GL.Fehlermeldung = Nothing
        Me.curRechenweg3_VS_GL.HideValueByDisabling = False
        Me.curRechenweg3_VS_GL.IsError = False
        Me.curRechenweg3_VS_GL.IsPflichtfeld = False
        Me.curRechenweg3_VS_GL.IsReadOnly = True
        Me.curRechenweg3_VS_GL.KillValueByDisabling = True
        Me.curRechenweg3_VS_GL.Location = New System.Drawing.Point(726, 212)
        Me.curRechenweg3_VS_GL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg3_VS_GL.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg3_VS_GL.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg3_VS_GL.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg3_VS_GL.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg3_VS_GL.Name = "curRechenweg3_VS_GL"
        Me.curRechenweg3_VS_GL.NullByDisabled = True
        Me.curRechenweg3_VS_GL.NumericFormat = "n2"
        Me.curRechenweg3_VS_GL.Precision = 2
        Me.curRechenweg3_VS_GL.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg3_VS_GL.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg3_VS_GL.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg3_VS_GL.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg3_VS_GL.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg3_VS_GL.Properties.Appearance.Options.UseFont = True
    End Sub

End Class
