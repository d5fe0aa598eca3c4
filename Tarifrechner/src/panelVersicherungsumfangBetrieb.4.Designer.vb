Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelVersicherungsumfangBetrieb))
        '
        'lblSonstVSU
        '
        Me.lblSonstVSU.Location = New System.Drawing.Point(12, 74)
        Me.lblSonstVSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSonstVSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSonstVSU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSonstVSU.Name = "lblSonstVSU"
        Me.lblSonstVSU.Size = New System.Drawing.Size(335, 28)
        Me.lblSonstVSU.TabIndex = 3
        Me.lblSonstVSU.Text = "Sonstige Versicherungssumme (1), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "außerhalb der summarischen Versicherung, u" & _
            "nd zwar"
        '
        'optSonstVSU1
        '
        Me.optSonstVSU1.Enabled = False
        Me.optSonstVSU1.Location = New System.Drawing.Point(583, 107)
        Me.optSonstVSU1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optSonstVSU1.Name = "optSonstVSU1"
        Me.optSonstVSU1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optSonstVSU1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU1.Properties.Appearance.Options.UseBackColor = True
        Me.optSonstVSU1.Properties.Appearance.Options.UseFont = True
        Me.optSonstVSU1.Properties.Appearance.Options.UseForeColor = True
        Me.optSonstVSU1.Properties.Appearance.Options.UseTextOptions = True
        Me.optSonstVSU1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optSonstVSU1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optSonstVSU1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optSonstVSU1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optSonstVSU1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optSonstVSU1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optSonstVSU1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optSonstVSU1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optSonstVSU1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optSonstVSU1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optSonstVSU1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optSonstVSU1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optSonstVSU1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optSonstVSU1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("zum Zeitwert", "Zum Zeitwert"), New DevExpress.XtraEditors.Controls.RadioGroupItem("zum Neuwert", "Zum Neuwert")})
        Me.optSonstVSU1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optSonstVSU1.Size = New System.Drawing.Size(234, 25)
        Me.optSonstVSU1.TabIndex = 7
        '
        'txtSonstVSU1
        '
        Me.txtSonstVSU1.Enabled = False
        Me.txtSonstVSU1.Fehlermeldung = Nothing
        Me.txtSonstVSU1.HideValueByDisabling = True
        Me.txtSonstVSU1.IsError = False
        Me.txtSonstVSU1.IsPflichtfeld = False
        Me.txtSonstVSU1.IsReadOnly = False
        Me.txtSonstVSU1.KillValueByDisabling = True
        Me.txtSonstVSU1.Location = New System.Drawing.Point(417, 70)
        Me.txtSonstVSU1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtSonstVSU1.Name = "txtSonstVSU1"
        Me.txtSonstVSU1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU1.Properties.Appearance.Options.UseFont = True
        Me.txtSonstVSU1.Properties.Appearance.Options.UseForeColor = True
        Me.txtSonstVSU1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtSonstVSU1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSonstVSU1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSonstVSU1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSonstVSU1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSonstVSU1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSonstVSU1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSonstVSU1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSonstVSU1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSonstVSU1.Properties.AutoHeight = False
        Me.txtSonstVSU1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtSonstVSU1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSonstVSU1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSonstVSU1.Properties.MaxLength = 80
        Me.txtSonstVSU1.Size = New System.Drawing.Size(520, 25)
        Me.txtSonstVSU1.TabIndex = 4
        '
        'txtSonstVSU2
        '
        Me.txtSonstVSU2.Enabled = False
        Me.txtSonstVSU2.Fehlermeldung = Nothing
        Me.txtSonstVSU2.HideValueByDisabling = True
        Me.txtSonstVSU2.IsError = False
        Me.txtSonstVSU2.IsPflichtfeld = False
        Me.txtSonstVSU2.IsReadOnly = False
        Me.txtSonstVSU2.KillValueByDisabling = True
        Me.txtSonstVSU2.Location = New System.Drawing.Point(417, 146)
        Me.txtSonstVSU2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtSonstVSU2.Name = "txtSonstVSU2"
        Me.txtSonstVSU2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU2.Properties.Appearance.Options.UseFont = True
        Me.txtSonstVSU2.Properties.Appearance.Options.UseForeColor = True
        Me.txtSonstVSU2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtSonstVSU2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSonstVSU2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSonstVSU2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSonstVSU2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSonstVSU2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSonstVSU2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSonstVSU2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSonstVSU2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSonstVSU2.Properties.AutoHeight = False
        Me.txtSonstVSU2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtSonstVSU2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSonstVSU2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSonstVSU2.Properties.MaxLength = 80
        Me.txtSonstVSU2.Size = New System.Drawing.Size(520, 25)
        Me.txtSonstVSU2.TabIndex = 8
        '
        'lblSonstVSU2
        '
        Me.lblSonstVSU2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSonstVSU2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSonstVSU2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSonstVSU2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSonstVSU2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSonstVSU2.Location = New System.Drawing.Point(417, 187)
        Me.lblSonstVSU2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSonstVSU2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSonstVSU2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSonstVSU2.Name = "lblSonstVSU2"
        Me.lblSonstVSU2.Size = New System.Drawing.Size(24, 14)
        Me.lblSonstVSU2.TabIndex = 9
        Me.lblSonstVSU2.Text = "VSe"
        '
        'curSonstVSU2
        '
        Me.curSonstVSU2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSonstVSU2.EditValue = ""
        Me.curSonstVSU2.Fehlermeldung = Nothing
        Me.curSonstVSU2.HideValueByDisabling = False
        Me.curSonstVSU2.IsError = False
        Me.curSonstVSU2.IsPflichtfeld = False
        Me.curSonstVSU2.IsReadOnly = True
        Me.curSonstVSU2.KillValueByDisabling = True
        Me.curSonstVSU2.Location = New System.Drawing.Point(449, 182)
        Me.curSonstVSU2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.curSonstVSU2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSonstVSU2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSonstVSU2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSonstVSU2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSonstVSU2.Name = "curSonstVSU2"
        Me.curSonstVSU2.NullByDisabled = True
        Me.curSonstVSU2.NumericFormat = "n0"
        Me.curSonstVSU2.Precision = 0
        Me.curSonstVSU2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSonstVSU2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU2.Properties.Appearance.Options.UseFont = True
        Me.curSonstVSU2.Properties.Appearance.Options.UseForeColor = True
        Me.curSonstVSU2.Properties.Appearance.Options.UseTextOptions = True
        Me.curSonstVSU2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSonstVSU2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSonstVSU2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSonstVSU2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSonstVSU2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSonstVSU2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSonstVSU2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSonstVSU2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU2.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSonstVSU2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSonstVSU2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSonstVSU2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSonstVSU2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSonstVSU2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSonstVSU2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSonstVSU2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSonstVSU2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSonstVSU2.Properties.AutoHeight = False
        Me.curSonstVSU2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curSonstVSU2.Properties.DisplayFormat.FormatString = "c2"
        Me.curSonstVSU2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSonstVSU2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSonstVSU2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSonstVSU2.Properties.ReadOnly = True
        Me.curSonstVSU2.Round1000 = False
        Me.curSonstVSU2.ShowErrorMsg = True
        Me.curSonstVSU2.ShowZeroValue = False
        Me.curSonstVSU2.Size = New System.Drawing.Size(101, 25)
        Me.curSonstVSU2.TabIndex = 10
        Me.curSonstVSU2.TabStop = False
        '
        'curSonstVSU1
        '
        Me.curSonstVSU1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSonstVSU1.EditValue = ""
        Me.curSonstVSU1.Fehlermeldung = Nothing
        Me.curSonstVSU1.HideValueByDisabling = False
        Me.curSonstVSU1.IsError = False
        Me.curSonstVSU1.IsPflichtfeld = False
        Me.curSonstVSU1.IsReadOnly = True
        Me.curSonstVSU1.KillValueByDisabling = True
        Me.curSonstVSU1.Location = New System.Drawing.Point(449, 106)
        Me.curSonstVSU1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.curSonstVSU1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curSonstVSU1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curSonstVSU1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curSonstVSU1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curSonstVSU1.Name = "curSonstVSU1"
        Me.curSonstVSU1.NullByDisabled = True
        Me.curSonstVSU1.NumericFormat = "n0"
        Me.curSonstVSU1.Precision = 0
        Me.curSonstVSU1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curSonstVSU1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU1.Properties.Appearance.Options.UseFont = True
        Me.curSonstVSU1.Properties.Appearance.Options.UseForeColor = True
        Me.curSonstVSU1.Properties.Appearance.Options.UseTextOptions = True
        Me.curSonstVSU1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSonstVSU1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSonstVSU1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curSonstVSU1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curSonstVSU1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curSonstVSU1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curSonstVSU1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSonstVSU1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU1.Properties.AppearanceFocused.Options.UseFont = True
        Me.curSonstVSU1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curSonstVSU1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curSonstVSU1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curSonstVSU1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curSonstVSU1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curSonstVSU1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curSonstVSU1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curSonstVSU1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curSonstVSU1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curSonstVSU1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curSonstVSU1.Properties.AutoHeight = False
        Me.curSonstVSU1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curSonstVSU1.Properties.DisplayFormat.FormatString = "c2"
        Me.curSonstVSU1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curSonstVSU1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curSonstVSU1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curSonstVSU1.Properties.ReadOnly = True
        Me.curSonstVSU1.Round1000 = False
        Me.curSonstVSU1.ShowErrorMsg = True
        Me.curSonstVSU1.ShowZeroValue = False
        Me.curSonstVSU1.Size = New System.Drawing.Size(100, 25)
        Me.curSonstVSU1.TabIndex = 6
        Me.curSonstVSU1.TabStop = False
        '
        'lblHinweisVorraete
        '
        Me.lblHinweisVorraete.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblHinweisVorraete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweisVorraete.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweisVorraete.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweisVorraete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweisVorraete.Location = New System.Drawing.Point(119, 34)
        Me.lblHinweisVorraete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweisVorraete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweisVorraete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblHinweisVorraete.Name = "lblHinweisVorraete"
        Me.lblHinweisVorraete.Size = New System.Drawing.Size(285, 14)
        Me.lblHinweisVorraete.TabIndex = 1
        Me.lblHinweisVorraete.Text = "(ohne Inhalt von Automaten mit Geldeinwurf)"
        '
        'lblVorräte
        '
        Me.lblVorräte.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblVorräte.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVorräte.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVorräte.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVorräte.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVorräte.Location = New System.Drawing.Point(12, 34)
        Me.lblVorräte.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVorräte.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVorräte.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVorräte.Name = "lblVorräte"
        Me.lblVorräte.Size = New System.Drawing.Size(94, 14)
        Me.lblVorräte.TabIndex = 0
        Me.lblVorräte.Text = "Art der Vorräte"
        '
        'chkGG_OPT2
        '
        Me.chkGG_OPT2.Enabled = False
        Me.chkGG_OPT2.Fehlermeldung = Nothing
        Me.chkGG_OPT2.IsError = False
        Me.chkGG_OPT2.IsPflichtfeld = False
        Me.chkGG_OPT2.KillCheckByDisabling = False
        Me.chkGG_OPT2.Location = New System.Drawing.Point(417, 258)
        Me.chkGG_OPT2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGG_OPT2.Name = "chkGG_OPT2"
        Me.chkGG_OPT2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGG_OPT2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT2.Properties.Appearance.Options.UseBackColor = True
        Me.chkGG_OPT2.Properties.Appearance.Options.UseFont = True
        Me.chkGG_OPT2.Properties.Appearance.Options.UseForeColor = True
        Me.chkGG_OPT2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGG_OPT2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGG_OPT2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGG_OPT2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGG_OPT2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGG_OPT2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGG_OPT2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGG_OPT2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGG_OPT2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT2.Properties.AutoWidth = True
        Me.chkGG_OPT2.Properties.Caption = "Ohne fremdes Eigentum"
        Me.chkGG_OPT2.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGG_OPT2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGG_OPT2.Size = New System.Drawing.Size(175, 19)
        Me.chkGG_OPT2.TabIndex = 14
        '
        'lblVSUOptionen
        '
        Me.lblVSUOptionen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblVSUOptionen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVSUOptionen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVSUOptionen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblVSUOptionen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVSUOptionen.Location = New System.Drawing.Point(12, 229)
        Me.lblVSUOptionen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVSUOptionen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVSUOptionen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVSUOptionen.Name = "lblVSUOptionen"
        Me.lblVSUOptionen.Size = New System.Drawing.Size(281, 14)
        Me.lblVSUOptionen.TabIndex = 12
        Me.lblVSUOptionen.Text = "Versicherungssumme Geschäftsversicherung"
        '
        'chkGG_OPT1
        '
        Me.chkGG_OPT1.Enabled = False
        Me.chkGG_OPT1.Fehlermeldung = Nothing
        Me.chkGG_OPT1.IsError = False
        Me.chkGG_OPT1.IsPflichtfeld = False
        Me.chkGG_OPT1.KillCheckByDisabling = False
        Me.chkGG_OPT1.Location = New System.Drawing.Point(417, 227)
        Me.chkGG_OPT1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGG_OPT1.Name = "chkGG_OPT1"
        Me.chkGG_OPT1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGG_OPT1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT1.Properties.Appearance.Options.UseBackColor = True
        Me.chkGG_OPT1.Properties.Appearance.Options.UseFont = True
        Me.chkGG_OPT1.Properties.Appearance.Options.UseForeColor = True
        Me.chkGG_OPT1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGG_OPT1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGG_OPT1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGG_OPT1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGG_OPT1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGG_OPT1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGG_OPT1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGG_OPT1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGG_OPT1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_OPT1.Properties.AutoWidth = True
        Me.chkGG_OPT1.Properties.Caption = "Ohne Anpassung der Versicherungssumme gemäß amtlichen Index"
        Me.chkGG_OPT1.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGG_OPT1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGG_OPT1.Size = New System.Drawing.Size(444, 19)
        Me.chkGG_OPT1.TabIndex = 13
        '
        'txtVorräte
        '
        Me.txtVorräte.Fehlermeldung = Nothing
        Me.txtVorräte.HideValueByDisabling = True
        Me.txtVorräte.IsError = False
        Me.txtVorräte.IsPflichtfeld = False
        Me.txtVorräte.IsReadOnly = False
        Me.txtVorräte.KillValueByDisabling = False
        Me.txtVorräte.Location = New System.Drawing.Point(417, 30)
        Me.txtVorräte.Margin = New System.Windows.Forms.Padding(3, 7, 3, 4)
        Me.txtVorräte.Name = "txtVorräte"
        Me.txtVorräte.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorräte.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVorräte.Properties.Appearance.Options.UseFont = True
        Me.txtVorräte.Properties.Appearance.Options.UseForeColor = True
        Me.txtVorräte.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtVorräte.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorräte.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVorräte.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVorräte.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVorräte.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVorräte.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVorräte.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorräte.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorräte.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVorräte.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVorräte.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVorräte.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtVorräte.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtVorräte.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVorräte.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVorräte.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVorräte.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVorräte.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVorräte.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVorräte.Properties.AutoHeight = False
        Me.txtVorräte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtVorräte.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVorräte.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVorräte.Properties.MaxLength = 150
        Me.txtVorräte.Size = New System.Drawing.Size(520, 25)
        Me.txtVorräte.TabIndex = 2
        '
        'grpStichtagsversicherung
        '
        Me.grpStichtagsversicherung.AktivesPanel = False
        Me.grpStichtagsversicherung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpStichtagsversicherung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpStichtagsversicherung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpStichtagsversicherung.Appearance.Options.UseBackColor = True
        Me.grpStichtagsversicherung.Appearance.Options.UseBorderColor = True
        Me.grpStichtagsversicherung.Appearance.Options.UseFont = True
        Me.grpStichtagsversicherung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpStichtagsversicherung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpStichtagsversicherung.AppearanceCaption.Options.UseFont = True
        Me.grpStichtagsversicherung.AppearanceCaption.Options.UseForeColor = True
        Me.grpStichtagsversicherung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpStichtagsversicherung.Controls.Add(Me.PictureBox7)
        Me.grpStichtagsversicherung.Controls.Add(Me.lblStichtag)
        Me.grpStichtagsversicherung.Controls.Add(Me.lblStichtagTage)
        Me.grpStichtagsversicherung.Controls.Add(Me.optStichtag)
        Me.grpStichtagsversicherung.Controls.Add(Me.txtStichtagTage)
        Me.grpStichtagsversicherung.Controls.Add(Me.unitStichtagTage)
        Me.grpStichtagsversicherung.Enabled = False
        Me.grpStichtagsversicherung.Label = "Stichtagsversicherung"
        Me.grpStichtagsversicherung.Location = New System.Drawing.Point(0, 594)
        Me.grpStichtagsversicherung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpStichtagsversicherung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpStichtagsversicherung.Margin = New System.Windows.Forms.Padding(5)
        Me.grpStichtagsversicherung.Name = "grpStichtagsversicherung"
        Me.grpStichtagsversicherung.Padding = New System.Windows.Forms.Padding(5)
        Me.grpStichtagsversicherung.Size = New System.Drawing.Size(944, 103)
        Me.grpStichtagsversicherung.TabIndex = 2
        Me.grpStichtagsversicherung.UseDisabledStatePainter = False
        Me.grpStichtagsversicherung.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(924, 18)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 31
        Me.PictureBox7.TabStop = False
        '
        'lblStichtag
        '
        Me.lblStichtag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblStichtag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblStichtag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class
