Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        'GenLabel7
        '
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel7.TabIndex = 6
        Me.GenLabel7.Text = "ST"
        Me.GenLabel7.ToolTip = "Sturm"
        Me.GenLabel7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel8.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel8.TabIndex = 2
        Me.GenLabel8.Text = "FE"
        Me.GenLabel8.ToolTip = "Feuer"
        Me.GenLabel8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'unitCalc_Elementar_F
        '
        Me.unitCalc_Elementar_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Elementar_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Elementar_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Elementar_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Elementar_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Elementar_F.Location = New System.Drawing.Point(644, 123)
        Me.unitCalc_Elementar_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Elementar_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Elementar_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Elementar_F.Name = "unitCalc_Elementar_F"
        Me.unitCalc_Elementar_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Elementar_F.TabIndex = 12
        Me.unitCalc_Elementar_F.Text = "‰"
        '
        'bsCalc_Elementar_ST
        '
        Me.bsCalc_Elementar_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.EditValue = ""
        Me.bsCalc_Elementar_ST.Fehlermeldung = Nothing
        Me.bsCalc_Elementar_ST.HideValueByDisabling = False
        Me.bsCalc_Elementar_ST.IsError = False
        Me.bsCalc_Elementar_ST.IsPflichtfeld = False
        Me.bsCalc_Elementar_ST.IsReadOnly = True
        Me.bsCalc_Elementar_ST.KillValueByDisabling = True
        Me.bsCalc_Elementar_ST.Location = New System.Drawing.Point(580, 118)
        Me.bsCalc_Elementar_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Elementar_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Elementar_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Elementar_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Elementar_ST.Name = "bsCalc_Elementar_ST"
        Me.bsCalc_Elementar_ST.NullByDisabled = True
        Me.bsCalc_Elementar_ST.NumericFormat = "n3"
        Me.bsCalc_Elementar_ST.Precision = 3
        Me.bsCalc_Elementar_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Elementar_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Elementar_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AutoHeight = False
        Me.bsCalc_Elementar_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Elementar_ST.Properties.ReadOnly = True
        Me.bsCalc_Elementar_ST.Round1000 = False
        Me.bsCalc_Elementar_ST.ShowErrorMsg = True
        Me.bsCalc_Elementar_ST.ShowZeroValue = False
        Me.bsCalc_Elementar_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Elementar_ST.TabIndex = 11
        Me.bsCalc_Elementar_ST.TabStop = False
        '
        'unitCalc_Fahrzeuganprall_F
        '
        Me.unitCalc_Fahrzeuganprall_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Fahrzeuganprall_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Fahrzeuganprall_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(404, 90)
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Fahrzeuganprall_F.Name = "unitCalc_Fahrzeuganprall_F"
        Me.unitCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Fahrzeuganprall_F.TabIndex = 9
        Me.unitCalc_Fahrzeuganprall_F.Text = "‰"
        '
        'bsCalc_Fahrzeuganprall_F
        '
        Me.bsCalc_Fahrzeuganprall_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.EditValue = ""
        Me.bsCalc_Fahrzeuganprall_F.Fehlermeldung = Nothing
        Me.bsCalc_Fahrzeuganprall_F.HideValueByDisabling = False
        Me.bsCalc_Fahrzeuganprall_F.IsError = False
        Me.bsCalc_Fahrzeuganprall_F.IsPflichtfeld = False
        Me.bsCalc_Fahrzeuganprall_F.IsReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.KillValueByDisabling = True
        Me.bsCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(340, 85)
        Me.bsCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Fahrzeuganprall_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Fahrzeuganprall_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Fahrzeuganprall_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Fahrzeuganprall_F.Name = "bsCalc_Fahrzeuganprall_F"
        Me.bsCalc_Fahrzeuganprall_F.NullByDisabled = True
        Me.bsCalc_Fahrzeuganprall_F.NumericFormat = "n3"
        Me.bsCalc_Fahrzeuganprall_F.Precision = 3
        Me.bsCalc_Fahrzeuganprall_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AutoHeight = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.ReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.Round1000 = False
        Me.bsCalc_Fahrzeuganprall_F.ShowErrorMsg = True
        Me.bsCalc_Fahrzeuganprall_F.ShowZeroValue = False
        Me.bsCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Fahrzeuganprall_F.TabIndex = 8
        Me.bsCalc_Fahrzeuganprall_F.TabStop = False
        '
        'chkCalc_Opt3_Elementar
        '
        Me.chkCalc_Opt3_Elementar.Fehlermeldung = Nothing
        Me.chkCalc_Opt3_Elementar.IsError = False
        Me.chkCalc_Opt3_Elementar.IsPflichtfeld = False
        Me.chkCalc_Opt3_Elementar.KillCheckByDisabling = False
        Me.chkCalc_Opt3_Elementar.Location = New System.Drawing.Point(9, 120)
        Me.chkCalc_Opt3_Elementar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt3_Elementar.Name = "chkCalc_Opt3_Elementar"
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.Caption = "Weitere Elementarschäden"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt3_Elementar.Size = New System.Drawing.Size(312, 19)
        Me.chkCalc_Opt3_Elementar.TabIndex = 10
        Me.chkCalc_Opt3_Elementar.Tag = "Save"
        '
        'unitCalc_Unruhen_F
        '
        Me.unitCalc_Unruhen_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Unruhen_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Unruhen_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Unruhen_F.Location = New System.Drawing.Point(404, 52)
        Me.unitCalc_Unruhen_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Unruhen_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Unruhen_F.Name = "unitCalc_Unruhen_F"
        Me.unitCalc_Unruhen_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Unruhen_F.TabIndex = 4
        Me.unitCalc_Unruhen_F.Text = "‰"
        '
        'bsCalc_Unruhen_F
        '
        Me.bsCalc_Unruhen_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.EditValue = ""
        Me.bsCalc_Unruhen_F.Fehlermeldung = Nothing
        Me.bsCalc_Unruhen_F.HideValueByDisabling = False
        Me.bsCalc_Unruhen_F.IsError = False
        Me.bsCalc_Unruhen_F.IsPflichtfeld = False
        Me.bsCalc_Unruhen_F.IsReadOnly = True
        Me.bsCalc_Unruhen_F.KillValueByDisabling = True
        Me.bsCalc_Unruhen_F.Location = New System.Drawing.Point(340, 49)
        Me.bsCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Unruhen_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Unruhen_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Unruhen_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Unruhen_F.Name = "bsCalc_Unruhen_F"
        Me.bsCalc_Unruhen_F.NullByDisabled = True
        Me.bsCalc_Unruhen_F.NumericFormat = "n3"
        Me.bsCalc_Unruhen_F.Precision = 3
        Me.bsCalc_Unruhen_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Unruhen_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Unruhen_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AutoHeight = False
        Me.bsCalc_Unruhen_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Unruhen_F.Properties.ReadOnly = True
        Me.bsCalc_Unruhen_F.Round1000 = False
        Me.bsCalc_Unruhen_F.ShowErrorMsg = True
        Me.bsCalc_Unruhen_F.ShowZeroValue = False
        Me.bsCalc_Unruhen_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Unruhen_F.TabIndex = 3
        Me.bsCalc_Unruhen_F.TabStop = False
        '
        'chkCalc_Opt2_Fahrzeuganprall
        '
        Me.chkCalc_Opt2_Fahrzeuganprall.Fehlermeldung = Nothing
        Me.chkCalc_Opt2_Fahrzeuganprall.IsError = False
        Me.chkCalc_Opt2_Fahrzeuganprall.IsPflichtfeld = False
        Me.chkCalc_Opt2_Fahrzeuganprall.KillCheckByDisabling = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Location = New System.Drawing.Point(9, 87)
        Me.chkCalc_Opt2_Fahrzeuganprall.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt2_Fahrzeuganprall.Name = "chkCalc_Opt2_Fahrzeuganprall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Caption = "Fahrzeuganprall, Rauch, Überschallknall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Size = New System.Drawing.Size(312, 19)
        Me.chkCalc_Opt2_Fahrzeuganprall.TabIndex = 7
        Me.chkCalc_Opt2_Fahrzeuganprall.Tag = "Save"
        '
        'chkCalc_Opt1_Unruhen
        '
        Me.chkCalc_Opt1_Unruhen.Fehlermeldung = Nothing
        Me.chkCalc_Opt1_Unruhen.IsError = False
        Me.chkCalc_Opt1_Unruhen.IsPflichtfeld = False
        Me.chkCalc_Opt1_Unruhen.KillCheckByDisabling = False
        Me.chkCalc_Opt1_Unruhen.Location = New System.Drawing.Point(9, 52)
        Me.chkCalc_Opt1_Unruhen.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt1_Unruhen.Name = "chkCalc_Opt1_Unruhen"
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.Caption = ""
        Me.chkCalc_Opt1_Unruhen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt1_Unruhen.Size = New System.Drawing.Size(321, 19)
        Me.chkCalc_Opt1_Unruhen.TabIndex = 0
        Me.chkCalc_Opt1_Unruhen.Tag = "Save"
        '
        'grp05BesGefahren
        '
        Me.grp05BesGefahren.AktivesPanel = False
        Me.grp05BesGefahren.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp05BesGefahren.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp05BesGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05BesGefahren.Appearance.Options.UseBackColor = True
        Me.grp05BesGefahren.Appearance.Options.UseBorderColor = True
        Me.grp05BesGefahren.Appearance.Options.UseFont = True
        Me.grp05BesGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05BesGefahren.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp05BesGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp05BesGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp05BesGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel2)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_ST)
        Me.grp05BesGefahren.Controls.Add(Me.GenLabel1)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_LW)
        Me.grp05BesGefahren.Controls.Add(Me.PictureBox4)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag5_F)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag4_F)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalc_3_ST)
        Me.grp05BesGefahren.Controls.Add(Me.unitGG_Zuschlag6_ST)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag6_ST)
        Me.grp05BesGefahren.Controls.Add(Me.LabelControl44)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag4_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag5_ST)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag2_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag2_F)
        Me.grp05BesGefahren.Controls.Add(Me.unitCalc_Zuschlag1_F)
        Me.grp05BesGefahren.Controls.Add(Me.perCalc_Zuschlag1_F)
        Me.grp05BesGefahren.Controls.Add(Me.lblCalc_3_F)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag5)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag6)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag4)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag2)
        Me.grp05BesGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag1)
        Me.grp05BesGefahren.FireScrollEventOnMouseWheel = True
        Me.grp05BesGefahren.Label = "Besondere Gefahrenverhältnisse (gemäß Ziffer 5.2)"
        Me.grp05BesGefahren.Location = New System.Drawing.Point(0, 565)
        Me.grp05BesGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp05BesGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp05BesGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp05BesGefahren.Name = "grp05BesGefahren"
        Me.grp05BesGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp05BesGefahren.Size = New System.Drawing.Size(910, 184)
        Me.grp05BesGefahren.TabIndex = 3
        Me.grp05BesGefahren.UseDisabledStatePainter = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(644, 213)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel2.TabIndex = 22
        Me.GenLabel2.Text = "%"
        Me.GenLabel2.Visible = False
    End Sub

End Class
