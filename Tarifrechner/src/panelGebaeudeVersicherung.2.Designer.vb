Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'perCalc_Abw_F
        '
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Abw_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Abw_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Abw_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Abw_F.Properties.AppearanceFocused.Options.UseFont = True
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
        Me.perCalc_Abw_F.TabIndex = 23
        Me.perCalc_Abw_F.TabStop = False
        '
        'unitCalc_GBS_LW
        '
        Me.unitCalc_GBS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_GBS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_GBS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_GBS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_GBS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_GBS_LW.Location = New System.Drawing.Point(524, 64)
        Me.unitCalc_GBS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_GBS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_GBS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_GBS_LW.Name = "unitCalc_GBS_LW"
        Me.unitCalc_GBS_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_GBS_LW.TabIndex = 11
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
        Me.bsCalc_GBS_LW.TabIndex = 10
        Me.bsCalc_GBS_LW.TabStop = False
        '
        'chkCalc_ST
        '
        Me.chkCalc_ST.Fehlermeldung = Nothing
        Me.chkCalc_ST.IsError = False
        Me.chkCalc_ST.IsPflichtfeld = False
        Me.chkCalc_ST.KillCheckByDisabling = True
        Me.chkCalc_ST.Location = New System.Drawing.Point(580, 27)
        Me.chkCalc_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_ST.Name = "chkCalc_ST"
        Me.chkCalc_ST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_ST.Properties.Caption = "ST"
        Me.chkCalc_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_ST.Size = New System.Drawing.Size(63, 19)
        Me.chkCalc_ST.TabIndex = 3
        Me.chkCalc_ST.Tag = "Save"
        Me.chkCalc_ST.ToolTip = "Sturm"
        Me.chkCalc_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'lblAbweichenderGrundbeitrag
        '
        Me.lblAbweichenderGrundbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblAbweichenderGrundbeitrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblAbweichenderGrundbeitrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblAbweichenderGrundbeitrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAbweichenderGrundbeitrag.Location = New System.Drawing.Point(12, 95)
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblAbweichenderGrundbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblAbweichenderGrundbeitrag.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblAbweichenderGrundbeitrag.Name = "lblAbweichenderGrundbeitrag"
        Me.lblAbweichenderGrundbeitrag.Size = New System.Drawing.Size(210, 14)
        Me.lblAbweichenderGrundbeitrag.TabIndex = 15
        Me.lblAbweichenderGrundbeitrag.Text = "Abweichender Grundbeitragssatz"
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
        'unitCalc_ABS_F
        '
        Me.unitCalc_ABS_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_ABS_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_F.Location = New System.Drawing.Point(404, 96)
        Me.unitCalc_ABS_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_ABS_F.Name = "unitCalc_ABS_F"
        Me.unitCalc_ABS_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_ABS_F.TabIndex = 17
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
        Me.bsCalc_ABS_F.NumericFormat = "n5"
        Me.bsCalc_ABS_F.Precision = 5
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
        Me.bsCalc_ABS_F.TabIndex = 16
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
        Me.bsCalc_ABS_ST.NumericFormat = "n5"
        Me.bsCalc_ABS_ST.Precision = 5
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
        Me.bsCalc_ABS_ST.TabIndex = 20
        Me.bsCalc_ABS_ST.Tag = "Save"
        '
        'unitCalc_ABS_LW
        '
        Me.unitCalc_ABS_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_ABS_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_LW.Location = New System.Drawing.Point(524, 96)
        Me.unitCalc_ABS_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_LW.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_LW.Name = "unitCalc_ABS_LW"
        Me.unitCalc_ABS_LW.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_LW.TabIndex = 19
        Me.unitCalc_ABS_LW.Text = "‰"
        '
        'unitCalc_ABS_ST
        '
        Me.unitCalc_ABS_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ABS_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ABS_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ABS_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_ABS_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ABS_ST.Location = New System.Drawing.Point(644, 96)
        Me.unitCalc_ABS_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ABS_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ABS_ST.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_ABS_ST.Name = "unitCalc_ABS_ST"
        Me.unitCalc_ABS_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitCalc_ABS_ST.TabIndex = 21
        Me.unitCalc_ABS_ST.Text = "‰"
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
        Me.bsCalc_ABS_LW.NumericFormat = "n5"
        Me.bsCalc_ABS_LW.Precision = 5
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
        Me.bsCalc_ABS_LW.TabIndex = 18
        Me.bsCalc_ABS_LW.Tag = "Save"
        '
        'grp05cBesGefahrenFeuer
        '
        Me.grp05cBesGefahrenFeuer.AktivesPanel = False
        Me.grp05cBesGefahrenFeuer.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp05cBesGefahrenFeuer.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBackColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseBorderColor = True
        Me.grp05cBesGefahrenFeuer.Appearance.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseFont = True
        Me.grp05cBesGefahrenFeuer.AppearanceCaption.Options.UseForeColor = True
        Me.grp05cBesGefahrenFeuer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.cmdAddBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.objListeBetriebsartUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel15)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.optBetriebUmgebung)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.PictureBox12)
        Me.grp05cBesGefahrenFeuer.Controls.Add(Me.GenLabel34)
    End Sub

End Class
