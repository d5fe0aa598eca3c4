Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        '
        'perCalc_Abw_F
        '
        Me.perCalc_Abw_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Abw_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_F.Properties.AutoHeight = False
        Me.perCalc_Abw_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Abw_F.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Abw_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_F.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Abw_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Abw_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Abw_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Abw_F.Properties.ReadOnly = True
        Me.perCalc_Abw_F.Round1000 = False
        Me.perCalc_Abw_F.ShowErrorMsg = True
        Me.perCalc_Abw_F.ShowZeroValue = False
        Me.perCalc_Abw_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Abw_F.TabIndex = 11
        Me.perCalc_Abw_F.TabStop = False
        '
        'unitCalc_GBS_LW
        '
        Me.unitCalc_GBS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_GBS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitCalc_GBS_LW.Location = New System.Drawing.Point(524, 64)
        Me.unitCalc_GBS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_LW.Name = "unitCalc_GBS_LW"
        Me.unitCalc_GBS_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_LW.TabIndex = 10
        Me.unitCalc_GBS_LW.Text = "‰"
        '
        'bsCalc_GBS_LW
        '
        Me.bsCalc_GBS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.EditValue = ""
        Me.bsCalc_GBS_LW.Fehlermeldung = Nothing
        Me.bsCalc_GBS_LW.HideValueByDisabling = False
        Me.bsCalc_GBS_LW.IsError = False
        Me.bsCalc_GBS_LW.IsPflichtfeld = False
        Me.bsCalc_GBS_LW.IsReadOnly = True
        Me.bsCalc_GBS_LW.KillValueByDisabling = True
        Me.bsCalc_GBS_LW.Location = New System.Drawing.Point(460, 59)
        Me.bsCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_GBS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_GBS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_GBS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_GBS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_GBS_LW.Name = "bsCalc_GBS_LW"
        Me.bsCalc_GBS_LW.NullByDisabled = True
        Me.bsCalc_GBS_LW.NumericFormat = "n5"
        Me.bsCalc_GBS_LW.Precision = 5
        Me.bsCalc_GBS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_GBS_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_GBS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_GBS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_GBS_LW.Properties.AutoHeight = False
        Me.bsCalc_GBS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_GBS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_GBS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_GBS_LW.Properties.ReadOnly = True
        Me.bsCalc_GBS_LW.Round1000 = False
        Me.bsCalc_GBS_LW.ShowErrorMsg = True
        Me.bsCalc_GBS_LW.ShowZeroValue = False
        Me.bsCalc_GBS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_GBS_LW.TabIndex = 8
        Me.bsCalc_GBS_LW.TabStop = False
        '
        'chkCalc_LW
        '
        Me.chkCalc_LW.Fehlermeldung = Nothing
        Me.chkCalc_LW.IsError = False
        Me.chkCalc_LW.IsPflichtfeld = False
        Me.chkCalc_LW.KillCheckByDisabling = True
        Me.chkCalc_LW.Location = New System.Drawing.Point(460, 27)
        Me.chkCalc_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_LW.Name = "chkCalc_LW"
        Me.chkCalc_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_LW.Properties.Caption = "LW"
        Me.chkCalc_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_LW.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_LW.TabIndex = 2
        Me.chkCalc_LW.Tag = "Save"
        Me.chkCalc_LW.ToolTip = "Leitungswasser"
        Me.chkCalc_LW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'lblAbweichenderGrundbeitrag
        '
        Me.lblAbweichenderGrundbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblAbweichenderGrundbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblAbweichenderGrundbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAbweichenderGrundbeitrag.Location = New System.Drawing.Point(13, 95)
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichenderGrundbeitrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichenderGrundbeitrag.Name = "lblAbweichenderGrundbeitrag"
        Me.lblAbweichenderGrundbeitrag.Size = New System.Drawing.Size(210, 14)
        Me.lblAbweichenderGrundbeitrag.TabIndex = 0
        Me.lblAbweichenderGrundbeitrag.Text = "Abweichender Grundbeitragssatz"
        '
        'bsCalc_ABS_LW
        '
        Me.bsCalc_ABS_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_LW.EditValue = ""
        Me.bsCalc_ABS_LW.Enabled = False
        Me.bsCalc_ABS_LW.Fehlermeldung = Nothing
        Me.bsCalc_ABS_LW.HideValueByDisabling = True
        Me.bsCalc_ABS_LW.IsError = False
        Me.bsCalc_ABS_LW.IsPflichtfeld = False
        Me.bsCalc_ABS_LW.IsReadOnly = False
        Me.bsCalc_ABS_LW.KillValueByDisabling = False
        Me.bsCalc_ABS_LW.Location = New System.Drawing.Point(460, 91)
        Me.bsCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_LW.Name = "bsCalc_ABS_LW"
        Me.bsCalc_ABS_LW.NullByDisabled = True
        Me.bsCalc_ABS_LW.NumericFormat = "n3"
        Me.bsCalc_ABS_LW.Precision = 3
        Me.bsCalc_ABS_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_LW.Properties.AutoHeight = False
        Me.bsCalc_ABS_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_LW.Round1000 = False
        Me.bsCalc_ABS_LW.ShowErrorMsg = True
        Me.bsCalc_ABS_LW.ShowZeroValue = False
        Me.bsCalc_ABS_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_LW.TabIndex = 5
        Me.bsCalc_ABS_LW.Tag = "Save"
        '
        'unitCalc_ABS_F
        '
        Me.unitCalc_ABS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitCalc_ABS_F.Location = New System.Drawing.Point(404, 96)
        Me.unitCalc_ABS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_ABS_F.Name = "unitCalc_ABS_F"
        Me.unitCalc_ABS_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_ABS_F.TabIndex = 3
        Me.unitCalc_ABS_F.Text = "‰"
        '
        'bsCalc_ABS_F
        '
        Me.bsCalc_ABS_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_F.EditValue = ""
        Me.bsCalc_ABS_F.Enabled = False
        Me.bsCalc_ABS_F.Fehlermeldung = Nothing
        Me.bsCalc_ABS_F.HideValueByDisabling = True
        Me.bsCalc_ABS_F.IsError = False
        Me.bsCalc_ABS_F.IsPflichtfeld = False
        Me.bsCalc_ABS_F.IsReadOnly = False
        Me.bsCalc_ABS_F.KillValueByDisabling = False
        Me.bsCalc_ABS_F.Location = New System.Drawing.Point(340, 91)
        Me.bsCalc_ABS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_F.Name = "bsCalc_ABS_F"
        Me.bsCalc_ABS_F.NullByDisabled = True
        Me.bsCalc_ABS_F.NumericFormat = "n3"
        Me.bsCalc_ABS_F.Precision = 3
        Me.bsCalc_ABS_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_F.Properties.AutoHeight = False
        Me.bsCalc_ABS_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_F.Round1000 = False
        Me.bsCalc_ABS_F.ShowErrorMsg = True
        Me.bsCalc_ABS_F.ShowZeroValue = False
        Me.bsCalc_ABS_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_F.TabIndex = 2
        Me.bsCalc_ABS_F.Tag = "Save"
        '
        'bsCalc_ABS_ST
        '
        Me.bsCalc_ABS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ST.EditValue = ""
        Me.bsCalc_ABS_ST.Enabled = False
        Me.bsCalc_ABS_ST.Fehlermeldung = Nothing
        Me.bsCalc_ABS_ST.HideValueByDisabling = True
        Me.bsCalc_ABS_ST.IsError = False
        Me.bsCalc_ABS_ST.IsPflichtfeld = False
        Me.bsCalc_ABS_ST.IsReadOnly = False
        Me.bsCalc_ABS_ST.KillValueByDisabling = False
        Me.bsCalc_ABS_ST.Location = New System.Drawing.Point(580, 91)
        Me.bsCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_ABS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_ABS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_ABS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_ABS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_ABS_ST.Name = "bsCalc_ABS_ST"
        Me.bsCalc_ABS_ST.NullByDisabled = True
        Me.bsCalc_ABS_ST.NumericFormat = "n3"
        Me.bsCalc_ABS_ST.Precision = 3
        Me.bsCalc_ABS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_ABS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ST.Properties.AutoHeight = False
        Me.bsCalc_ABS_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_ST.Round1000 = False
        Me.bsCalc_ABS_ST.ShowErrorMsg = True
        Me.bsCalc_ABS_ST.ShowZeroValue = False
        Me.bsCalc_ABS_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_ST.TabIndex = 8
        Me.bsCalc_ABS_ST.Tag = "Save"
        '
        'unitCalc_ABS_LW
        '
        Me.unitCalc_ABS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitCalc_ABS_LW.Location = New System.Drawing.Point(524, 96)
        Me.unitCalc_ABS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_LW.Name = "unitCalc_ABS_LW"
        Me.unitCalc_ABS_LW.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_LW.TabIndex = 6
        Me.unitCalc_ABS_LW.Text = "‰"
        '
        'unitCalc_ABS_ST
        '
        Me.unitCalc_ABS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ABS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.unitCalc_ABS_ST.Location = New System.Drawing.Point(644, 96)
        Me.unitCalc_ABS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_ST.Name = "unitCalc_ABS_ST"
        Me.unitCalc_ABS_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_ST.TabIndex = 9
        Me.unitCalc_ABS_ST.Text = "‰"
        '
        'panelGebäudeMietverlust
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp02VSe)
        Me.Controls.Add(Me.grp05cBesGefahrenFeuer)
        Me.Controls.Add(Me.grp05bBesGefahrenFeuer)
        Me.Controls.Add(Me.grp04ZusGefahren)
        Me.Controls.Add(Me.grp05BesGefahren)
        Me.Controls.Add(Me.grp08Beitragsermittlung)
        Me.Controls.Add(Me.grp03BS)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGebäudeMietverlust"
        Me.Size = New System.Drawing.Size(915, 1359)
        CType(objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02VSe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02VSe.ResumeLayout(False)
        Me.grp02VSe.PerformLayout()
        CType(Me.curGebäudeVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbHaftzeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJahresmietwert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05cBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05cBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05cBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05bBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05bBesGefahrenFeuer.ResumeLayout(False)
        Me.grp05bBesGefahrenFeuer.PerformLayout()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04ZusGefahren.ResumeLayout(False)
        Me.grp04ZusGefahren.PerformLayout()
        CType(Me.chkSprinkler.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05BesGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05BesGefahren.ResumeLayout(False)
        Me.grp05BesGefahren.PerformLayout()
        CType(Me.perCalc_Zuschlag4_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag6_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag5_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag2_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp08Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp08Beitragsermittlung.ResumeLayout(False)
        Me.grp08Beitragsermittlung.PerformLayout()
        CType(Me.curNB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curNB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBB_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perRZ_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perSN_FE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp03BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp03BS.ResumeLayout(False)
        Me.grp03BS.PerformLayout()
        CType(Me.chkCalc_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
