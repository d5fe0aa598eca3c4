Partial Class dlgJuwelierVorräte
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GenLabelEUR45 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit2 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR46 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit3 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR47 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit4 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR48 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit5 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR49 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit6 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR50 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit7 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR51 = New Tarifrechner.genLabelEUR
        Me.GenNumericEdit8 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.GenLabel21 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_9 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.GenLabel20 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_8 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.GenLabel19 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_7 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.GenLabel18 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_6 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.GenLabel17 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_5 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.GenLabel16 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_4 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.GenLabel14 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_3 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.GenLabel13 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_2 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.GenLabel12 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_1 = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU2 = New Tarifrechner.genLabel
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.cmdCancel = New Tarifrechner.genCommandPrioA
        Me.cmdOK = New Tarifrechner.genCommandPrioA
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.GenLabel3 = New Tarifrechner.genLabel
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GenLabelEUR45
        '
        Me.GenLabelEUR45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR45.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR45.Location = New System.Drawing.Point(527, 329)
        Me.GenLabelEUR45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR45.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR45.Name = "GenLabelEUR45"
        Me.GenLabelEUR45.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR45.TabIndex = 82
        Me.GenLabelEUR45.Text = "Behälter"
        '
        'GenNumericEdit2
        '
        Me.GenNumericEdit2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.EditValue = ""
        Me.GenNumericEdit2.Fehlermeldung = Nothing
        Me.GenNumericEdit2.HideValueByDisabling = True
        Me.GenNumericEdit2.IsError = False
        Me.GenNumericEdit2.IsPflichtfeld = False
        Me.GenNumericEdit2.IsReadOnly = False
        Me.GenNumericEdit2.KillValueByDisabling = False
        Me.GenNumericEdit2.Location = New System.Drawing.Point(463, 324)
        Me.GenNumericEdit2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit2.Name = "GenNumericEdit2"
        Me.GenNumericEdit2.NullByDisabled = True
        Me.GenNumericEdit2.NumericFormat = "n0"
        Me.GenNumericEdit2.Precision = 0
        Me.GenNumericEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AutoHeight = False
        Me.GenNumericEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit2.Round1000 = False
        Me.GenNumericEdit2.ShowErrorMsg = True
        Me.GenNumericEdit2.ShowZeroValue = False
        Me.GenNumericEdit2.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit2.TabIndex = 81
        Me.GenNumericEdit2.Tag = "Save"
        '
        'GenLabelEUR46
        '
        Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR46.Location = New System.Drawing.Point(527, 260)
        Me.GenLabelEUR46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR46.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR46.Name = "GenLabelEUR46"
        Me.GenLabelEUR46.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR46.TabIndex = 77
        Me.GenLabelEUR46.Text = "Behälter"
        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.EditValue = ""
        Me.GenNumericEdit3.Fehlermeldung = Nothing
        Me.GenNumericEdit3.HideValueByDisabling = True
        Me.GenNumericEdit3.IsError = False
        Me.GenNumericEdit3.IsPflichtfeld = False
        Me.GenNumericEdit3.IsReadOnly = False
        Me.GenNumericEdit3.KillValueByDisabling = False
        Me.GenNumericEdit3.Location = New System.Drawing.Point(463, 255)
        Me.GenNumericEdit3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit3.Name = "GenNumericEdit3"
        Me.GenNumericEdit3.NullByDisabled = True
        Me.GenNumericEdit3.NumericFormat = "n0"
        Me.GenNumericEdit3.Precision = 0
        Me.GenNumericEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AutoHeight = False
        Me.GenNumericEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit3.TabIndex = 76
        Me.GenNumericEdit3.Tag = "Save"
        '
        'GenLabelEUR47
        '
        Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR47.Location = New System.Drawing.Point(527, 227)
        Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR47.Name = "GenLabelEUR47"
        Me.GenLabelEUR47.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR47.TabIndex = 72
        Me.GenLabelEUR47.Text = "Behälter"
        '
        'GenNumericEdit4
        '
        Me.GenNumericEdit4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit4.EditValue = ""
        Me.GenNumericEdit4.Fehlermeldung = Nothing
        Me.GenNumericEdit4.HideValueByDisabling = True
        Me.GenNumericEdit4.IsError = False
        Me.GenNumericEdit4.IsPflichtfeld = False
        Me.GenNumericEdit4.IsReadOnly = False
        Me.GenNumericEdit4.KillValueByDisabling = False
        Me.GenNumericEdit4.Location = New System.Drawing.Point(463, 222)
        Me.GenNumericEdit4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit4.Name = "GenNumericEdit4"
        Me.GenNumericEdit4.NullByDisabled = True
        Me.GenNumericEdit4.NumericFormat = "n0"
        Me.GenNumericEdit4.Precision = 0
        Me.GenNumericEdit4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AutoHeight = False
        Me.GenNumericEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit4.Round1000 = False
        Me.GenNumericEdit4.ShowErrorMsg = True
        Me.GenNumericEdit4.ShowZeroValue = False
        Me.GenNumericEdit4.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit4.TabIndex = 71
        Me.GenNumericEdit4.Tag = "Save"
        '
        'GenLabelEUR48
        '
        Me.GenLabelEUR48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR48.Location = New System.Drawing.Point(527, 194)
        Me.GenLabelEUR48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR48.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR48.Name = "GenLabelEUR48"
        Me.GenLabelEUR48.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR48.TabIndex = 67
        Me.GenLabelEUR48.Text = "Behälter"
        '
        'GenNumericEdit5
        '
        Me.GenNumericEdit5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.EditValue = ""
        Me.GenNumericEdit5.Fehlermeldung = Nothing
        Me.GenNumericEdit5.HideValueByDisabling = True
        Me.GenNumericEdit5.IsError = False
        Me.GenNumericEdit5.IsPflichtfeld = False
        Me.GenNumericEdit5.IsReadOnly = False
        Me.GenNumericEdit5.KillValueByDisabling = False
        Me.GenNumericEdit5.Location = New System.Drawing.Point(463, 189)
        Me.GenNumericEdit5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit5.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit5.Name = "GenNumericEdit5"
        Me.GenNumericEdit5.NullByDisabled = True
        Me.GenNumericEdit5.NumericFormat = "n0"
        Me.GenNumericEdit5.Precision = 0
        Me.GenNumericEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AutoHeight = False
        Me.GenNumericEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit5.Round1000 = False
        Me.GenNumericEdit5.ShowErrorMsg = True
        Me.GenNumericEdit5.ShowZeroValue = False
        Me.GenNumericEdit5.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit5.TabIndex = 66
        Me.GenNumericEdit5.Tag = "Save"
        '
        'GenLabelEUR49
        '
        Me.GenLabelEUR49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR49.Location = New System.Drawing.Point(527, 161)
        Me.GenLabelEUR49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR49.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR49.Name = "GenLabelEUR49"
        Me.GenLabelEUR49.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR49.TabIndex = 62
        Me.GenLabelEUR49.Text = "Behälter"
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = ""
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = True
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = False
        Me.GenNumericEdit6.KillValueByDisabling = False
        Me.GenNumericEdit6.Location = New System.Drawing.Point(463, 156)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
        Me.GenNumericEdit6.NumericFormat = "n0"
        Me.GenNumericEdit6.Precision = 0
        Me.GenNumericEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AutoHeight = False
        Me.GenNumericEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit6.Round1000 = False
        Me.GenNumericEdit6.ShowErrorMsg = True
        Me.GenNumericEdit6.ShowZeroValue = False
        Me.GenNumericEdit6.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit6.TabIndex = 61
        Me.GenNumericEdit6.Tag = "Save"
        '
        'GenLabelEUR50
        '
        Me.GenLabelEUR50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR50.Location = New System.Drawing.Point(527, 128)
        Me.GenLabelEUR50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR50.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR50.Name = "GenLabelEUR50"
        Me.GenLabelEUR50.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR50.TabIndex = 57
        Me.GenLabelEUR50.Text = "Behälter"
        '
        'GenNumericEdit7
        '
        Me.GenNumericEdit7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit7.EditValue = ""
        Me.GenNumericEdit7.Fehlermeldung = Nothing
        Me.GenNumericEdit7.HideValueByDisabling = True
        Me.GenNumericEdit7.IsError = False
        Me.GenNumericEdit7.IsPflichtfeld = False
        Me.GenNumericEdit7.IsReadOnly = False
        Me.GenNumericEdit7.KillValueByDisabling = False
        Me.GenNumericEdit7.Location = New System.Drawing.Point(463, 123)
        Me.GenNumericEdit7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit7.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit7.Name = "GenNumericEdit7"
        Me.GenNumericEdit7.NullByDisabled = True
        Me.GenNumericEdit7.NumericFormat = "n0"
        Me.GenNumericEdit7.Precision = 0
        Me.GenNumericEdit7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit7.Properties.AutoHeight = False
        Me.GenNumericEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit7.Round1000 = False
        Me.GenNumericEdit7.ShowErrorMsg = True
        Me.GenNumericEdit7.ShowZeroValue = False
        Me.GenNumericEdit7.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit7.TabIndex = 56
        Me.GenNumericEdit7.Tag = "Save"
        '
        'GenLabelEUR51
        '
        Me.GenLabelEUR51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR51.Location = New System.Drawing.Point(527, 95)
        Me.GenLabelEUR51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR51.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR51.Name = "GenLabelEUR51"
        Me.GenLabelEUR51.Size = New System.Drawing.Size(53, 14)
        Me.GenLabelEUR51.TabIndex = 52
        Me.GenLabelEUR51.Text = "Behälter"
        '
        'GenNumericEdit8
        '
        Me.GenNumericEdit8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.EditValue = ""
        Me.GenNumericEdit8.Fehlermeldung = Nothing
        Me.GenNumericEdit8.HideValueByDisabling = True
        Me.GenNumericEdit8.IsError = False
        Me.GenNumericEdit8.IsPflichtfeld = False
        Me.GenNumericEdit8.IsReadOnly = False
        Me.GenNumericEdit8.KillValueByDisabling = False
        Me.GenNumericEdit8.Location = New System.Drawing.Point(463, 90)
        Me.GenNumericEdit8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit8.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit8.Name = "GenNumericEdit8"
        Me.GenNumericEdit8.NullByDisabled = True
        Me.GenNumericEdit8.NumericFormat = "n0"
        Me.GenNumericEdit8.Precision = 0
        Me.GenNumericEdit8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit8.Properties.AutoHeight = False
        Me.GenNumericEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit8.Round1000 = False
        Me.GenNumericEdit8.ShowErrorMsg = True
        Me.GenNumericEdit8.ShowZeroValue = False
        Me.GenNumericEdit8.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit8.TabIndex = 51
        Me.GenNumericEdit8.Tag = "Save"
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR43.Location = New System.Drawing.Point(438, 405)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR43.TabIndex = 90
        Me.GenLabelEUR43.Text = "€"
        '
        'GenLabel21
        '
        Me.GenLabel21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel21.Location = New System.Drawing.Point(14, 395)
        Me.GenLabel21.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel21.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel21.Name = "GenLabel21"
        Me.GenLabel21.Size = New System.Drawing.Size(268, 28)
        Me.GenLabel21.TabIndex = 88
        Me.GenLabel21.Text = "Schaufensterinhalt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- ohne dass der Täter das Gebäude betritt"
        '
        'curCalc_GG_VSU2_9
        '
        Me.curCalc_GG_VSU2_9.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_9.EditValue = ""
        Me.curCalc_GG_VSU2_9.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_9.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_9.IsError = False
        Me.curCalc_GG_VSU2_9.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_9.IsReadOnly = False
        Me.curCalc_GG_VSU2_9.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_9.Location = New System.Drawing.Point(343, 400)
        Me.curCalc_GG_VSU2_9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_9.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_9.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_9.Name = "curCalc_GG_VSU2_9"
        Me.curCalc_GG_VSU2_9.NullByDisabled = True
        Me.curCalc_GG_VSU2_9.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_9.Precision = 0
        Me.curCalc_GG_VSU2_9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_9.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_9.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_9.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_9.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_9.Round1000 = False
        Me.curCalc_GG_VSU2_9.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_9.ShowZeroValue = False
        Me.curCalc_GG_VSU2_9.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_9.TabIndex = 89
        Me.curCalc_GG_VSU2_9.Tag = "Save"
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR42.Location = New System.Drawing.Point(438, 362)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR42.TabIndex = 85
        Me.GenLabelEUR42.Text = "€"
        '
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel20.Location = New System.Drawing.Point(14, 362)
        Me.GenLabel20.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(308, 14)
        Me.GenLabel20.TabIndex = 83
        Me.GenLabel20.Text = "Außerhalb von Behältnissen, in Geschäftsräumen"
        '
        'curCalc_GG_VSU2_8
        '
        Me.curCalc_GG_VSU2_8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_8.EditValue = ""
        Me.curCalc_GG_VSU2_8.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_8.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_8.IsError = False
        Me.curCalc_GG_VSU2_8.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_8.IsReadOnly = False
        Me.curCalc_GG_VSU2_8.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_8.Location = New System.Drawing.Point(343, 357)
        Me.curCalc_GG_VSU2_8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_8.Name = "curCalc_GG_VSU2_8"
        Me.curCalc_GG_VSU2_8.NullByDisabled = True
        Me.curCalc_GG_VSU2_8.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_8.Precision = 0
        Me.curCalc_GG_VSU2_8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_8.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_8.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_8.Round1000 = False
        Me.curCalc_GG_VSU2_8.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_8.ShowZeroValue = False
        Me.curCalc_GG_VSU2_8.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_8.TabIndex = 84
        Me.curCalc_GG_VSU2_8.Tag = "Save"
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR41.Location = New System.Drawing.Point(438, 329)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR41.TabIndex = 80
        Me.GenLabelEUR41.Text = "€"
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel19.Location = New System.Drawing.Point(14, 293)
        Me.GenLabel19.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(282, 56)
        Me.GenLabel19.TabIndex = 78
        Me.GenLabel19.Text = "mehrwandiger fest verankerter Stahlschrank " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit einem Mindestgewicht von 300 kg oder" &
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eingemauerter Stahlschrank mit mehr-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wandiger Tür; Sicherheitsstufe B!"
        '
        'curCalc_GG_VSU2_7
        '
        Me.curCalc_GG_VSU2_7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_7.EditValue = ""
        Me.curCalc_GG_VSU2_7.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_7.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_7.IsError = False
        Me.curCalc_GG_VSU2_7.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_7.IsReadOnly = False
        Me.curCalc_GG_VSU2_7.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_7.Location = New System.Drawing.Point(343, 324)
        Me.curCalc_GG_VSU2_7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_7.Name = "curCalc_GG_VSU2_7"
        Me.curCalc_GG_VSU2_7.NullByDisabled = True
        Me.curCalc_GG_VSU2_7.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_7.Precision = 0
        Me.curCalc_GG_VSU2_7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_7.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_7.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_7.Round1000 = False
        Me.curCalc_GG_VSU2_7.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_7.ShowZeroValue = False
        Me.curCalc_GG_VSU2_7.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_7.TabIndex = 79
        Me.curCalc_GG_VSU2_7.Tag = "Save"
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(438, 260)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR40.TabIndex = 75
        Me.GenLabelEUR40.Text = "€"
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel18.Location = New System.Drawing.Point(14, 260)
        Me.GenLabel18.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(68, 14)
        Me.GenLabel18.TabIndex = 73
        Me.GenLabel18.Text = "VdS-Grad I"
        '
        'curCalc_GG_VSU2_6
        '
        Me.curCalc_GG_VSU2_6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_6.EditValue = ""
        Me.curCalc_GG_VSU2_6.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_6.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_6.IsError = False
        Me.curCalc_GG_VSU2_6.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_6.IsReadOnly = False
        Me.curCalc_GG_VSU2_6.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_6.Location = New System.Drawing.Point(343, 255)
        Me.curCalc_GG_VSU2_6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_6.Name = "curCalc_GG_VSU2_6"
        Me.curCalc_GG_VSU2_6.NullByDisabled = True
        Me.curCalc_GG_VSU2_6.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_6.Precision = 0
        Me.curCalc_GG_VSU2_6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_6.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_6.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_6.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_6.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_6.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_6.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_6.Round1000 = False
        Me.curCalc_GG_VSU2_6.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_6.ShowZeroValue = False
        Me.curCalc_GG_VSU2_6.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_6.TabIndex = 74
        Me.curCalc_GG_VSU2_6.Tag = "Save"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(438, 227)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR39.TabIndex = 70
        Me.GenLabelEUR39.Text = "€"
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel17.Location = New System.Drawing.Point(14, 227)
        Me.GenLabel17.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(73, 14)
        Me.GenLabel17.TabIndex = 68
        Me.GenLabel17.Text = "VdS-Grad II"
        '
        'curCalc_GG_VSU2_5
        '
        Me.curCalc_GG_VSU2_5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_5.EditValue = ""
        Me.curCalc_GG_VSU2_5.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_5.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_5.IsError = False
        Me.curCalc_GG_VSU2_5.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_5.IsReadOnly = False
        Me.curCalc_GG_VSU2_5.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_5.Location = New System.Drawing.Point(343, 222)
        Me.curCalc_GG_VSU2_5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_5.Name = "curCalc_GG_VSU2_5"
        Me.curCalc_GG_VSU2_5.NullByDisabled = True
        Me.curCalc_GG_VSU2_5.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_5.Precision = 0
        Me.curCalc_GG_VSU2_5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_5.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_5.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_5.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_5.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_5.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_5.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_5.Round1000 = False
        Me.curCalc_GG_VSU2_5.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_5.ShowZeroValue = False
        Me.curCalc_GG_VSU2_5.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_5.TabIndex = 69
        Me.curCalc_GG_VSU2_5.Tag = "Save"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(438, 194)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR38.TabIndex = 65
        Me.GenLabelEUR38.Text = "€"
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel16.Location = New System.Drawing.Point(14, 194)
        Me.GenLabel16.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(78, 14)
        Me.GenLabel16.TabIndex = 63
        Me.GenLabel16.Text = "VdS-Grad III"
        '
        'curCalc_GG_VSU2_4
        '
        Me.curCalc_GG_VSU2_4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_4.EditValue = ""
        Me.curCalc_GG_VSU2_4.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_4.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_4.IsError = False
        Me.curCalc_GG_VSU2_4.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_4.IsReadOnly = False
        Me.curCalc_GG_VSU2_4.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_4.Location = New System.Drawing.Point(343, 189)
        Me.curCalc_GG_VSU2_4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_4.Name = "curCalc_GG_VSU2_4"
        Me.curCalc_GG_VSU2_4.NullByDisabled = True
        Me.curCalc_GG_VSU2_4.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_4.Precision = 0
        Me.curCalc_GG_VSU2_4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_4.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_4.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_4.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_4.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_4.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_4.Round1000 = False
        Me.curCalc_GG_VSU2_4.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_4.ShowZeroValue = False
        Me.curCalc_GG_VSU2_4.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_4.TabIndex = 64
        Me.curCalc_GG_VSU2_4.Tag = "Save"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(438, 161)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR35.TabIndex = 60
        Me.GenLabelEUR35.Text = "€"
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel14.Location = New System.Drawing.Point(14, 161)
        Me.GenLabel14.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(76, 14)
        Me.GenLabel14.TabIndex = 58
        Me.GenLabel14.Text = "VdS-Grad IV"
        '
        'curCalc_GG_VSU2_3
        '
        Me.curCalc_GG_VSU2_3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_3.EditValue = ""
        Me.curCalc_GG_VSU2_3.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_3.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_3.IsError = False
        Me.curCalc_GG_VSU2_3.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_3.IsReadOnly = False
        Me.curCalc_GG_VSU2_3.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_3.Location = New System.Drawing.Point(343, 156)
        Me.curCalc_GG_VSU2_3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_3.Name = "curCalc_GG_VSU2_3"
        Me.curCalc_GG_VSU2_3.NullByDisabled = True
        Me.curCalc_GG_VSU2_3.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_3.Precision = 0
        Me.curCalc_GG_VSU2_3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_3.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_3.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_3.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_3.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_3.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_3.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_3.Round1000 = False
        Me.curCalc_GG_VSU2_3.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_3.ShowZeroValue = False
        Me.curCalc_GG_VSU2_3.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_3.TabIndex = 59
        Me.curCalc_GG_VSU2_3.Tag = "Save"
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(438, 128)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR34.TabIndex = 55
        Me.GenLabelEUR34.Text = "€"
        '
        'GenLabel13
        '
        Me.GenLabel13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel13.Location = New System.Drawing.Point(14, 128)
        Me.GenLabel13.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel13.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel13.Name = "GenLabel13"
        Me.GenLabel13.Size = New System.Drawing.Size(109, 14)
        Me.GenLabel13.TabIndex = 53
        Me.GenLabel13.Text = "VdS-Grad IV KB/V"
        '
        'curCalc_GG_VSU2_2
        '
        Me.curCalc_GG_VSU2_2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_2.EditValue = ""
        Me.curCalc_GG_VSU2_2.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_2.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_2.IsError = False
        Me.curCalc_GG_VSU2_2.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_2.IsReadOnly = False
        Me.curCalc_GG_VSU2_2.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_2.Location = New System.Drawing.Point(343, 123)
        Me.curCalc_GG_VSU2_2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_2.Name = "curCalc_GG_VSU2_2"
        Me.curCalc_GG_VSU2_2.NullByDisabled = True
        Me.curCalc_GG_VSU2_2.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_2.Precision = 0
        Me.curCalc_GG_VSU2_2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_2.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_2.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_2.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_2.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_2.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_2.Round1000 = False
        Me.curCalc_GG_VSU2_2.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_2.ShowZeroValue = False
        Me.curCalc_GG_VSU2_2.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_2.TabIndex = 54
        Me.curCalc_GG_VSU2_2.Tag = "Save"
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(438, 95)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR33.TabIndex = 50
        Me.GenLabelEUR33.Text = "€"
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel12.Location = New System.Drawing.Point(14, 95)
        Me.GenLabel12.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(109, 14)
        Me.GenLabel12.TabIndex = 48
        Me.GenLabel12.Text = "VdS-Grad V KB/VI"
        '
        'curCalc_GG_VSU2_1
        '
        Me.curCalc_GG_VSU2_1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_1.EditValue = ""
        Me.curCalc_GG_VSU2_1.Fehlermeldung = Nothing
        Me.curCalc_GG_VSU2_1.HideValueByDisabling = True
        Me.curCalc_GG_VSU2_1.IsError = False
        Me.curCalc_GG_VSU2_1.IsPflichtfeld = False
        Me.curCalc_GG_VSU2_1.IsReadOnly = False
        Me.curCalc_GG_VSU2_1.KillValueByDisabling = False
        Me.curCalc_GG_VSU2_1.Location = New System.Drawing.Point(343, 90)
        Me.curCalc_GG_VSU2_1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_GG_VSU2_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_GG_VSU2_1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_GG_VSU2_1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_GG_VSU2_1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_GG_VSU2_1.Name = "curCalc_GG_VSU2_1"
        Me.curCalc_GG_VSU2_1.NullByDisabled = True
        Me.curCalc_GG_VSU2_1.NumericFormat = "n0"
        Me.curCalc_GG_VSU2_1.Precision = 0
        Me.curCalc_GG_VSU2_1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_GG_VSU2_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.Appearance.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc_GG_VSU2_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_GG_VSU2_1.Properties.AutoHeight = False
        Me.curCalc_GG_VSU2_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc_GG_VSU2_1.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_GG_VSU2_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_GG_VSU2_1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_GG_VSU2_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_GG_VSU2_1.Round1000 = False
        Me.curCalc_GG_VSU2_1.ShowErrorMsg = True
        Me.curCalc_GG_VSU2_1.ShowZeroValue = False
        Me.curCalc_GG_VSU2_1.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_GG_VSU2_1.TabIndex = 49
        Me.curCalc_GG_VSU2_1.Tag = "Save"
        '
        'lblCalc_GG_VSU2
        '
        Me.lblCalc_GG_VSU2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_GG_VSU2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU2.Location = New System.Drawing.Point(14, 37)
        Me.lblCalc_GG_VSU2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.lblCalc_GG_VSU2.Name = "lblCalc_GG_VSU2"
        Me.lblCalc_GG_VSU2.Size = New System.Drawing.Size(456, 14)
        Me.lblCalc_GG_VSU2.TabIndex = 47
        Me.lblCalc_GG_VSU2.Text = "außerhalb der verkaufsoffenen Zeit unter Verschluss im Wertschrank mit"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(14, 16)
        Me.GenLabel1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(433, 14)
        Me.GenLabel1.TabIndex = 91
        Me.GenLabel1.Text = "Vorräte (Gold-, Silber-, Platin- sowie Schmucksachen und Uhren)"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdCancel.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdCancel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdCancel.Appearance.Options.UseBackColor = True
        Me.cmdCancel.Appearance.Options.UseFont = True
        Me.cmdCancel.Appearance.Options.UseForeColor = True
        Me.cmdCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancel.Location = New System.Drawing.Point(457, 455)
        Me.cmdCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(85, 20)
        Me.cmdCancel.TabIndex = 93
        Me.cmdCancel.Text = "Abbrechen"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Appearance.BackColor = globalLayout.SELECTED_COLOR
        Me.cmdOK.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.cmdOK.Appearance.Options.UseBackColor = True
        Me.cmdOK.Appearance.Options.UseFont = True
        Me.cmdOK.Appearance.Options.UseForeColor = True
        Me.cmdOK.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdOK.Location = New System.Drawing.Point(552, 455)
        Me.cmdOK.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdOK.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(85, 20)
        Me.cmdOK.TabIndex = 92
        Me.cmdOK.Text = "OK"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(343, 72)
        Me.GenLabel2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(77, 14)
        Me.GenLabel2.TabIndex = 94
        Me.GenLabel2.Text = "Vers.summe"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(465, 72)
        Me.GenLabel3.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(42, 14)
        Me.GenLabel3.TabIndex = 95
        Me.GenLabel3.Text = "Anzahl"
        '
        'dlgJuwelierVorräte
        '
        Me.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(651, 489)
        Me.Controls.Add(Me.GenLabel3)
        Me.Controls.Add(Me.GenLabel2)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.GenLabel1)
        Me.Controls.Add(Me.GenLabelEUR45)
        Me.Controls.Add(Me.GenNumericEdit2)
        Me.Controls.Add(Me.GenLabelEUR46)
        Me.Controls.Add(Me.GenNumericEdit3)
        Me.Controls.Add(Me.GenLabelEUR47)
        Me.Controls.Add(Me.GenNumericEdit4)
        Me.Controls.Add(Me.GenLabelEUR48)
        Me.Controls.Add(Me.GenNumericEdit5)
        Me.Controls.Add(Me.GenLabelEUR49)
        Me.Controls.Add(Me.GenNumericEdit6)
        Me.Controls.Add(Me.GenLabelEUR50)
        Me.Controls.Add(Me.GenNumericEdit7)
        Me.Controls.Add(Me.GenLabelEUR51)
        Me.Controls.Add(Me.GenNumericEdit8)
        Me.Controls.Add(Me.GenLabelEUR43)
        Me.Controls.Add(Me.GenLabel21)
        Me.Controls.Add(Me.curCalc_GG_VSU2_9)
        Me.Controls.Add(Me.GenLabelEUR42)
        Me.Controls.Add(Me.GenLabel20)
        Me.Controls.Add(Me.curCalc_GG_VSU2_8)
        Me.Controls.Add(Me.GenLabelEUR41)
        Me.Controls.Add(Me.GenLabel19)
        Me.Controls.Add(Me.curCalc_GG_VSU2_7)
        Me.Controls.Add(Me.GenLabelEUR40)
        Me.Controls.Add(Me.GenLabel18)
        Me.Controls.Add(Me.curCalc_GG_VSU2_6)
        Me.Controls.Add(Me.GenLabelEUR39)
        Me.Controls.Add(Me.GenLabel17)
        Me.Controls.Add(Me.curCalc_GG_VSU2_5)
        Me.Controls.Add(Me.GenLabelEUR38)
        Me.Controls.Add(Me.GenLabel16)
        Me.Controls.Add(Me.curCalc_GG_VSU2_4)
        Me.Controls.Add(Me.GenLabelEUR35)
        Me.Controls.Add(Me.GenLabel14)
        Me.Controls.Add(Me.curCalc_GG_VSU2_3)
        Me.Controls.Add(Me.GenLabelEUR34)
        Me.Controls.Add(Me.GenLabel13)
        Me.Controls.Add(Me.curCalc_GG_VSU2_2)
        Me.Controls.Add(Me.GenLabelEUR33)
        Me.Controls.Add(Me.GenLabel12)
        Me.Controls.Add(Me.curCalc_GG_VSU2_1)
        Me.Controls.Add(Me.lblCalc_GG_VSU2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgJuwelierVorräte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vorräte (Gold-, Silber-, Platin- sowie Schmucksachen und Uhren)"
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_GG_VSU2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
