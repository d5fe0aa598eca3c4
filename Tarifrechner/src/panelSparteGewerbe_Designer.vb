Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'chkCalc345_ED
        '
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
        Me.LabelControl54.Location = New System.Drawing.Point(702, 32)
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
        Me.LabelControl53.Location = New System.Drawing.Point(582, 32)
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
        Me.curCalc346_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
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
        Me.lblCalc344_VSU.Location = New System.Drawing.Point(462, 32)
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
        Me.curCalc345_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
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
        Me.curCalc344_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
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
        Me.lblCalc344.Text = "Frost-/Bruchschäden an " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rohren von Sprinkleranlagen"
        '
        'unitCalc344_LW
        '
        Me.unitCalc344_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc344_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc344_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc344_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc344_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc344_LW.Location = New System.Drawing.Point(667, 177)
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
        Me.chkCalc344_LW.Enabled = False
        Me.chkCalc344_LW.Fehlermeldung = Nothing
        Me.chkCalc344_LW.IsError = False
        Me.chkCalc344_LW.IsPflichtfeld = False
        Me.chkCalc344_LW.KillCheckByDisabling = False
        Me.chkCalc344_LW.Location = New System.Drawing.Point(580, 175)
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
        Me.bsCalc344_LW.Location = New System.Drawing.Point(603, 172)
        Me.bsCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc344_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc344_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc344_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc344_LW.Name = "bsCalc344_LW"
        Me.bsCalc344_LW.NullByDisabled = True
        Me.bsCalc344_LW.NumericFormat = "n2"
        Me.bsCalc344_LW.Precision = 2
        Me.bsCalc344_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AutoHeight = False
        Me.bsCalc344_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc344_LW.Properties.ReadOnly = True
        Me.bsCalc344_LW.Round1000 = False
        Me.bsCalc344_LW.ShowErrorMsg = True
        Me.bsCalc344_LW.ShowZeroValue = False
        Me.bsCalc344_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc344_LW.TabIndex = 37
        Me.bsCalc344_LW.TabStop = False
        '
        'lblCalc343_VSU
        '
        Me.lblCalc343_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc343_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc343_VSU.Location = New System.Drawing.Point(342, 32)
        Me.lblCalc343_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc343_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc343_VSU.Name = "lblCalc343_VSU"
        Me.lblCalc343_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc343_VSU.TabIndex = 28
        Me.lblCalc343_VSU.Text = "FE"
        '
        'curCalc343_VSU
        '
        Me.curCalc343_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.EditValue = ""
        Me.curCalc343_VSU.Fehlermeldung = Nothing
        Me.curCalc343_VSU.HideValueByDisabling = True
        Me.curCalc343_VSU.IsError = False
        Me.curCalc343_VSU.IsPflichtfeld = False
        Me.curCalc343_VSU.IsReadOnly = False
        Me.curCalc343_VSU.KillValueByDisabling = False
        Me.curCalc343_VSU.Location = New System.Drawing.Point(233, 130)
        Me.curCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc343_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc343_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc343_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc343_VSU.Name = "curCalc343_VSU"
        Me.curCalc343_VSU.NullByDisabled = True
        Me.curCalc343_VSU.NumericFormat = "n0"
        Me.curCalc343_VSU.Precision = 0
        Me.curCalc343_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc343_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc343_VSU.Properties.Appearance.Options.UseForeColor = True
    End Sub

End Class
