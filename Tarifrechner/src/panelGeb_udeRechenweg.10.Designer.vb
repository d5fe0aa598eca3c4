Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'curCalc_VersSt_ST
        '
        Me.curCalc_VersSt_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_VersSt_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_VersSt_ST.Properties.ReadOnly = True
        Me.curCalc_VersSt_ST.Round1000 = False
        Me.curCalc_VersSt_ST.ShowErrorMsg = True
        Me.curCalc_VersSt_ST.ShowZeroValue = False
        Me.curCalc_VersSt_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_VersSt_ST.TabIndex = 113
        Me.curCalc_VersSt_ST.TabStop = False
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR27.Location = New System.Drawing.Point(555, 637)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR27.TabIndex = 112
        Me.GenLabelEUR27.Text = "€"
        '
        'curCalc_VersSt_LW
        '
        Me.curCalc_VersSt_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_LW.EditValue = ""
        Me.curCalc_VersSt_LW.Fehlermeldung = Nothing
        Me.curCalc_VersSt_LW.HideValueByDisabling = False
        Me.curCalc_VersSt_LW.IsError = False
        Me.curCalc_VersSt_LW.IsPflichtfeld = False
        Me.curCalc_VersSt_LW.IsReadOnly = True
        Me.curCalc_VersSt_LW.KillValueByDisabling = True
        Me.curCalc_VersSt_LW.Location = New System.Drawing.Point(460, 631)
        Me.curCalc_VersSt_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_VersSt_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_VersSt_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_VersSt_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_VersSt_LW.Name = "curCalc_VersSt_LW"
        Me.curCalc_VersSt_LW.NullByDisabled = True
        Me.curCalc_VersSt_LW.NumericFormat = "n2"
        Me.curCalc_VersSt_LW.Precision = 2
        Me.curCalc_VersSt_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_VersSt_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_VersSt_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_VersSt_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_VersSt_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_VersSt_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_VersSt_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_VersSt_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_VersSt_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_LW.Properties.AutoHeight = False
        Me.curCalc_VersSt_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_VersSt_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_VersSt_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_VersSt_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_VersSt_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_VersSt_LW.Properties.ReadOnly = True
        Me.curCalc_VersSt_LW.Round1000 = False
        Me.curCalc_VersSt_LW.ShowErrorMsg = True
        Me.curCalc_VersSt_LW.ShowZeroValue = False
        Me.curCalc_VersSt_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_VersSt_LW.TabIndex = 111
        Me.curCalc_VersSt_LW.TabStop = False
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR28.Location = New System.Drawing.Point(435, 637)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR28.TabIndex = 110
        Me.GenLabelEUR28.Text = "€"
        '
        'curCalc_VersSt_FE
        '
        Me.curCalc_VersSt_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_FE.EditValue = ""
        Me.curCalc_VersSt_FE.Fehlermeldung = Nothing
        Me.curCalc_VersSt_FE.HideValueByDisabling = False
        Me.curCalc_VersSt_FE.IsError = False
        Me.curCalc_VersSt_FE.IsPflichtfeld = False
        Me.curCalc_VersSt_FE.IsReadOnly = True
        Me.curCalc_VersSt_FE.KillValueByDisabling = True
        Me.curCalc_VersSt_FE.Location = New System.Drawing.Point(340, 631)
        Me.curCalc_VersSt_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_VersSt_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_VersSt_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_VersSt_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_VersSt_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_VersSt_FE.Name = "curCalc_VersSt_FE"
        Me.curCalc_VersSt_FE.NullByDisabled = True
        Me.curCalc_VersSt_FE.NumericFormat = "n2"
        Me.curCalc_VersSt_FE.Precision = 2
        Me.curCalc_VersSt_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_VersSt_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_VersSt_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_VersSt_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_VersSt_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_VersSt_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_VersSt_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_VersSt_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_VersSt_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_VersSt_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_VersSt_FE.Properties.AutoHeight = False
        Me.curCalc_VersSt_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_VersSt_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_VersSt_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_VersSt_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_VersSt_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_VersSt_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_VersSt_FE.Properties.ReadOnly = True
        Me.curCalc_VersSt_FE.Round1000 = False
        Me.curCalc_VersSt_FE.ShowErrorMsg = True
        Me.curCalc_VersSt_FE.ShowZeroValue = False
        Me.curCalc_VersSt_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_VersSt_FE.TabIndex = 109
        Me.curCalc_VersSt_FE.TabStop = False
        '
        'lblCalc_VersSt_GG
        '
        Me.lblCalc_VersSt_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_VersSt_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_VersSt_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_VersSt_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_VersSt_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_VersSt_GG.Location = New System.Drawing.Point(12, 637)
        Me.lblCalc_VersSt_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_VersSt_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_VersSt_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_VersSt_GG.Name = "lblCalc_VersSt_GG"
        Me.lblCalc_VersSt_GG.Size = New System.Drawing.Size(130, 14)
        Me.lblCalc_VersSt_GG.TabIndex = 108
        Me.lblCalc_VersSt_GG.Text = "Versicherungsteuer"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(675, 565)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR29.TabIndex = 107
        Me.GenLabelEUR29.Text = "€"
        '
        'curCalc_JNBeitrag_ST
        '
        Me.curCalc_JNBeitrag_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_ST.EditValue = ""
        Me.curCalc_JNBeitrag_ST.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_ST.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_ST.IsError = False
        Me.curCalc_JNBeitrag_ST.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_ST.IsReadOnly = True
        Me.curCalc_JNBeitrag_ST.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_ST.Location = New System.Drawing.Point(580, 559)
        Me.curCalc_JNBeitrag_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_ST.Name = "curCalc_JNBeitrag_ST"
        Me.curCalc_JNBeitrag_ST.NullByDisabled = True
        Me.curCalc_JNBeitrag_ST.NumericFormat = "n2"
        Me.curCalc_JNBeitrag_ST.Precision = 2
        Me.curCalc_JNBeitrag_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_ST.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_ST.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_ST.Round1000 = False
        Me.curCalc_JNBeitrag_ST.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_ST.ShowZeroValue = False
        Me.curCalc_JNBeitrag_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_ST.TabIndex = 106
        Me.curCalc_JNBeitrag_ST.TabStop = False
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(555, 565)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR30.TabIndex = 105
        Me.GenLabelEUR30.Text = "€"
        '
        'curCalc_JNBeitrag_LW
        '
        Me.curCalc_JNBeitrag_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_LW.EditValue = ""
        Me.curCalc_JNBeitrag_LW.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_LW.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_LW.IsError = False
        Me.curCalc_JNBeitrag_LW.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_LW.IsReadOnly = True
        Me.curCalc_JNBeitrag_LW.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_LW.Location = New System.Drawing.Point(460, 559)
        Me.curCalc_JNBeitrag_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_LW.Name = "curCalc_JNBeitrag_LW"
        Me.curCalc_JNBeitrag_LW.NullByDisabled = True
        Me.curCalc_JNBeitrag_LW.NumericFormat = "n2"
        Me.curCalc_JNBeitrag_LW.Precision = 2
        Me.curCalc_JNBeitrag_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_LW.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_LW.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_LW.Round1000 = False
        Me.curCalc_JNBeitrag_LW.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_LW.ShowZeroValue = False
        Me.curCalc_JNBeitrag_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_LW.TabIndex = 104
        Me.curCalc_JNBeitrag_LW.TabStop = False
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR31.Location = New System.Drawing.Point(435, 565)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR31.TabIndex = 103
        Me.GenLabelEUR31.Text = "€"
        '
        'curCalc_JNBeitrag_FE
        '
        Me.curCalc_JNBeitrag_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_FE.EditValue = ""
        Me.curCalc_JNBeitrag_FE.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_FE.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_FE.IsError = False
        Me.curCalc_JNBeitrag_FE.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_FE.IsReadOnly = True
        Me.curCalc_JNBeitrag_FE.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_FE.Location = New System.Drawing.Point(340, 559)
        Me.curCalc_JNBeitrag_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_FE.Name = "curCalc_JNBeitrag_FE"
        Me.curCalc_JNBeitrag_FE.NullByDisabled = True
        Me.curCalc_JNBeitrag_FE.NumericFormat = "n2"
        Me.curCalc_JNBeitrag_FE.Precision = 2
        Me.curCalc_JNBeitrag_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_FE.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_FE.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_FE.Round1000 = False
        Me.curCalc_JNBeitrag_FE.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_FE.ShowZeroValue = False
        Me.curCalc_JNBeitrag_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_FE.TabIndex = 102
        Me.curCalc_JNBeitrag_FE.TabStop = False
        '
        'lblCalc_JNBeitrag_GG
        '
        Me.lblCalc_JNBeitrag_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_JNBeitrag_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_JNBeitrag_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_JNBeitrag_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_JNBeitrag_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCalc_JNBeitrag_GG.Location = New System.Drawing.Point(12, 565)
        Me.lblCalc_JNBeitrag_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_JNBeitrag_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_JNBeitrag_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_JNBeitrag_GG.Name = "lblCalc_JNBeitrag_GG"
        Me.lblCalc_JNBeitrag_GG.Size = New System.Drawing.Size(270, 14)
        Me.lblCalc_JNBeitrag_GG.TabIndex = 101
        Me.lblCalc_JNBeitrag_GG.Text = "Jahresnettobeitrag (ggf. Mindestbeitrag)"
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR17.Location = New System.Drawing.Point(675, 533)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR17.TabIndex = 100
        Me.GenLabelEUR17.Text = "€"
        '
        'curCalc_DNL_ST
        '
        Me.curCalc_DNL_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_DNL_ST.EditValue = ""
        Me.curCalc_DNL_ST.Fehlermeldung = Nothing
        Me.curCalc_DNL_ST.HideValueByDisabling = False
        Me.curCalc_DNL_ST.IsError = False
        Me.curCalc_DNL_ST.IsPflichtfeld = False

    End Sub

End Class
