Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'GenLabelEUR54
        '
        Me.GenLabelEUR54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR54.Location = New System.Drawing.Point(675, 309)
        Me.GenLabelEUR54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR54.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR54.Name = "GenLabelEUR54"
        Me.GenLabelEUR54.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR54.TabIndex = 555
        Me.GenLabelEUR54.Text = "€"
        '
        'curCalc_KNL_MVST
        '
        Me.curCalc_KNL_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVST.EditValue = ""
        Me.curCalc_KNL_MVST.Fehlermeldung = Nothing
        Me.curCalc_KNL_MVST.HideValueByDisabling = False
        Me.curCalc_KNL_MVST.IsError = False
        Me.curCalc_KNL_MVST.IsPflichtfeld = False
        Me.curCalc_KNL_MVST.IsReadOnly = True
        Me.curCalc_KNL_MVST.KillValueByDisabling = True
        Me.curCalc_KNL_MVST.Location = New System.Drawing.Point(580, 303)
        Me.curCalc_KNL_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_MVST.Name = "curCalc_KNL_MVST"
        Me.curCalc_KNL_MVST.NullByDisabled = True
        Me.curCalc_KNL_MVST.NumericFormat = "n2"
        Me.curCalc_KNL_MVST.Precision = 2
        Me.curCalc_KNL_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_MVST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_KNL_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_KNL_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_MVST.Properties.AutoHeight = False
        Me.curCalc_KNL_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_KNL_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_KNL_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_KNL_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_KNL_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_KNL_MVST.Properties.ReadOnly = True
        Me.curCalc_KNL_MVST.Round1000 = False
        Me.curCalc_KNL_MVST.ShowErrorMsg = True
        Me.curCalc_KNL_MVST.ShowZeroValue = False
        Me.curCalc_KNL_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_KNL_MVST.TabIndex = 554
        Me.curCalc_KNL_MVST.TabStop = False
        '
        'GenLabelEUR55
        '
        Me.GenLabelEUR55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR55.Location = New System.Drawing.Point(555, 309)
        Me.GenLabelEUR55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR55.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR55.Name = "GenLabelEUR55"
        Me.GenLabelEUR55.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR55.TabIndex = 553
        Me.GenLabelEUR55.Text = "€"
        '
        'curCalc_KNL_MVLW
        '
        Me.curCalc_KNL_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVLW.EditValue = ""
        Me.curCalc_KNL_MVLW.Fehlermeldung = Nothing
        Me.curCalc_KNL_MVLW.HideValueByDisabling = False
        Me.curCalc_KNL_MVLW.IsError = False
        Me.curCalc_KNL_MVLW.IsPflichtfeld = False
        Me.curCalc_KNL_MVLW.IsReadOnly = True
        Me.curCalc_KNL_MVLW.KillValueByDisabling = True
        Me.curCalc_KNL_MVLW.Location = New System.Drawing.Point(460, 303)
        Me.curCalc_KNL_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_MVLW.Name = "curCalc_KNL_MVLW"
        Me.curCalc_KNL_MVLW.NullByDisabled = True
        Me.curCalc_KNL_MVLW.NumericFormat = "n2"
        Me.curCalc_KNL_MVLW.Precision = 2
        Me.curCalc_KNL_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_MVLW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_MVLW.Properties.AutoHeight = False
        Me.curCalc_KNL_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_KNL_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_KNL_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_KNL_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_KNL_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_KNL_MVLW.Properties.ReadOnly = True
        Me.curCalc_KNL_MVLW.Round1000 = False
        Me.curCalc_KNL_MVLW.ShowErrorMsg = True
        Me.curCalc_KNL_MVLW.ShowZeroValue = False
        Me.curCalc_KNL_MVLW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_KNL_MVLW.TabIndex = 552
        Me.curCalc_KNL_MVLW.TabStop = False
        '
        'GenLabelEUR56
        '
        Me.GenLabelEUR56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR56.Location = New System.Drawing.Point(435, 309)
        Me.GenLabelEUR56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR56.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR56.Name = "GenLabelEUR56"
        Me.GenLabelEUR56.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR56.TabIndex = 551
        Me.GenLabelEUR56.Text = "€"
        '
        'GenLabelEUR68
        '
        Me.GenLabelEUR68.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR68.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR68.Location = New System.Drawing.Point(675, 277)
        Me.GenLabelEUR68.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR68.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR68.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR68.Name = "GenLabelEUR68"
        Me.GenLabelEUR68.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR68.TabIndex = 519
        Me.GenLabelEUR68.Text = "€"
        '
        'GenLabel44
        '
        Me.GenLabel44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel44.Location = New System.Drawing.Point(12, 309)
        Me.GenLabel44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel44.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel44.Name = "GenLabel44"
        Me.GenLabel44.Size = New System.Drawing.Size(169, 14)
        Me.GenLabel44.TabIndex = 549
        Me.GenLabel44.Text = "./. Komplettschutznachlass"
        '
        'curCalc_Beitrag_MVST
        '
        Me.curCalc_Beitrag_MVST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVST.EditValue = ""
        Me.curCalc_Beitrag_MVST.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_MVST.HideValueByDisabling = False
        Me.curCalc_Beitrag_MVST.IsError = False
        Me.curCalc_Beitrag_MVST.IsPflichtfeld = False
        Me.curCalc_Beitrag_MVST.IsReadOnly = True
        Me.curCalc_Beitrag_MVST.KillValueByDisabling = True
        Me.curCalc_Beitrag_MVST.Location = New System.Drawing.Point(580, 271)
        Me.curCalc_Beitrag_MVST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_MVST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_MVST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_MVST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_MVST.Name = "curCalc_Beitrag_MVST"
        Me.curCalc_Beitrag_MVST.NullByDisabled = True
        Me.curCalc_Beitrag_MVST.NumericFormat = "n2"
        Me.curCalc_Beitrag_MVST.Precision = 2
        Me.curCalc_Beitrag_MVST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_MVST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_MVST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_MVST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVST.Properties.AutoHeight = False
        Me.curCalc_Beitrag_MVST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_Beitrag_MVST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_MVST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_MVST.Properties.ReadOnly = True
        Me.curCalc_Beitrag_MVST.Round1000 = False
        Me.curCalc_Beitrag_MVST.ShowErrorMsg = True
        Me.curCalc_Beitrag_MVST.ShowZeroValue = False
        Me.curCalc_Beitrag_MVST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_MVST.TabIndex = 518
        Me.curCalc_Beitrag_MVST.TabStop = False
        '
        'GenLabelEUR69
        '
        Me.GenLabelEUR69.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR69.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR69.Location = New System.Drawing.Point(555, 277)
        Me.GenLabelEUR69.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR69.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR69.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR69.Name = "GenLabelEUR69"
        Me.GenLabelEUR69.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR69.TabIndex = 517
        Me.GenLabelEUR69.Text = "€"
        '
        'curCalc_Beitrag_MVLW
        '
        Me.curCalc_Beitrag_MVLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVLW.EditValue = ""
        Me.curCalc_Beitrag_MVLW.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_MVLW.HideValueByDisabling = False
        Me.curCalc_Beitrag_MVLW.IsError = False
        Me.curCalc_Beitrag_MVLW.IsPflichtfeld = False
        Me.curCalc_Beitrag_MVLW.IsReadOnly = True
        Me.curCalc_Beitrag_MVLW.KillValueByDisabling = True
        Me.curCalc_Beitrag_MVLW.Location = New System.Drawing.Point(460, 271)
        Me.curCalc_Beitrag_MVLW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_MVLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_MVLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_MVLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_MVLW.Name = "curCalc_Beitrag_MVLW"
        Me.curCalc_Beitrag_MVLW.NullByDisabled = True
        Me.curCalc_Beitrag_MVLW.NumericFormat = "n2"
        Me.curCalc_Beitrag_MVLW.Precision = 2
        Me.curCalc_Beitrag_MVLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVLW.Properties.AutoHeight = False
        Me.curCalc_Beitrag_MVLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_Beitrag_MVLW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVLW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_MVLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_MVLW.Properties.ReadOnly = True
        Me.curCalc_Beitrag_MVLW.Round1000 = False
        Me.curCalc_Beitrag_MVLW.ShowErrorMsg = True
        Me.curCalc_Beitrag_MVLW.ShowZeroValue = False
        Me.curCalc_Beitrag_MVLW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_MVLW.TabIndex = 516
        Me.curCalc_Beitrag_MVLW.TabStop = False
        '
        'GenLabelEUR70
        '
        Me.GenLabelEUR70.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR70.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabelEUR70.Location = New System.Drawing.Point(435, 277)
        Me.GenLabelEUR70.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR70.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR70.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR70.Name = "GenLabelEUR70"
        Me.GenLabelEUR70.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR70.TabIndex = 515
        Me.GenLabelEUR70.Text = "€"
        '
        'curCalc_Beitrag_MVFE
        '
        Me.curCalc_Beitrag_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVFE.EditValue = ""
        Me.curCalc_Beitrag_MVFE.Fehlermeldung = Nothing
        Me.curCalc_Beitrag_MVFE.HideValueByDisabling = False
        Me.curCalc_Beitrag_MVFE.IsError = False
        Me.curCalc_Beitrag_MVFE.IsPflichtfeld = False
        Me.curCalc_Beitrag_MVFE.IsReadOnly = True
        Me.curCalc_Beitrag_MVFE.KillValueByDisabling = True
        Me.curCalc_Beitrag_MVFE.Location = New System.Drawing.Point(340, 271)
        Me.curCalc_Beitrag_MVFE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_Beitrag_MVFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Beitrag_MVFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Beitrag_MVFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Beitrag_MVFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Beitrag_MVFE.Name = "curCalc_Beitrag_MVFE"
        Me.curCalc_Beitrag_MVFE.NullByDisabled = True
        Me.curCalc_Beitrag_MVFE.NumericFormat = "n2"
        Me.curCalc_Beitrag_MVFE.Precision = 2
        Me.curCalc_Beitrag_MVFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Beitrag_MVFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Beitrag_MVFE.Properties.AutoHeight = False
        Me.curCalc_Beitrag_MVFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_Beitrag_MVFE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVFE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Beitrag_MVFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Beitrag_MVFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Beitrag_MVFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Beitrag_MVFE.Properties.ReadOnly = True
        Me.curCalc_Beitrag_MVFE.Round1000 = False
        Me.curCalc_Beitrag_MVFE.ShowErrorMsg = True
        Me.curCalc_Beitrag_MVFE.ShowZeroValue = False
        Me.curCalc_Beitrag_MVFE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_Beitrag_MVFE.TabIndex = 514
        Me.curCalc_Beitrag_MVFE.TabStop = False
        '
        'GenLabel50
        '
        Me.GenLabel50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel50.Location = New System.Drawing.Point(12, 277)
        Me.GenLabel50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel50.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel50.Name = "GenLabel50"
        Me.GenLabel50.Size = New System.Drawing.Size(179, 14)
        Me.GenLabel50.TabIndex = 513
        Me.GenLabel50.Text = "VSe * Betriebsbeitragssatz"
        '
        'GenLabel51
        '
        Me.GenLabel51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel51.Location = New System.Drawing.Point(12, 243)
        Me.GenLabel51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel51.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel51.Name = "GenLabel51"
        Me.GenLabel51.Size = New System.Drawing.Size(136, 14)
        Me.GenLabel51.TabIndex = 506
        Me.GenLabel51.Text = "Betriebsbeitragssatz"
        '
        'bsCalc_BBS_MVFE
        '
        Me.bsCalc_BBS_MVFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BBS_MVFE.EditValue = ""
        Me.bsCalc_BBS_MVFE.Fehlermeldung = Nothing
        Me.bsCalc_BBS_MVFE.HideValueByDisabling = False
        Me.bsCalc_BBS_MVFE.IsError = False
        Me.bsCalc_BBS_MVFE.IsPflichtfeld = False
        Me.bsCalc_BBS_MVFE.IsReadOnly = True
        Me.bsCalc_BBS_MVFE.KillValueByDisabling = True
        Me.bsCalc_BBS_MVFE.Location = New System.Drawing.Point(340, 239)
    End Sub

End Class
