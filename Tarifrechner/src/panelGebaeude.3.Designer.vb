Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'curCalc_ZS1_LW
        '
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_LW.Properties.AutoHeight = False
        Me.curCalc_ZS1_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_LW.Properties.ReadOnly = True
        Me.curCalc_ZS1_LW.Round1000 = False
        Me.curCalc_ZS1_LW.ShowErrorMsg = True
        Me.curCalc_ZS1_LW.ShowZeroValue = False
        Me.curCalc_ZS1_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_LW.TabIndex = 62
        Me.curCalc_ZS1_LW.TabStop = False
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR7.Location = New System.Drawing.Point(435, 373)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR7.TabIndex = 61
        Me.GenLabelEUR7.Text = "€"
        '
        'curCalc_ZS1_FE
        '
        Me.curCalc_ZS1_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_FE.EditValue = ""
        Me.curCalc_ZS1_FE.Fehlermeldung = Nothing
        Me.curCalc_ZS1_FE.HideValueByDisabling = False
        Me.curCalc_ZS1_FE.IsError = False
        Me.curCalc_ZS1_FE.IsPflichtfeld = False
        Me.curCalc_ZS1_FE.IsReadOnly = True
        Me.curCalc_ZS1_FE.KillValueByDisabling = True
        Me.curCalc_ZS1_FE.Location = New System.Drawing.Point(340, 367)
        Me.curCalc_ZS1_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS1_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS1_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS1_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS1_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS1_FE.Name = "curCalc_ZS1_FE"
        Me.curCalc_ZS1_FE.NullByDisabled = True
        Me.curCalc_ZS1_FE.NumericFormat = "n2"
        Me.curCalc_ZS1_FE.Precision = 2
        Me.curCalc_ZS1_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS1_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS1_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS1_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS1_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS1_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS1_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS1_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS1_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS1_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS1_FE.Properties.AutoHeight = False
        Me.curCalc_ZS1_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS1_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS1_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS1_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS1_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS1_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS1_FE.Properties.ReadOnly = True
        Me.curCalc_ZS1_FE.Round1000 = False
        Me.curCalc_ZS1_FE.ShowErrorMsg = True
        Me.curCalc_ZS1_FE.ShowZeroValue = False
        Me.curCalc_ZS1_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS1_FE.TabIndex = 60
        Me.curCalc_ZS1_FE.TabStop = False
        '
        'lblCalc_ZS1y_GG
        '
        Me.lblCalc_ZS1y_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZS1y_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZS1y_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZS1y_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZS1y_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_ZS1y_GG.Location = New System.Drawing.Point(12, 373)
        Me.lblCalc_ZS1y_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZS1y_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZS1y_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_ZS1y_GG.Name = "lblCalc_ZS1y_GG"
        Me.lblCalc_ZS1y_GG.Size = New System.Drawing.Size(104, 14)
        Me.lblCalc_ZS1y_GG.TabIndex = 59
        Me.lblCalc_ZS1y_GG.Text = "Zwischensumme"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(555, 341)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 58
        Me.GenLabelEUR1.Text = "€"
        '
        'curCalc_Beitrag442_LW
        '
        Me.curCalc_Beitrag442_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag442_LW.EditValue = ""
        Me.curCalc_Beitrag442_LW.Fehlermeldung = Nothing
        Me.curCalc_Beitrag442_LW.HideValueByDisabling = False
        Me.curCalc_Beitrag442_LW.IsError = False
        Me.curCalc_Beitrag442_LW.IsPflichtfeld = False
        Me.curCalc_Beitrag442_LW.IsReadOnly = True
        Me.curCalc_Beitrag442_LW.KillValueByDisabling = True
        Me.curCalc_Beitrag442_LW.Location = New System.Drawing.Point(460, 335)
        Me.curCalc_Beitrag442_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag442_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag442_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag442_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag442_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag442_LW.Name = "curCalc_Beitrag442_LW"
        Me.curCalc_Beitrag442_LW.NullByDisabled = True
        Me.curCalc_Beitrag442_LW.NumericFormat = "n2"
        Me.curCalc_Beitrag442_LW.Precision = 2
        Me.curCalc_Beitrag442_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag442_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag442_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag442_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag442_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag442_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag442_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag442_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag442_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag442_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag442_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag442_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag442_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag442_LW.Properties.AutoHeight = False
        Me.curCalc_Beitrag442_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Beitrag442_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag442_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag442_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag442_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag442_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag442_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag442_LW.Properties.ReadOnly = True
        Me.curCalc_Beitrag442_LW.Round1000 = False
        Me.curCalc_Beitrag442_LW.ShowErrorMsg = True
        Me.curCalc_Beitrag442_LW.ShowZeroValue = False
        Me.curCalc_Beitrag442_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag442_LW.TabIndex = 57
        Me.curCalc_Beitrag442_LW.TabStop = False
        '
        'lblCalc_Beitrag442_GG
        '
        Me.lblCalc_Beitrag442_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_Beitrag442_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_Beitrag442_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_Beitrag442_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_Beitrag442_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_Beitrag442_GG.Location = New System.Drawing.Point(12, 341)
        Me.lblCalc_Beitrag442_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_Beitrag442_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_Beitrag442_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_Beitrag442_GG.Name = "lblCalc_Beitrag442_GG"
        Me.lblCalc_Beitrag442_GG.Size = New System.Drawing.Size(284, 14)
        Me.lblCalc_Beitrag442_GG.TabIndex = 56
        Me.lblCalc_Beitrag442_GG.Text = "Ableitungsrohre außerhalb des Grundstückes"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR3.Location = New System.Drawing.Point(555, 309)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR3.TabIndex = 55
        Me.GenLabelEUR3.Text = "€"
        '
        'curCalc_Beitrag441_LW
        '
        Me.curCalc_Beitrag441_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag441_LW.EditValue = ""
        Me.curCalc_Beitrag441_LW.Fehlermeldung = Nothing
        Me.curCalc_Beitrag441_LW.HideValueByDisabling = False
        Me.curCalc_Beitrag441_LW.IsError = False
        Me.curCalc_Beitrag441_LW.IsPflichtfeld = False
        Me.curCalc_Beitrag441_LW.IsReadOnly = True
        Me.curCalc_Beitrag441_LW.KillValueByDisabling = True
        Me.curCalc_Beitrag441_LW.Location = New System.Drawing.Point(460, 303)
        Me.curCalc_Beitrag441_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag441_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag441_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag441_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag441_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag441_LW.Name = "curCalc_Beitrag441_LW"
        Me.curCalc_Beitrag441_LW.NullByDisabled = True
        Me.curCalc_Beitrag441_LW.NumericFormat = "n2"
        Me.curCalc_Beitrag441_LW.Precision = 2
        Me.curCalc_Beitrag441_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag441_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag441_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag441_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag441_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag441_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag441_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag441_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag441_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag441_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag441_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag441_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag441_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag441_LW.Properties.AutoHeight = False
        Me.curCalc_Beitrag441_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Beitrag441_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag441_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag441_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag441_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag441_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag441_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag441_LW.Properties.ReadOnly = True
        Me.curCalc_Beitrag441_LW.Round1000 = False
        Me.curCalc_Beitrag441_LW.ShowErrorMsg = True
        Me.curCalc_Beitrag441_LW.ShowZeroValue = False
        Me.curCalc_Beitrag441_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag441_LW.TabIndex = 54
        Me.curCalc_Beitrag441_LW.TabStop = False
        '
        'lblCalc_Beitrag441_GG
        '
        Me.lblCalc_Beitrag441_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_Beitrag441_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_Beitrag441_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_Beitrag441_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_Beitrag441_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_Beitrag441_GG.Location = New System.Drawing.Point(12, 309)
        Me.lblCalc_Beitrag441_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_Beitrag441_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_Beitrag441_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_Beitrag441_GG.Name = "lblCalc_Beitrag441_GG"
        Me.lblCalc_Beitrag441_GG.Size = New System.Drawing.Size(230, 14)
        Me.lblCalc_Beitrag441_GG.TabIndex = 53
        Me.lblCalc_Beitrag441_GG.Text = "Ableitungsrohre auf dem Grundstück"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(675, 277)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR4.TabIndex = 52
        Me.GenLabelEUR4.Text = "€"
        '
        'curCalc_Beitrag_ST
        '
        Me.curCalc_Beitrag_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_ST.EditValue = ""
        Me.curCalc_Beitrag_ST.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_ST.HideValueByDisabling = False
        Me.curCalc_Beitrag_ST.IsError = False
        Me.curCalc_Beitrag_ST.IsPflichtfeld = False
        Me.curCalc_Beitrag_ST.IsReadOnly = True
        Me.curCalc_Beitrag_ST.KillValueByDisabling = True
        Me.curCalc_Beitrag_ST.Location = New System.Drawing.Point(580, 271)
        Me.curCalc_Beitrag_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_ST.Name = "curCalc_Beitrag_ST"
        Me.curCalc_Beitrag_ST.NullByDisabled = True
        Me.curCalc_Beitrag_ST.NumericFormat = "n2"
        Me.curCalc_Beitrag_ST.Precision = 2
        Me.curCalc_Beitrag_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_ST.Properties.AutoHeight = False
        Me.curCalc_Beitrag_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Beitrag_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_ST.Properties.ReadOnly = True
        Me.curCalc_Beitrag_ST.Round1000 = False
        Me.curCalc_Beitrag_ST.ShowErrorMsg = True
        Me.curCalc_Beitrag_ST.ShowZeroValue = False
        Me.curCalc_Beitrag_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_ST.TabIndex = 51
        Me.curCalc_Beitrag_ST.TabStop = False
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(555, 277)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR2.TabIndex = 50
        Me.GenLabelEUR2.Text = "€"
        '
        'curCalc_Beitrag_LW
        '
        Me.curCalc_Beitrag_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_LW.EditValue = ""
        Me.curCalc_Beitrag_LW.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_LW.HideValueByDisabling = False
        Me.curCalc_Beitrag_LW.IsError = False
        Me.curCalc_Beitrag_LW.IsPflichtfeld = False
        Me.curCalc_Beitrag_LW.IsReadOnly = True
        Me.curCalc_Beitrag_LW.KillValueByDisabling = True
        Me.curCalc_Beitrag_LW.Location = New System.Drawing.Point(460, 271)
        Me.curCalc_Beitrag_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_LW.Name = "curCalc_Beitrag_LW"
        Me.curCalc_Beitrag_LW.NullByDisabled = True
        Me.curCalc_Beitrag_LW.NumericFormat = "n2"
        Me.curCalc_Beitrag_LW.Precision = 2
        Me.curCalc_Beitrag_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_LW.Properties.AutoHeight = False
        Me.curCalc_Beitrag_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_Beitrag_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_LW.Properties.EditFormat.FormatString = "c2"
    End Sub

End Class
