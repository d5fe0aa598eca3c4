Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.curJNB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJNB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_LW.Properties.AutoHeight = False
        Me.curJNB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJNB_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curJNB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_LW.Properties.EditFormat.FormatString = "c2"
        Me.curJNB_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJNB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJNB_LW.Properties.ReadOnly = True
        Me.curJNB_LW.Round1000 = False
        Me.curJNB_LW.ShowErrorMsg = True
        Me.curJNB_LW.ShowZeroValue = False
        Me.curJNB_LW.Size = New System.Drawing.Size(90, 25)
        Me.curJNB_LW.TabIndex = 60
        Me.curJNB_LW.TabStop = False
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel11.Location = New System.Drawing.Point(12, 153)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(226, 14)
        Me.GenLabel11.TabIndex = 55
        Me.GenLabel11.Text = "Jahresnettobeitrag"
        '
        'curJNB_ED
        '
        Me.curJNB_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_ED.EditValue = ""
        Me.curJNB_ED.Fehlermeldung = Nothing
        Me.curJNB_ED.HideValueByDisabling = False
        Me.curJNB_ED.IsError = False
        Me.curJNB_ED.IsPflichtfeld = False
        Me.curJNB_ED.IsReadOnly = True
        Me.curJNB_ED.KillValueByDisabling = True
        Me.curJNB_ED.Location = New System.Drawing.Point(380, 148)
        Me.curJNB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJNB_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJNB_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJNB_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJNB_ED.Name = "curJNB_ED"
        Me.curJNB_ED.NullByDisabled = True
        Me.curJNB_ED.NumericFormat = "n2"
        Me.curJNB_ED.Precision = 2
        Me.curJNB_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJNB_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJNB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curJNB_ED.Properties.Appearance.Options.UseFont = True
        Me.curJNB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curJNB_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curJNB_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJNB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJNB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJNB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJNB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJNB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJNB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJNB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJNB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJNB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJNB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJNB_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_ED.Properties.AutoHeight = False
        Me.curJNB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJNB_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curJNB_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_ED.Properties.EditFormat.FormatString = "c2"
        Me.curJNB_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJNB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJNB_ED.Properties.ReadOnly = True
        Me.curJNB_ED.Round1000 = False
        Me.curJNB_ED.ShowErrorMsg = True
        Me.curJNB_ED.ShowZeroValue = False
        Me.curJNB_ED.Size = New System.Drawing.Size(90, 25)
        Me.curJNB_ED.TabIndex = 58
        Me.curJNB_ED.TabStop = False
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDauernachlass.Location = New System.Drawing.Point(12, 120)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(294, 14)
        Me.lblDauernachlass.TabIndex = 40
        Me.lblDauernachlass.Text = "Dauernachlass (bei einer Laufzeit ab 3 Jahren)"
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel7.Location = New System.Drawing.Point(684, 87)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel7.TabIndex = 21
        Me.GenLabel7.Text = "%"
        '
        'perCalc_RiZ_ST
        '
        Me.perCalc_RiZ_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ST.EditValue = ""
        Me.perCalc_RiZ_ST.Fehlermeldung = Nothing
        Me.perCalc_RiZ_ST.HideValueByDisabling = True
        Me.perCalc_RiZ_ST.IsError = False
        Me.perCalc_RiZ_ST.IsPflichtfeld = False
        Me.perCalc_RiZ_ST.IsReadOnly = False
        Me.perCalc_RiZ_ST.KillValueByDisabling = False
        Me.perCalc_RiZ_ST.Location = New System.Drawing.Point(620, 82)
        Me.perCalc_RiZ_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_ST.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_ST.Name = "perCalc_RiZ_ST"
        Me.perCalc_RiZ_ST.NullByDisabled = True
        Me.perCalc_RiZ_ST.NumericFormat = "n2"
        Me.perCalc_RiZ_ST.Precision = 2
        Me.perCalc_RiZ_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ST.Properties.AutoHeight = False
        Me.perCalc_RiZ_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_ST.Round1000 = False
        Me.perCalc_RiZ_ST.ShowErrorMsg = True
        Me.perCalc_RiZ_ST.ShowZeroValue = False
        Me.perCalc_RiZ_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_ST.TabIndex = 20
        Me.perCalc_RiZ_ST.Tag = "Save"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel8.Location = New System.Drawing.Point(564, 87)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel8.TabIndex = 19
        Me.GenLabel8.Text = "%"
        '
        'perCalc_RiZ_LW
        '
        Me.perCalc_RiZ_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_LW.EditValue = ""
        Me.perCalc_RiZ_LW.Fehlermeldung = Nothing
        Me.perCalc_RiZ_LW.HideValueByDisabling = True
        Me.perCalc_RiZ_LW.IsError = False
        Me.perCalc_RiZ_LW.IsPflichtfeld = False
        Me.perCalc_RiZ_LW.IsReadOnly = False
        Me.perCalc_RiZ_LW.KillValueByDisabling = False
        Me.perCalc_RiZ_LW.Location = New System.Drawing.Point(500, 82)
        Me.perCalc_RiZ_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_LW.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_LW.Name = "perCalc_RiZ_LW"
        Me.perCalc_RiZ_LW.NullByDisabled = True
        Me.perCalc_RiZ_LW.NumericFormat = "n2"
        Me.perCalc_RiZ_LW.Precision = 2
        Me.perCalc_RiZ_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_LW.Properties.AutoHeight = False
        Me.perCalc_RiZ_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_LW.Round1000 = False
        Me.perCalc_RiZ_LW.ShowErrorMsg = True
        Me.perCalc_RiZ_LW.ShowZeroValue = False
        Me.perCalc_RiZ_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_LW.TabIndex = 18
        Me.perCalc_RiZ_LW.Tag = "Save"
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(444, 87)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel9.TabIndex = 17
        Me.GenLabel9.Text = "%"
        '
        'perCalc_RiZ_ED
        '
        Me.perCalc_RiZ_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ED.EditValue = ""
        Me.perCalc_RiZ_ED.Fehlermeldung = Nothing
        Me.perCalc_RiZ_ED.HideValueByDisabling = True
        Me.perCalc_RiZ_ED.IsError = False
        Me.perCalc_RiZ_ED.IsPflichtfeld = False
        Me.perCalc_RiZ_ED.IsReadOnly = False
        Me.perCalc_RiZ_ED.KillValueByDisabling = False
        Me.perCalc_RiZ_ED.Location = New System.Drawing.Point(380, 82)
        Me.perCalc_RiZ_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_ED.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_ED.Name = "perCalc_RiZ_ED"
        Me.perCalc_RiZ_ED.NullByDisabled = True
        Me.perCalc_RiZ_ED.NumericFormat = "n2"
        Me.perCalc_RiZ_ED.Precision = 2
        Me.perCalc_RiZ_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_ED.Properties.AutoHeight = False
        Me.perCalc_RiZ_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_RiZ_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_RiZ_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_RiZ_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_RiZ_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_RiZ_ED.Round1000 = False
        Me.perCalc_RiZ_ED.ShowErrorMsg = True
        Me.perCalc_RiZ_ED.ShowZeroValue = False
        Me.perCalc_RiZ_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_RiZ_ED.TabIndex = 16
        Me.perCalc_RiZ_ED.Tag = "Save"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(620, 27)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(15, 14)
        Me.LabelControl21.TabIndex = 10
        Me.LabelControl21.Text = "ST"
        Me.LabelControl21.ToolTip = "Sturm/Hagel"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(500, 27)
        Me.LabelControl22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl22.TabIndex = 7
        Me.LabelControl22.Text = "LW"
        Me.LabelControl22.ToolTip = "Leitungswasser"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(380, 27)
        Me.LabelControl23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(17, 14)
        Me.LabelControl23.TabIndex = 4
        Me.LabelControl23.Text = "ED"
        Me.LabelControl23.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(12, 54)
        Me.LabelControl25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(100, 14)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "Sondernachlass"
        '
        'unitCalc_DN_ST
        '
        Me.unitCalc_DN_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_DN_ST.Location = New System.Drawing.Point(684, 120)
        Me.unitCalc_DN_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_DN_ST.Name = "unitCalc_DN_ST"
        Me.unitCalc_DN_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_DN_ST.TabIndex = 48
        Me.unitCalc_DN_ST.Text = "%"
        '
        'perCalc_DN_ST
        '
        Me.perCalc_DN_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ST.EditValue = ""
        Me.perCalc_DN_ST.Fehlermeldung = Nothing
        Me.perCalc_DN_ST.HideValueByDisabling = False
        Me.perCalc_DN_ST.IsError = False
        Me.perCalc_DN_ST.IsPflichtfeld = False
        Me.perCalc_DN_ST.IsReadOnly = True
        Me.perCalc_DN_ST.KillValueByDisabling = True
        Me.perCalc_DN_ST.Location = New System.Drawing.Point(620, 115)
        Me.perCalc_DN_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_DN_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_DN_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_DN_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_DN_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_DN_ST.Name = "perCalc_DN_ST"
        Me.perCalc_DN_ST.NullByDisabled = True
        Me.perCalc_DN_ST.NumericFormat = "n0"
        Me.perCalc_DN_ST.Precision = 0
        Me.perCalc_DN_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_DN_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_DN_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_DN_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_DN_ST.Properties.AutoHeight = False
        Me.perCalc_DN_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_DN_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_DN_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_DN_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_DN_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_DN_ST.Properties.ReadOnly = True
        Me.perCalc_DN_ST.Round1000 = False
        Me.perCalc_DN_ST.ShowErrorMsg = True
        Me.perCalc_DN_ST.ShowZeroValue = False
        Me.perCalc_DN_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_DN_ST.TabIndex = 47
        Me.perCalc_DN_ST.TabStop = False
        '
        'unitCalc_DN_LW
        '
        Me.unitCalc_DN_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_DN_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_DN_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_DN_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_DN_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_DN_LW.Location = New System.Drawing.Point(564, 120)
        Me.unitCalc_DN_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_DN_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_DN_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    End Sub

End Class
