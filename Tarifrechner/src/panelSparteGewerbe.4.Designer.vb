Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'curCalc_GG_VSU2_6
        '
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
        Me.curCalc_GG_VSU2_6.TabIndex = 30
        Me.curCalc_GG_VSU2_6.Tag = "Save"
        Me.curCalc_GG_VSU2_6.Visible = False
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(838, 208)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR39.TabIndex = 26
        Me.GenLabelEUR39.Text = "€"
        Me.GenLabelEUR39.Visible = False
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel17.Location = New System.Drawing.Point(524, 208)
        Me.GenLabel17.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(73, 14)
        Me.GenLabel17.TabIndex = 24
        Me.GenLabel17.Text = "VdS-Grad II"
        Me.GenLabel17.Visible = False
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
        Me.curCalc_GG_VSU2_5.Location = New System.Drawing.Point(743, 203)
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
        Me.curCalc_GG_VSU2_5.TabIndex = 25
        Me.curCalc_GG_VSU2_5.Tag = "Save"
        Me.curCalc_GG_VSU2_5.Visible = False
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(838, 175)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR38.TabIndex = 21
        Me.GenLabelEUR38.Text = "€"
        Me.GenLabelEUR38.Visible = False
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel16.Location = New System.Drawing.Point(524, 175)
        Me.GenLabel16.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(78, 14)
        Me.GenLabel16.TabIndex = 19
        Me.GenLabel16.Text = "VdS-Grad III"
        Me.GenLabel16.Visible = False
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
        Me.curCalc_GG_VSU2_4.Location = New System.Drawing.Point(743, 170)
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
        Me.curCalc_GG_VSU2_4.TabIndex = 20
        Me.curCalc_GG_VSU2_4.Tag = "Save"
        Me.curCalc_GG_VSU2_4.Visible = False
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(838, 142)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR35.TabIndex = 16
        Me.GenLabelEUR35.Text = "€"
        Me.GenLabelEUR35.Visible = False
        '
        'GenLabel14
        '
        Me.GenLabel14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel14.Location = New System.Drawing.Point(524, 142)
        Me.GenLabel14.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel14.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel14.Name = "GenLabel14"
        Me.GenLabel14.Size = New System.Drawing.Size(76, 14)
        Me.GenLabel14.TabIndex = 14
        Me.GenLabel14.Text = "VdS-Grad IV"
        Me.GenLabel14.Visible = False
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
        Me.curCalc_GG_VSU2_3.Location = New System.Drawing.Point(743, 137)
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
        Me.curCalc_GG_VSU2_3.TabIndex = 15
        Me.curCalc_GG_VSU2_3.Tag = "Save"
        Me.curCalc_GG_VSU2_3.Visible = False
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(838, 109)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR34.TabIndex = 11
        Me.GenLabelEUR34.Text = "€"
        Me.GenLabelEUR34.Visible = False
        '
        'GenLabel13
        '
        Me.GenLabel13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel13.Location = New System.Drawing.Point(524, 109)
        Me.GenLabel13.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel13.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel13.Name = "GenLabel13"
        Me.GenLabel13.Size = New System.Drawing.Size(109, 14)
        Me.GenLabel13.TabIndex = 9
        Me.GenLabel13.Text = "VdS-Grad IV KB/V"
        Me.GenLabel13.Visible = False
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
        Me.curCalc_GG_VSU2_2.Location = New System.Drawing.Point(743, 104)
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
        Me.curCalc_GG_VSU2_2.TabIndex = 10
        Me.curCalc_GG_VSU2_2.Tag = "Save"
        Me.curCalc_GG_VSU2_2.Visible = False
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(838, 76)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR33.TabIndex = 6
        Me.GenLabelEUR33.Text = "€"
        Me.GenLabelEUR33.Visible = False
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel12.Location = New System.Drawing.Point(524, 76)
        Me.GenLabel12.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(109, 14)
        Me.GenLabel12.TabIndex = 4
        Me.GenLabel12.Text = "VdS-Grad V KB/VI"
        Me.GenLabel12.Visible = False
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
        Me.curCalc_GG_VSU2_1.Location = New System.Drawing.Point(743, 71)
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

    End Sub

End Class
