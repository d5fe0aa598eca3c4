Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.unitCalc_Zuschlag4_F.Location = New System.Drawing.Point(404, 212)
        Me.unitCalc_Zuschlag4_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag4_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag4_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag4_F.Name = "unitCalc_Zuschlag4_F"
        Me.unitCalc_Zuschlag4_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag4_F.TabIndex = 18
        Me.unitCalc_Zuschlag4_F.Text = "%"
        Me.unitCalc_Zuschlag4_F.Visible = False
        '
        'lblCalc_3_ST
        '
        Me.lblCalc_3_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_3_ST.Location = New System.Drawing.Point(580, 27)
        Me.lblCalc_3_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_ST.Name = "lblCalc_3_ST"
        Me.lblCalc_3_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_ST.TabIndex = 6
        Me.lblCalc_3_ST.Text = "ST"
        Me.lblCalc_3_ST.ToolTip = "Sturm"
        Me.lblCalc_3_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'unitGG_Zuschlag6_ST
        '
        Me.unitGG_Zuschlag6_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGG_Zuschlag6_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitGG_Zuschlag6_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitGG_Zuschlag6_ST.Location = New System.Drawing.Point(644, 148)
        Me.unitGG_Zuschlag6_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGG_Zuschlag6_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGG_Zuschlag6_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitGG_Zuschlag6_ST.Name = "unitGG_Zuschlag6_ST"
        Me.unitGG_Zuschlag6_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitGG_Zuschlag6_ST.TabIndex = 20
        Me.unitGG_Zuschlag6_ST.Text = "‰"
        '
        'perCalc_Zuschlag6_ST
        '
        Me.perCalc_Zuschlag6_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ST.EditValue = ""
        Me.perCalc_Zuschlag6_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag6_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag6_ST.IsError = False
        Me.perCalc_Zuschlag6_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag6_ST.IsReadOnly = True
        Me.perCalc_Zuschlag6_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag6_ST.Location = New System.Drawing.Point(580, 143)
        Me.perCalc_Zuschlag6_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag6_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag6_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag6_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag6_ST.Name = "perCalc_Zuschlag6_ST"
        Me.perCalc_Zuschlag6_ST.NullByDisabled = True
        Me.perCalc_Zuschlag6_ST.NumericFormat = "n2"
        Me.perCalc_Zuschlag6_ST.Precision = 2
        Me.perCalc_Zuschlag6_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag6_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag6_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag6_ST.Properties.ReadOnly = True
        Me.perCalc_Zuschlag6_ST.Round1000 = False
        Me.perCalc_Zuschlag6_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag6_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag6_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag6_ST.TabIndex = 19
        Me.perCalc_Zuschlag6_ST.TabStop = False
        Me.perCalc_Zuschlag6_ST.Tag = "Save"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl44.Location = New System.Drawing.Point(460, 27)
        Me.LabelControl44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl44.TabIndex = 5
        Me.LabelControl44.Text = "LW"
        '
        'perCalc_Zuschlag4_F
        '
        Me.perCalc_Zuschlag4_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_F.EditValue = ""
        Me.perCalc_Zuschlag4_F.Enabled = False
        Me.perCalc_Zuschlag4_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_F.HideValueByDisabling = True
        Me.perCalc_Zuschlag4_F.IsError = False
        Me.perCalc_Zuschlag4_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_F.IsReadOnly = False
        Me.perCalc_Zuschlag4_F.KillValueByDisabling = False
        Me.perCalc_Zuschlag4_F.Location = New System.Drawing.Point(340, 207)
        Me.perCalc_Zuschlag4_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_F.Name = "perCalc_Zuschlag4_F"
        Me.perCalc_Zuschlag4_F.NullByDisabled = True
        Me.perCalc_Zuschlag4_F.NumericFormat = "n1"
        Me.perCalc_Zuschlag4_F.Precision = 1
        Me.perCalc_Zuschlag4_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_F.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.perCalc_Zuschlag4_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_F.Round1000 = False
        Me.perCalc_Zuschlag4_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_F.ShowZeroValue = False
        Me.perCalc_Zuschlag4_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_F.TabIndex = 17
        Me.perCalc_Zuschlag4_F.Visible = False
        '
        'perCalc_Zuschlag5_ST
        '
        Me.perCalc_Zuschlag5_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_ST.EditValue = ""
        Me.perCalc_Zuschlag5_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag5_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag5_ST.IsError = False
        Me.perCalc_Zuschlag5_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag5_ST.IsReadOnly = True
        Me.perCalc_Zuschlag5_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag5_ST.Location = New System.Drawing.Point(580, 79)
        Me.perCalc_Zuschlag5_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag5_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag5_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag5_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag5_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag5_ST.Name = "perCalc_Zuschlag5_ST"
        Me.perCalc_Zuschlag5_ST.NullByDisabled = True
        Me.perCalc_Zuschlag5_ST.NumericFormat = "n2"
        Me.perCalc_Zuschlag5_ST.Precision = 2
        Me.perCalc_Zuschlag5_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag5_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Zuschlag5_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag5_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag5_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag5_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag5_ST.Properties.ReadOnly = True
        Me.perCalc_Zuschlag5_ST.Round1000 = False
        Me.perCalc_Zuschlag5_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag5_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag5_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag5_ST.TabIndex = 11
        Me.perCalc_Zuschlag5_ST.TabStop = False
        Me.perCalc_Zuschlag5_ST.Tag = "Save"
        '
        'unitCalc_Zuschlag2_F
        '
        Me.unitCalc_Zuschlag2_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag2_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag2_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag2_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag2_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Zuschlag2_F.Location = New System.Drawing.Point(404, 116)
        Me.unitCalc_Zuschlag2_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag2_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag2_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag2_F.Name = "unitCalc_Zuschlag2_F"
        Me.unitCalc_Zuschlag2_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag2_F.TabIndex = 16
        Me.unitCalc_Zuschlag2_F.Text = "%"
        '
        'perCalc_Zuschlag2_F
        '
        Me.perCalc_Zuschlag2_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_F.EditValue = ""
        Me.perCalc_Zuschlag2_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag2_F.HideValueByDisabling = True
        Me.perCalc_Zuschlag2_F.IsError = False
        Me.perCalc_Zuschlag2_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag2_F.IsReadOnly = True
        Me.perCalc_Zuschlag2_F.KillValueByDisabling = False
        Me.perCalc_Zuschlag2_F.Location = New System.Drawing.Point(340, 111)
        Me.perCalc_Zuschlag2_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag2_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag2_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag2_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag2_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag2_F.Name = "perCalc_Zuschlag2_F"
        Me.perCalc_Zuschlag2_F.NullByDisabled = True
        Me.perCalc_Zuschlag2_F.NumericFormat = "n0"
        Me.perCalc_Zuschlag2_F.Precision = 0
        Me.perCalc_Zuschlag2_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag2_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag2_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag2_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Zuschlag2_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag2_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag2_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag2_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag2_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag2_F.Round1000 = False
        Me.perCalc_Zuschlag2_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag2_F.ShowZeroValue = False
        Me.perCalc_Zuschlag2_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag2_F.TabIndex = 15
        Me.perCalc_Zuschlag2_F.TabStop = False
        Me.perCalc_Zuschlag2_F.Tag = "Save"
        '
        'unitCalc_Zuschlag1_F
        '
        Me.unitCalc_Zuschlag1_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag1_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Zuschlag1_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Zuschlag1_F.Location = New System.Drawing.Point(404, 52)
        Me.unitCalc_Zuschlag1_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag1_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag1_F.Name = "unitCalc_Zuschlag1_F"
        Me.unitCalc_Zuschlag1_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag1_F.TabIndex = 4
        Me.unitCalc_Zuschlag1_F.Text = "%"
        '
        'perCalc_Zuschlag1_F
        '
        Me.perCalc_Zuschlag1_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.EditValue = ""
        Me.perCalc_Zuschlag1_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag1_F.HideValueByDisabling = False
        Me.perCalc_Zuschlag1_F.IsError = False
        Me.perCalc_Zuschlag1_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag1_F.IsReadOnly = True
        Me.perCalc_Zuschlag1_F.KillValueByDisabling = True
        Me.perCalc_Zuschlag1_F.Location = New System.Drawing.Point(340, 47)
        Me.perCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag1_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag1_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag1_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag1_F.Name = "perCalc_Zuschlag1_F"
        Me.perCalc_Zuschlag1_F.NullByDisabled = True
        Me.perCalc_Zuschlag1_F.NumericFormat = "n0"
        Me.perCalc_Zuschlag1_F.Precision = 0
        Me.perCalc_Zuschlag1_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag1_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag1_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag1_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag1_F.Round1000 = False
        Me.perCalc_Zuschlag1_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag1_F.ShowZeroValue = False
        Me.perCalc_Zuschlag1_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag1_F.TabIndex = 3
        Me.perCalc_Zuschlag1_F.TabStop = False
        '
        'lblCalc_3_F
        '
        Me.lblCalc_3_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_3_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_3_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_3_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc_3_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_3_F.Location = New System.Drawing.Point(340, 27)
        Me.lblCalc_3_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_F.Name = "lblCalc_3_F"
        Me.lblCalc_3_F.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_F.TabIndex = 2
        Me.lblCalc_3_F.Text = "FE"
        Me.lblCalc_3_F.ToolTip = "Feuer"
        Me.lblCalc_3_F.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'chkCalcGefahren_Zuschlag5
        '
        Me.chkCalcGefahren_Zuschlag5.Enabled = False
        Me.chkCalcGefahren_Zuschlag5.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag5.IsError = False
        Me.chkCalcGefahren_Zuschlag5.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag5.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(673, 85)
        Me.chkCalcGefahren_Zuschlag5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag5.Name = "chkCalcGefahren_Zuschlag5"
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag5.Properties.Caption = "Gebäude mit offenen Seiten"
        Me.chkCalcGefahren_Zuschlag5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(205, 19)
        Me.chkCalcGefahren_Zuschlag5.TabIndex = 6
        Me.chkCalcGefahren_Zuschlag5.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag5.Visible = False
        '
        'chkCalcGefahren_Zuschlag6
        '
        Me.chkCalcGefahren_Zuschlag6.Enabled = False
        Me.chkCalcGefahren_Zuschlag6.Fehlermeldung = Nothing
    End Sub
End Class
