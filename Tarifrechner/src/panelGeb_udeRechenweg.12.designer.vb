Partial Public Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me.curCalc_ZS3_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS3_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS3_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS3_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS3_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS3_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS3_FE.Properties.ReadOnly = True
        Me.curCalc_ZS3_FE.Round1000 = False
        Me.curCalc_ZS3_FE.ShowErrorMsg = True
        Me.curCalc_ZS3_FE.ShowZeroValue = False
        Me.curCalc_ZS3_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS3_FE.TabIndex = 88
        Me.curCalc_ZS3_FE.TabStop = False
        '
        'lblCalc_ZS3y_GG
        '
        Me.lblCalc_ZS3y_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_ZS3y_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_ZS3y_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_ZS3y_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_ZS3y_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_ZS3y_GG.Location = New System.Drawing.Point(12, 501)
        Me.lblCalc_ZS3y_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_ZS3y_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_ZS3y_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_ZS3y_GG.Name = "lblCalc_ZS3y_GG"
        Me.lblCalc_ZS3y_GG.Size = New System.Drawing.Size(104, 14)
        Me.lblCalc_ZS3y_GG.TabIndex = 87
        Me.lblCalc_ZS3y_GG.Text = "Zwischensumme"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(675, 469)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR14.TabIndex = 86
        Me.GenLabelEUR14.Text = "€"
        '
        'curCalc_KNL_ST
        '
        Me.curCalc_KNL_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_ST.EditValue = ""
        Me.curCalc_KNL_ST.Fehlermeldung = Nothing
        Me.curCalc_KNL_ST.HideValueByDisabling = False
        Me.curCalc_KNL_ST.IsError = False
        Me.curCalc_KNL_ST.IsPflichtfeld = False
        Me.curCalc_KNL_ST.IsReadOnly = True
        Me.curCalc_KNL_ST.KillValueByDisabling = True
        Me.curCalc_KNL_ST.Location = New System.Drawing.Point(580, 463)
        Me.curCalc_KNL_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_ST.Name = "curCalc_KNL_ST"
        Me.curCalc_KNL_ST.NullByDisabled = True
        Me.curCalc_KNL_ST.NumericFormat = "n2"
        Me.curCalc_KNL_ST.Precision = 2
        Me.curCalc_KNL_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_KNL_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_KNL_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_ST.Properties.AutoHeight = False
        Me.curCalc_KNL_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_KNL_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_KNL_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_KNL_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_KNL_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_KNL_ST.Properties.ReadOnly = True
        Me.curCalc_KNL_ST.Round1000 = False
        Me.curCalc_KNL_ST.ShowErrorMsg = True
        Me.curCalc_KNL_ST.ShowZeroValue = False
        Me.curCalc_KNL_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_KNL_ST.TabIndex = 85
        Me.curCalc_KNL_ST.TabStop = False
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR15.Location = New System.Drawing.Point(555, 469)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR15.TabIndex = 84
        Me.GenLabelEUR15.Text = "€"
        '
        'curCalc_KNL_LW
        '
        Me.curCalc_KNL_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_LW.EditValue = ""
        Me.curCalc_KNL_LW.Fehlermeldung = Nothing
        Me.curCalc_KNL_LW.HideValueByDisabling = False
        Me.curCalc_KNL_LW.IsError = False
        Me.curCalc_KNL_LW.IsPflichtfeld = False
        Me.curCalc_KNL_LW.IsReadOnly = True
        Me.curCalc_KNL_LW.KillValueByDisabling = True
        Me.curCalc_KNL_LW.Location = New System.Drawing.Point(460, 463)
        Me.curCalc_KNL_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_LW.Name = "curCalc_KNL_LW"
        Me.curCalc_KNL_LW.NullByDisabled = True
        Me.curCalc_KNL_LW.NumericFormat = "n2"
        Me.curCalc_KNL_LW.Precision = 2
        Me.curCalc_KNL_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_KNL_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_KNL_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_LW.Properties.AutoHeight = False
        Me.curCalc_KNL_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_KNL_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_KNL_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_KNL_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_KNL_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_KNL_LW.Properties.ReadOnly = True
        Me.curCalc_KNL_LW.Round1000 = False
        Me.curCalc_KNL_LW.ShowErrorMsg = True
        Me.curCalc_KNL_LW.ShowZeroValue = False
        Me.curCalc_KNL_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_KNL_LW.TabIndex = 83
        Me.curCalc_KNL_LW.TabStop = False
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(435, 469)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR16.TabIndex = 82
        Me.GenLabelEUR16.Text = "€"
        '
        'curCalc_KNL_FE
        '
        Me.curCalc_KNL_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_FE.EditValue = ""
        Me.curCalc_KNL_FE.Fehlermeldung = Nothing
        Me.curCalc_KNL_FE.HideValueByDisabling = False
        Me.curCalc_KNL_FE.IsError = False
        Me.curCalc_KNL_FE.IsPflichtfeld = False
        Me.curCalc_KNL_FE.IsReadOnly = True
        Me.curCalc_KNL_FE.KillValueByDisabling = True
        Me.curCalc_KNL_FE.Location = New System.Drawing.Point(340, 463)
        Me.curCalc_KNL_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_KNL_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_KNL_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_KNL_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_KNL_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_KNL_FE.Name = "curCalc_KNL_FE"
        Me.curCalc_KNL_FE.NullByDisabled = True
        Me.curCalc_KNL_FE.NumericFormat = "n2"
        Me.curCalc_KNL_FE.Precision = 2
        Me.curCalc_KNL_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_KNL_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_KNL_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_KNL_FE.Properties.Appearance.Options.UseFont = True
        Me.curCalc_KNL_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_KNL_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_KNL_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_KNL_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_KNL_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_KNL_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_KNL_FE.Properties.AutoHeight = False
        Me.curCalc_KNL_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_KNL_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_KNL_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_FE.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_KNL_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_KNL_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_KNL_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_KNL_FE.Properties.ReadOnly = True
        Me.curCalc_KNL_FE.Round1000 = False
        Me.curCalc_KNL_FE.ShowErrorMsg = True
        Me.curCalc_KNL_FE.ShowZeroValue = False
        Me.curCalc_KNL_FE.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_KNL_FE.TabIndex = 81
        Me.curCalc_KNL_FE.TabStop = False
        '
        'lblCalc_KNL_GG
        '
        Me.lblCalc_KNL_GG.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_KNL_GG.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_KNL_GG.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_KNL_GG.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_KNL_GG.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_KNL_GG.Location = New System.Drawing.Point(12, 469)
        Me.lblCalc_KNL_GG.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_KNL_GG.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_KNL_GG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCalc_KNL_GG.Name = "lblCalc_KNL_GG"
        Me.lblCalc_KNL_GG.Size = New System.Drawing.Size(169, 14)
        Me.lblCalc_KNL_GG.TabIndex = 80
        Me.lblCalc_KNL_GG.Text = "./. Komplettschutznachlass"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(675, 437)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR11.TabIndex = 79
        Me.GenLabelEUR11.Text = "€"
        '
        'curCalc_ZS2_ST
        '
        Me.curCalc_ZS2_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_ST.EditValue = ""
        Me.curCalc_ZS2_ST.Fehlermeldung = Nothing
        Me.curCalc_ZS2_ST.HideValueByDisabling = False
        Me.curCalc_ZS2_ST.IsError = False
        Me.curCalc_ZS2_ST.IsPflichtfeld = False
        Me.curCalc_ZS2_ST.IsReadOnly = True
        Me.curCalc_ZS2_ST.KillValueByDisabling = True
        Me.curCalc_ZS2_ST.Location = New System.Drawing.Point(580, 431)
        Me.curCalc_ZS2_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS2_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS2_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS2_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS2_ST.Name = "curCalc_ZS2_ST"
        Me.curCalc_ZS2_ST.NullByDisabled = True
        Me.curCalc_ZS2_ST.NumericFormat = "n2"
        Me.curCalc_ZS2_ST.Precision = 2
        Me.curCalc_ZS2_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS2_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS2_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS2_ST.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS2_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS2_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS2_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS2_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS2_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_ST.Properties.AutoHeight = False
        Me.curCalc_ZS2_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS2_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS2_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_ST.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS2_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS2_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS2_ST.Properties.ReadOnly = True
        Me.curCalc_ZS2_ST.Round1000 = False
        Me.curCalc_ZS2_ST.ShowErrorMsg = True
        Me.curCalc_ZS2_ST.ShowZeroValue = False
        Me.curCalc_ZS2_ST.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS2_ST.TabIndex = 78
        Me.curCalc_ZS2_ST.TabStop = False
        '
        'GenLabelEUR12
        '
        Me.GenLabelEUR12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR12.Location = New System.Drawing.Point(555, 437)
        Me.GenLabelEUR12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR12.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR12.Name = "GenLabelEUR12"
        Me.GenLabelEUR12.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR12.TabIndex = 77
        Me.GenLabelEUR12.Text = "€"
        '
        'curCalc_ZS2_LW
        '
        Me.curCalc_ZS2_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_LW.EditValue = ""
        Me.curCalc_ZS2_LW.Fehlermeldung = Nothing
        Me.curCalc_ZS2_LW.HideValueByDisabling = False
        Me.curCalc_ZS2_LW.IsError = False
        Me.curCalc_ZS2_LW.IsPflichtfeld = False
        Me.curCalc_ZS2_LW.IsReadOnly = True
        Me.curCalc_ZS2_LW.KillValueByDisabling = True
        Me.curCalc_ZS2_LW.Location = New System.Drawing.Point(460, 431)
        Me.curCalc_ZS2_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS2_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS2_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS2_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS2_LW.Name = "curCalc_ZS2_LW"
        Me.curCalc_ZS2_LW.NullByDisabled = True
        Me.curCalc_ZS2_LW.NumericFormat = "n2"
        Me.curCalc_ZS2_LW.Precision = 2
        Me.curCalc_ZS2_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_ZS2_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_ZS2_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_ZS2_LW.Properties.Appearance.Options.UseFont = True
        Me.curCalc_ZS2_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_ZS2_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_ZS2_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_ZS2_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_ZS2_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_ZS2_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_ZS2_LW.Properties.AutoHeight = False
        Me.curCalc_ZS2_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_ZS2_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_ZS2_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_LW.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_ZS2_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_ZS2_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_ZS2_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_ZS2_LW.Properties.ReadOnly = True
        Me.curCalc_ZS2_LW.Round1000 = False
        Me.curCalc_ZS2_LW.ShowErrorMsg = True
        Me.curCalc_ZS2_LW.ShowZeroValue = False
        Me.curCalc_ZS2_LW.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_ZS2_LW.TabIndex = 76
        Me.curCalc_ZS2_LW.TabStop = False
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(435, 437)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR13.TabIndex = 75
        Me.GenLabelEUR13.Text = "€"
        '
        'curCalc_ZS2_FE
        '
        Me.curCalc_ZS2_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_FE.EditValue = ""
        Me.curCalc_ZS2_FE.Fehlermeldung = Nothing
        Me.curCalc_ZS2_FE.HideValueByDisabling = False
        Me.curCalc_ZS2_FE.IsError = False
        Me.curCalc_ZS2_FE.IsPflichtfeld = False
        Me.curCalc_ZS2_FE.IsReadOnly = True
        Me.curCalc_ZS2_FE.KillValueByDisabling = True
        Me.curCalc_ZS2_FE.Location = New System.Drawing.Point(340, 431)
        Me.curCalc_ZS2_FE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_ZS2_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_ZS2_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_ZS2_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_ZS2_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_ZS2_FE.Name = "curCalc_ZS2_FE"
    End Sub

End Class
