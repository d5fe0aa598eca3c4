Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeMietverlust))
        '
        'lblCalcGefahren_Zuschlag6
        '
        Me.lblCalcGefahren_Zuschlag6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGefahren_Zuschlag6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcGefahren_Zuschlag6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(28, 142)
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGefahren_Zuschlag6.Name = "lblCalcGefahren_Zuschlag6"
        Me.lblCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(215, 28)
        Me.lblCalcGefahren_Zuschlag6.TabIndex = 461
        Me.lblCalcGefahren_Zuschlag6.Text = "Gebäude mit Sonnenkollektoren/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Photovoltaikanlage" & _
            "n"
        '
        'perCalc_Zuschlag4_ST
        '
        Me.perCalc_Zuschlag4_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_ST.EditValue = ""
        Me.perCalc_Zuschlag4_ST.Enabled = False
        Me.perCalc_Zuschlag4_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag4_ST.IsError = False
        Me.perCalc_Zuschlag4_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_ST.IsReadOnly = False
        Me.perCalc_Zuschlag4_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag4_ST.Location = New System.Drawing.Point(580, 208)
        Me.perCalc_Zuschlag4_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_ST.Name = "perCalc_Zuschlag4_ST"
        Me.perCalc_Zuschlag4_ST.NullByDisabled = True
        Me.perCalc_Zuschlag4_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag4_ST.Precision = 1
        Me.perCalc_Zuschlag4_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag4_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag4_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_ST.Round1000 = False
        Me.perCalc_Zuschlag4_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag4_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_ST.TabIndex = 21
        Me.perCalc_Zuschlag4_ST.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(524, 213)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel1.TabIndex = 20
        Me.GenLabel1.Text = "%"
        Me.GenLabel1.Visible = False
        '
        'perCalc_Zuschlag4_LW
        '
        Me.perCalc_Zuschlag4_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_LW.EditValue = ""
        Me.perCalc_Zuschlag4_LW.Enabled = False
        Me.perCalc_Zuschlag4_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag4_LW.IsError = False
        Me.perCalc_Zuschlag4_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_LW.IsReadOnly = False
        Me.perCalc_Zuschlag4_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag4_LW.Location = New System.Drawing.Point(460, 208)
        Me.perCalc_Zuschlag4_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_LW.Name = "perCalc_Zuschlag4_LW"
        Me.perCalc_Zuschlag4_LW.NullByDisabled = True
        Me.perCalc_Zuschlag4_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag4_LW.Precision = 1
        Me.perCalc_Zuschlag4_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag4_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag4_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_LW.Round1000 = False
        Me.perCalc_Zuschlag4_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag4_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_LW.TabIndex = 19
        Me.perCalc_Zuschlag4_LW.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 460
        Me.PictureBox4.TabStop = False
        '
        'unitCalc_Zuschlag5_F
        '
        Me.unitCalc_Zuschlag5_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag5_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag5_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag5_F.Location = New System.Drawing.Point(644, 84)
        Me.unitCalc_Zuschlag5_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag5_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag5_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag5_F.Name = "unitCalc_Zuschlag5_F"
        Me.unitCalc_Zuschlag5_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Zuschlag5_F.TabIndex = 8
        Me.unitCalc_Zuschlag5_F.Text = "‰"
        '
        'unitCalc_Zuschlag4_F
        '
        Me.unitCalc_Zuschlag4_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag4_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag4_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblCalc_3_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCalc_3_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_3_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_3_ST.Location = New System.Drawing.Point(580, 27)
        Me.lblCalc_3_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_3_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_3_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_3_ST.Name = "lblCalc_3_ST"
        Me.lblCalc_3_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalc_3_ST.TabIndex = 5
        Me.lblCalc_3_ST.Text = "ST"
        Me.lblCalc_3_ST.ToolTip = "Sturm"
        Me.lblCalc_3_ST.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'unitGG_Zuschlag6_ST
        '
        Me.unitGG_Zuschlag6_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGG_Zuschlag6_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitGG_Zuschlag6_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGG_Zuschlag6_ST.Location = New System.Drawing.Point(644, 143)
        Me.unitGG_Zuschlag6_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGG_Zuschlag6_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGG_Zuschlag6_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitGG_Zuschlag6_ST.Name = "unitGG_Zuschlag6_ST"
        Me.unitGG_Zuschlag6_ST.Size = New System.Drawing.Size(20, 16)
        Me.unitGG_Zuschlag6_ST.TabIndex = 25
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
        Me.perCalc_Zuschlag6_ST.Location = New System.Drawing.Point(580, 138)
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
        Me.perCalc_Zuschlag6_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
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
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag6_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag6_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag6_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag6_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag6_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag6_ST.Properties.ReadOnly = True
        Me.perCalc_Zuschlag6_ST.Round1000 = False
        Me.perCalc_Zuschlag6_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag6_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag6_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag6_ST.TabIndex = 24
        Me.perCalc_Zuschlag6_ST.TabStop = False
        Me.perCalc_Zuschlag6_ST.Tag = "Save"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(460, 27)
        Me.LabelControl44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl44.TabIndex = 4
        Me.LabelControl44.Text = "LW"
        Me.LabelControl44.ToolTip = "Leitungswasser"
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
        Me.perCalc_Zuschlag4_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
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
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag4_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.perCalc_Zuschlag5_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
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
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Zuschlag5_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.perCalc_Zuschlag5_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag5_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.perCalc_Zuschlag5_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag5_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag5_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag5_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag5_ST.Properties.ReadOnly = True
        Me.perCalc_Zuschlag5_ST.Round1000 = False
        Me.perCalc_Zuschlag5_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag5_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag5_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag5_ST.TabIndex = 7
        Me.perCalc_Zuschlag5_ST.TabStop = False
        Me.perCalc_Zuschlag5_ST.Tag = "Save"
        '
        'unitCalc_Zuschlag2_F
        '
        Me.unitCalc_Zuschlag2_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag2_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag2_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.unitCalc_Zuschlag2_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag2_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag2_F.Location = New System.Drawing.Point(404, 116)
        Me.unitCalc_Zuschlag2_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag2_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag2_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag2_F.Name = "unitCalc_Zuschlag2_F"
        Me.unitCalc_Zuschlag2_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag2_F.TabIndex = 11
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
    End Sub

End Class
