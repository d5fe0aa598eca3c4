Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'bsCalc345_ED
        '
        Me.bsCalc345_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc345_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc345_ED.Properties.Appearance.Options.UseFont = True
        Me.bsCalc345_ED.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc345_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc345_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc345_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc345_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc345_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc345_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc345_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc345_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc345_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc345_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc345_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc345_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc345_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc345_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc345_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc345_ED.Properties.AutoHeight = False
        Me.bsCalc345_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.bsCalc345_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc345_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc345_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc345_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc345_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc345_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc345_ED.Round1000 = False
        Me.bsCalc345_ED.ShowErrorMsg = True
        Me.bsCalc345_ED.ShowZeroValue = False
        Me.bsCalc345_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc345_ED.TabIndex = 46
        Me.bsCalc345_ED.Tag = "Save"
        '
        'chkCalc345_LW
        '
        Me.chkCalc345_LW.Fehlermeldung = Nothing
        Me.chkCalc345_LW.IsError = False
        Me.chkCalc345_LW.IsPflichtfeld = False
        Me.chkCalc345_LW.KillCheckByDisabling = False
        Me.chkCalc345_LW.Location = New System.Drawing.Point(500, 217)
        Me.chkCalc345_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc345_LW.Name = "chkCalc345_LW"
        Me.chkCalc345_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc345_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc345_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc345_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc345_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc345_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc345_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc345_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc345_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc345_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc345_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc345_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc345_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_LW.Properties.AutoWidth = True
        Me.chkCalc345_LW.Properties.Caption = ""
        Me.chkCalc345_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc345_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc345_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc345_LW.TabIndex = 48
        Me.chkCalc345_LW.Tag = "Save"
        Me.chkCalc345_LW.ToolTip = "Leitungswasser"
        '
        'chkCalc345_ED
        '
        Me.chkCalc345_ED.Fehlermeldung = Nothing
        Me.chkCalc345_ED.IsError = False
        Me.chkCalc345_ED.IsPflichtfeld = False
        Me.chkCalc345_ED.KillCheckByDisabling = False
        Me.chkCalc345_ED.Location = New System.Drawing.Point(380, 217)
        Me.chkCalc345_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc345_ED.Name = "chkCalc345_ED"
        Me.chkCalc345_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc345_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc345_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc345_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc345_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc345_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc345_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc345_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc345_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc345_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc345_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc345_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc345_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc345_ED.Properties.AutoWidth = True
        Me.chkCalc345_ED.Properties.Caption = ""
        Me.chkCalc345_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc345_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc345_ED.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc345_ED.TabIndex = 45
        Me.chkCalc345_ED.Tag = "Save"
        Me.chkCalc345_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(622, 32)
        Me.LabelControl54.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.LabelControl54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl54.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl54.TabIndex = 55
        Me.LabelControl54.Text = "ST"
        '
        'lblCalc346
        '
        Me.lblCalc346.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc346.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc346.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc346.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc346.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc346.Location = New System.Drawing.Point(13, 251)
        Me.lblCalc346.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc346.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc346.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc346.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc346.Name = "lblCalc346"
        Me.lblCalc346.Size = New System.Drawing.Size(193, 14)
        Me.lblCalc346.TabIndex = 54
        Me.lblCalc346.Text = "Sonstige Versicherungssumme"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(502, 32)
        Me.LabelControl53.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.LabelControl53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl53.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl53.TabIndex = 40
        Me.LabelControl53.Text = "LW"
        '
        'lblCalc345
        '
        Me.lblCalc345.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc345.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc345.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc345.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc345.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc345.Location = New System.Drawing.Point(13, 219)
        Me.lblCalc345.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc345.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc345.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc345.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc345.Name = "lblCalc345"
        Me.lblCalc345.Size = New System.Drawing.Size(193, 14)
        Me.lblCalc345.TabIndex = 39
        Me.lblCalc345.Text = "Sonstige Versicherungssumme"
        '
        'curCalc346_VSU
        '
        Me.curCalc346_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc346_VSU.EditValue = ""
        Me.curCalc346_VSU.Fehlermeldung = Nothing
        Me.curCalc346_VSU.HideValueByDisabling = True
        Me.curCalc346_VSU.IsError = False
        Me.curCalc346_VSU.IsPflichtfeld = False
        Me.curCalc346_VSU.IsReadOnly = False
        Me.curCalc346_VSU.KillValueByDisabling = False
        Me.curCalc346_VSU.Location = New System.Drawing.Point(233, 246)
        Me.curCalc346_VSU.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc346_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc346_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc346_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc346_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc346_VSU.Name = "curCalc346_VSU"
        Me.curCalc346_VSU.NullByDisabled = True
        Me.curCalc346_VSU.NumericFormat = "n0"
        Me.curCalc346_VSU.Precision = 0
        Me.curCalc346_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc346_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc346_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc346_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc346_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc346_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc346_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc346_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc346_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc346_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc346_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc346_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc346_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc346_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc346_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc346_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc346_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc346_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc346_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc346_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc346_VSU.Properties.AutoHeight = False
        Me.curCalc346_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.curCalc346_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc346_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc346_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc346_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc346_VSU.Round1000 = False
        Me.curCalc346_VSU.ShowErrorMsg = True
        Me.curCalc346_VSU.ShowZeroValue = False
        Me.curCalc346_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc346_VSU.TabIndex = 56
        Me.curCalc346_VSU.Tag = "Save"
        '
        'lblCalc344_VSU
        '
        Me.lblCalc344_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc344_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc344_VSU.Location = New System.Drawing.Point(382, 32)
        Me.lblCalc344_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc344_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc344_VSU.Name = "lblCalc344_VSU"
        Me.lblCalc344_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc344_VSU.TabIndex = 34
        Me.lblCalc344_VSU.Text = "ED"
        '
        'curCalc345_VSU
        '
        Me.curCalc345_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc345_VSU.EditValue = ""
        Me.curCalc345_VSU.Fehlermeldung = Nothing
        Me.curCalc345_VSU.HideValueByDisabling = True
        Me.curCalc345_VSU.IsError = False
        Me.curCalc345_VSU.IsPflichtfeld = False
        Me.curCalc345_VSU.IsReadOnly = False
        Me.curCalc345_VSU.KillValueByDisabling = False
        Me.curCalc345_VSU.Location = New System.Drawing.Point(233, 214)
        Me.curCalc345_VSU.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.curCalc345_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc345_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc345_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc345_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc345_VSU.Name = "curCalc345_VSU"
        Me.curCalc345_VSU.NullByDisabled = True
        Me.curCalc345_VSU.NumericFormat = "n0"
        Me.curCalc345_VSU.Precision = 0
        Me.curCalc345_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc345_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc345_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc345_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc345_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc345_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc345_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc345_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc345_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc345_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc345_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc345_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc345_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc345_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc345_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc345_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc345_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc345_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc345_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc345_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc345_VSU.Properties.AutoHeight = False
        Me.curCalc345_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.curCalc345_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc345_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc345_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc345_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc345_VSU.Round1000 = False
        Me.curCalc345_VSU.ShowErrorMsg = True
        Me.curCalc345_VSU.ShowZeroValue = False
        Me.curCalc345_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc345_VSU.TabIndex = 41
        Me.curCalc345_VSU.Tag = "Save"
        '
        'curCalc344_VSU
        '
        Me.curCalc344_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.EditValue = ""
        Me.curCalc344_VSU.Fehlermeldung = Nothing
        Me.curCalc344_VSU.HideValueByDisabling = True
        Me.curCalc344_VSU.IsError = False
        Me.curCalc344_VSU.IsPflichtfeld = False
        Me.curCalc344_VSU.IsReadOnly = False
        Me.curCalc344_VSU.KillValueByDisabling = False
        Me.curCalc344_VSU.Location = New System.Drawing.Point(233, 172)
        Me.curCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc344_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc344_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc344_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc344_VSU.Name = "curCalc344_VSU"
        Me.curCalc344_VSU.NullByDisabled = True
        Me.curCalc344_VSU.NumericFormat = "n0"
        Me.curCalc344_VSU.Precision = 0
        Me.curCalc344_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc344_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AutoHeight = False
        Me.curCalc344_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc344_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc344_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc344_VSU.Round1000 = False
        Me.curCalc344_VSU.ShowErrorMsg = True
        Me.curCalc344_VSU.ShowZeroValue = False
        Me.curCalc344_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc344_VSU.TabIndex = 35
        Me.curCalc344_VSU.Tag = "Save"
        '
        'lblCalc344
        '
        Me.lblCalc344.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc344.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc344.Location = New System.Drawing.Point(13, 177)
        Me.lblCalc344.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc344.Name = "lblCalc344"
        Me.lblCalc344.Size = New System.Drawing.Size(182, 28)
        Me.lblCalc344.TabIndex = 33
        Me.lblCalc344.Text = "Frost-/Bruchschäden an " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rohren von Sprinkleranlage" & _
            "n"
        '
        'unitCalc344_LW
        '
        Me.unitCalc344_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc344_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc344_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc344_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc344_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc344_LW.Location = New System.Drawing.Point(587, 177)
        Me.unitCalc344_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc344_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc344_LW.Name = "unitCalc344_LW"
        Me.unitCalc344_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc344_LW.TabIndex = 38
        Me.unitCalc344_LW.Text = "‰"
        '
        'chkCalc344_LW
        '
        Me.chkCalc344_LW.Fehlermeldung = Nothing
        Me.chkCalc344_LW.IsError = False
        Me.chkCalc344_LW.IsPflichtfeld = False
        Me.chkCalc344_LW.KillCheckByDisabling = False
        Me.chkCalc344_LW.Location = New System.Drawing.Point(500, 175)
        Me.chkCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc344_LW.Name = "chkCalc344_LW"
        Me.chkCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AutoWidth = True
        Me.chkCalc344_LW.Properties.Caption = ""
        Me.chkCalc344_LW.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc344_LW.Size = New System.Drawing.Size(23, 19)
        Me.chkCalc344_LW.TabIndex = 36
        Me.chkCalc344_LW.Tag = "Save"
        Me.chkCalc344_LW.ToolTip = "Leitungswasser"
        '
        'bsCalc344_LW
        '
        Me.bsCalc344_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.EditValue = ""
        Me.bsCalc344_LW.Fehlermeldung = Nothing
        Me.bsCalc344_LW.HideValueByDisabling = False
        Me.bsCalc344_LW.IsError = False
        Me.bsCalc344_LW.IsPflichtfeld = False
        Me.bsCalc344_LW.IsReadOnly = True
        Me.bsCalc344_LW.KillValueByDisabling = True
    End Sub

End Class
