Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.Properties.ReadOnly = True
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit3.TabIndex = 30
        Me.GenNumericEdit3.TabStop = False
        Me.GenNumericEdit3.Visible = False
        '
        'GenLabel16
        '
        Me.GenLabel16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel16.Location = New System.Drawing.Point(580, 27)
        Me.GenLabel16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel16.Name = "GenLabel16"
        Me.GenLabel16.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel16.TabIndex = 7
        Me.GenLabel16.Text = "ST"
        Me.GenLabel16.ToolTip = "Sturm"
        Me.GenLabel16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GenLabel17
        '
        Me.GenLabel17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel17.Location = New System.Drawing.Point(524, 254)
        Me.GenLabel17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel17.Name = "GenLabel17"
        Me.GenLabel17.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel17.TabIndex = 29
        Me.GenLabel17.Text = "%"
        Me.GenLabel17.Visible = False
        '
        'GenNumericEdit5
        '
        Me.GenNumericEdit5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.EditValue = ""
        Me.GenNumericEdit5.Fehlermeldung = Nothing
        Me.GenNumericEdit5.HideValueByDisabling = False
        Me.GenNumericEdit5.IsError = False
        Me.GenNumericEdit5.IsPflichtfeld = False
        Me.GenNumericEdit5.IsReadOnly = True
        Me.GenNumericEdit5.KillValueByDisabling = True
        Me.GenNumericEdit5.Location = New System.Drawing.Point(460, 249)
        Me.GenNumericEdit5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit5.Name = "GenNumericEdit5"
        Me.GenNumericEdit5.NullByDisabled = True
        Me.GenNumericEdit5.NumericFormat = "n1"
        Me.GenNumericEdit5.Precision = 1
        Me.GenNumericEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit5.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AutoHeight = False
        Me.GenNumericEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatString = "n2"
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit5.Properties.ReadOnly = True
        Me.GenNumericEdit5.Round1000 = False
        Me.GenNumericEdit5.ShowErrorMsg = True
        Me.GenNumericEdit5.ShowZeroValue = False
        Me.GenNumericEdit5.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit5.TabIndex = 28
        Me.GenNumericEdit5.TabStop = False
        Me.GenNumericEdit5.Visible = False
        '
        'GenLabel18
        '
        Me.GenLabel18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel18.Location = New System.Drawing.Point(13, 251)
        Me.GenLabel18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel18.Name = "GenLabel18"
        Me.GenLabel18.Size = New System.Drawing.Size(107, 14)
        Me.GenLabel18.TabIndex = 25
        Me.GenLabel18.Text = "Gesamtzuschlag"
        Me.GenLabel18.Visible = False
        '
        'GenLabel19
        '
        Me.GenLabel19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel19.Location = New System.Drawing.Point(460, 27)
        Me.GenLabel19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel19.Name = "GenLabel19"
        Me.GenLabel19.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel19.TabIndex = 4
        Me.GenLabel19.Text = "LW"
        Me.GenLabel19.ToolTip = "Leitungswasser"
        Me.GenLabel19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GenLabel20
        '
        Me.GenLabel20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel20.Location = New System.Drawing.Point(404, 254)
        Me.GenLabel20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel20.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel20.Name = "GenLabel20"
        Me.GenLabel20.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel20.TabIndex = 27
        Me.GenLabel20.Text = "%"
        Me.GenLabel20.Visible = False
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = ""
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = False
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = True
        Me.GenNumericEdit6.KillValueByDisabling = True
        Me.GenNumericEdit6.Location = New System.Drawing.Point(340, 249)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
        Me.GenNumericEdit6.NumericFormat = "n1"
        Me.GenNumericEdit6.Precision = 1
        Me.GenNumericEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit6.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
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
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AutoHeight = False
        Me.GenNumericEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatString = "n2"
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit6.Properties.ReadOnly = True
        Me.GenNumericEdit6.Round1000 = False
        Me.GenNumericEdit6.ShowErrorMsg = True
        Me.GenNumericEdit6.ShowZeroValue = False
        Me.GenNumericEdit6.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit6.TabIndex = 26
        Me.GenNumericEdit6.TabStop = False
        Me.GenNumericEdit6.Visible = False
        '
        'perSN_FE
        '
        Me.perSN_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_FE.EditValue = ""
        Me.perSN_FE.Fehlermeldung = Nothing
        Me.perSN_FE.HideValueByDisabling = True
        Me.perSN_FE.IsError = False
        Me.perSN_FE.IsPflichtfeld = False
        Me.perSN_FE.IsReadOnly = False
        Me.perSN_FE.KillValueByDisabling = False
        Me.perSN_FE.Location = New System.Drawing.Point(340, 47)
        Me.perSN_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perSN_FE.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSN_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSN_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSN_FE.Name = "perSN_FE"
        Me.perSN_FE.NullByDisabled = True
        Me.perSN_FE.NumericFormat = "n1"
        Me.perSN_FE.Precision = 1
        Me.perSN_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSN_FE.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perSN_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.Appearance.Options.UseBackColor = True
        Me.perSN_FE.Properties.Appearance.Options.UseFont = True
        Me.perSN_FE.Properties.Appearance.Options.UseForeColor = True
        Me.perSN_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.perSN_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSN_FE.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSN_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSN_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_FE.Properties.AutoHeight = False
        Me.perSN_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSN_FE.Properties.DisplayFormat.FormatString = "n2"
        Me.perSN_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perSN_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSN_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSN_FE.Round1000 = False
        Me.perSN_FE.ShowErrorMsg = True
        Me.perSN_FE.ShowZeroValue = False
        Me.perSN_FE.Size = New System.Drawing.Size(60, 25)
        Me.perSN_FE.TabIndex = 2
        '
        'GenLabel23
        '
        Me.GenLabel23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel23.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel23.Name = "GenLabel23"
        Me.GenLabel23.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel23.TabIndex = 1
        Me.GenLabel23.Text = "FE"
        Me.GenLabel23.ToolTip = "Feuer"
        Me.GenLabel23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'grp03BS
        '
        Me.grp03BS.AktivesPanel = False
        Me.grp03BS.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03BS.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03BS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BS.Appearance.Options.UseBackColor = True
        Me.grp03BS.Appearance.Options.UseBorderColor = True
        Me.grp03BS.Appearance.Options.UseFont = True
        Me.grp03BS.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03BS.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03BS.AppearanceCaption.Options.UseFont = True
        Me.grp03BS.AppearanceCaption.Options.UseForeColor = True
        Me.grp03BS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03BS.Controls.Add(Me.GenLabel3)
        Me.grp03BS.Controls.Add(Me.lblCalcGrundbeitragssatz)
        Me.grp03BS.Controls.Add(Me.lblAbweichungGesamt)
        Me.grp03BS.Controls.Add(Me.chkCalc_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_GS)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_ST)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_GS)
        Me.grp03BS.Controls.Add(Me.chkCalc_ST)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_LW)
        Me.grp03BS.Controls.Add(Me.lblAnfrage_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_ST)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_Abw_LW)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_F)
        Me.grp03BS.Controls.Add(Me.perCalc_Abw_F)
        Me.grp03BS.Controls.Add(Me.unitCalc_GBS_LW)
        Me.grp03BS.Controls.Add(Me.bsCalc_GBS_LW)
        Me.grp03BS.Controls.Add(Me.chkCalc_LW)
        Me.grp03BS.Controls.Add(Me.lblAbweichenderGrundbeitrag)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_F)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_F)
        Me.grp03BS.Controls.Add(Me.bsCalc_ABS_ST)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_LW)
        Me.grp03BS.Controls.Add(Me.unitCalc_ABS_ST)
        Me.grp03BS.FireScrollEventOnMouseWheel = True
        Me.grp03BS.Label = "Grundbeitragssatz"
        Me.grp03BS.Location = New System.Drawing.Point(0, 194)
        Me.grp03BS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03BS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03BS.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03BS.Name = "grp03BS"
        Me.grp03BS.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03BS.Size = New System.Drawing.Size(910, 163)
        Me.grp03BS.TabIndex = 1
        Me.grp03BS.UseDisabledStatePainter = False
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 31)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(163, 14)
        Me.GenLabel3.TabIndex = 0
        Me.GenLabel3.Text = "Zu versichernde Gefahren"
        '
        'lblCalcGrundbeitragssatz
        '
        Me.lblCalcGrundbeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGrundbeitragssatz.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcGrundbeitragssatz.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcGrundbeitragssatz.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcGrundbeitragssatz.Location = New System.Drawing.Point(13, 63)
        Me.lblCalcGrundbeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGrundbeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGrundbeitragssatz.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGrundbeitragssatz.Name = "lblCalcGrundbeitragssatz"
        Me.lblCalcGrundbeitragssatz.Size = New System.Drawing.Size(295, 14)
        Me.lblCalcGrundbeitragssatz.TabIndex = 4
        Me.lblCalcGrundbeitragssatz.Text = "Beitragssatz"
        '
        'lblAbweichungGesamt
        '
        Me.lblAbweichungGesamt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblAbweichungGesamt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAbweichungGesamt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAbweichungGesamt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAbweichungGesamt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAbweichungGesamt.Location = New System.Drawing.Point(13, 127)
        Me.lblAbweichungGesamt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichungGesamt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichungGesamt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichungGesamt.Name = "lblAbweichungGesamt"
        Me.lblAbweichungGesamt.Size = New System.Drawing.Size(132, 14)
        Me.lblAbweichungGesamt.TabIndex = 10
        Me.lblAbweichungGesamt.Text = "Abweichung gesamt"
        '
        'chkCalc_F
        '
        Me.chkCalc_F.Fehlermeldung = Nothing
        Me.chkCalc_F.IsError = False
        Me.chkCalc_F.IsPflichtfeld = False
        Me.chkCalc_F.KillCheckByDisabling = True
        Me.chkCalc_F.Location = New System.Drawing.Point(340, 27)
        Me.chkCalc_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_F.Name = "chkCalc_F"
        Me.chkCalc_F.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_F.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_F.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_F.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_F.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_F.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_F.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_F.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_F.Properties.Caption = "FE"
        Me.chkCalc_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_F.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_F.TabIndex = 1
        Me.chkCalc_F.Tag = "Save"
        Me.chkCalc_F.ToolTip = "Feuer"
        Me.chkCalc_F.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'perCalc_Abw_GS
        '
        Me.perCalc_Abw_GS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_GS.EditValue = ""
        Me.perCalc_Abw_GS.Fehlermeldung = Nothing
        Me.perCalc_Abw_GS.HideValueByDisabling = False
        Me.perCalc_Abw_GS.IsError = False
        Me.perCalc_Abw_GS.IsPflichtfeld = False
        Me.perCalc_Abw_GS.IsReadOnly = True
        Me.perCalc_Abw_GS.KillValueByDisabling = True
        Me.perCalc_Abw_GS.Location = New System.Drawing.Point(701, 123)
        Me.perCalc_Abw_GS.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Abw_GS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Abw_GS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Abw_GS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Abw_GS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Abw_GS.Name = "perCalc_Abw_GS"
        Me.perCalc_Abw_GS.NullByDisabled = True
        Me.perCalc_Abw_GS.NumericFormat = "n1"
        Me.perCalc_Abw_GS.Precision = 1
        Me.perCalc_Abw_GS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Abw_GS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Abw_GS.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Abw_GS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_GS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_GS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_GS.Properties.AutoHeight = False
        Me.perCalc_Abw_GS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Abw_GS.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_GS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_GS.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_GS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_GS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat

    End Sub

End Class
