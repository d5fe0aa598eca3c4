Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        '
        'curCalc_Min_LW
        '
        Me.curCalc_Min_LW.Size = New System.Drawing.Size(80, 25)
        Me.curCalc_Min_LW.TabIndex = 22
        Me.curCalc_Min_LW.TabStop = False
        Me.curCalc_Min_LW.Visible = False
        '
        'chkCalc_Opt3_Elementar
        '
        Me.chkCalc_Opt3_Elementar.Fehlermeldung = Nothing
        Me.chkCalc_Opt3_Elementar.IsError = False
        Me.chkCalc_Opt3_Elementar.IsPflichtfeld = False
        Me.chkCalc_Opt3_Elementar.KillCheckByDisabling = False
        Me.chkCalc_Opt3_Elementar.Location = New System.Drawing.Point(9, 32)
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
        Me.chkCalc_Opt3_Elementar.Properties.AutoWidth = True
        Me.chkCalc_Opt3_Elementar.Properties.Caption = "Weitere Elementargefahren "
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt3_Elementar.Size = New System.Drawing.Size(202, 19)
        Me.chkCalc_Opt3_Elementar.TabIndex = 3
        Me.chkCalc_Opt3_Elementar.Tag = "Save"
        '
        'curCalc_Min_ED
        '
        Me.curCalc_Min_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_ED.EditValue = ""
        Me.curCalc_Min_ED.Fehlermeldung = Nothing
        Me.curCalc_Min_ED.HideValueByDisabling = False
        Me.curCalc_Min_ED.IsError = False
        Me.curCalc_Min_ED.IsPflichtfeld = False
        Me.curCalc_Min_ED.IsReadOnly = True
        Me.curCalc_Min_ED.KillValueByDisabling = True
        Me.curCalc_Min_ED.Location = New System.Drawing.Point(464, 207)
        Me.curCalc_Min_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc_Min_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_Min_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_Min_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_Min_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_Min_ED.Name = "curCalc_Min_ED"
        Me.curCalc_Min_ED.NullByDisabled = True
        Me.curCalc_Min_ED.NumericFormat = "n2"
        Me.curCalc_Min_ED.Precision = 2
        Me.curCalc_Min_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_Min_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_Min_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_Min_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_Min_ED.Properties.AutoHeight = False
        Me.curCalc_Min_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curCalc_Min_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_Min_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_ED.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_Min_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_Min_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_Min_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_Min_ED.Properties.ReadOnly = True
        Me.curCalc_Min_ED.Round1000 = False
        Me.curCalc_Min_ED.ShowErrorMsg = True
        Me.curCalc_Min_ED.ShowZeroValue = False
        Me.curCalc_Min_ED.Size = New System.Drawing.Size(80, 25)
        Me.curCalc_Min_ED.TabIndex = 20
        Me.curCalc_Min_ED.TabStop = False
        Me.curCalc_Min_ED.Visible = False
        '
        'grp10_Betriebsunterbrechung
        '
        Me.grp10_Betriebsunterbrechung.AktivesPanel = False
        Me.grp10_Betriebsunterbrechung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp10_Betriebsunterbrechung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp10_Betriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp10_Betriebsunterbrechung.Appearance.Options.UseBackColor = True
        Me.grp10_Betriebsunterbrechung.Appearance.Options.UseBorderColor = True
        Me.grp10_Betriebsunterbrechung.Appearance.Options.UseFont = True
        Me.grp10_Betriebsunterbrechung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp10_Betriebsunterbrechung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp10_Betriebsunterbrechung.AppearanceCaption.Options.UseFont = True
        Me.grp10_Betriebsunterbrechung.AppearanceCaption.Options.UseForeColor = True
        Me.grp10_Betriebsunterbrechung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.PictureBox23)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.optBetriebsunterbrechung)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.PictureBox10)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblBetriebsunterbrechung)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.GenLabelEUR21)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.GenLabelEUR20)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.GenLabel3)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ELEM_man)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.GenLabel4)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_ED)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_F_man)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ST_man)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl43)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_F)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl12)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_LW_man)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ED)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ED_man)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl17)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ELEM)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_LW)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblCalc_BU_Summe)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl18)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_Summe)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ST)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ELEM)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl19)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ELEM)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ELEM)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perAnteilBUanGG)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl20)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_F)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ST)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.LabelControl3)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblBU_BS)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_LW)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblBU_VSU)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ED)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblBUHaftzeit)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ST)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ST)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_LW)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_LW)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ED)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ED)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.cmbBUHaftzeit)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_ST)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_LW)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_Elementar)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curBU_VSU)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.curBUVSU)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.lblBUVSU)
        Me.grp10_Betriebsunterbrechung.Controls.Add(Me.perNachlassHaftzeit)
        Me.grp10_Betriebsunterbrechung.Enabled = False
        Me.grp10_Betriebsunterbrechung.Label = "Betriebsunterbrechung (gemäß Ziffer 3.1.2)"
        Me.grp10_Betriebsunterbrechung.Location = New System.Drawing.Point(0, 994)
        Me.grp10_Betriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp10_Betriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp10_Betriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp10_Betriebsunterbrechung.Name = "grp10_Betriebsunterbrechung"
        Me.grp10_Betriebsunterbrechung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp10_Betriebsunterbrechung.Size = New System.Drawing.Size(944, 281)
        Me.grp10_Betriebsunterbrechung.TabIndex = 19
        Me.grp10_Betriebsunterbrechung.UseDisabledStatePainter = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(65, 165)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox23.TabIndex = 467
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'optBetriebsunterbrechung
        '
        Me.optBetriebsunterbrechung.EditValue = CType(-1, Short)
        Me.optBetriebsunterbrechung.Location = New System.Drawing.Point(233, 29)
        Me.optBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.optBetriebsunterbrechung.Name = "optBetriebsunterbrechung"
        Me.optBetriebsunterbrechung.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBetriebsunterbrechung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBetriebsunterbrechung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBetriebsunterbrechung.Properties.Appearance.Options.UseBackColor = True
        Me.optBetriebsunterbrechung.Properties.Appearance.Options.UseFont = True
        Me.optBetriebsunterbrechung.Properties.Appearance.Options.UseForeColor = True
        Me.optBetriebsunterbrechung.Properties.Appearance.Options.UseTextOptions = True
        Me.optBetriebsunterbrechung.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBetriebsunterbrechung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBetriebsunterbrechung.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBetriebsunterbrechung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebsunterbrechung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.optBetriebsunterbrechung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(-1, Short), "keine BU"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Klein-BU")})
        Me.optBetriebsunterbrechung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBetriebsunterbrechung.Size = New System.Drawing.Size(159, 59)
        Me.optBetriebsunterbrechung.TabIndex = 1
        Me.optBetriebsunterbrechung.Tag = "Save"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(209, 37)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox10.TabIndex = 466
        Me.PictureBox10.TabStop = False
        '
        'lblBetriebsunterbrechung
        '
        Me.lblBetriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsunterbrechung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBetriebsunterbrechung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBetriebsunterbrechung.Location = New System.Drawing.Point(12, 37)
        Me.lblBetriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBetriebsunterbrechung.Name = "lblBetriebsunterbrechung"
        Me.lblBetriebsunterbrechung.Size = New System.Drawing.Size(192, 14)
        Me.lblBetriebsunterbrechung.TabIndex = 0
        Me.lblBetriebsunterbrechung.Text = "Art der Betriebsunterbrechung"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR21.Location = New System.Drawing.Point(329, 99)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR21.TabIndex = 4
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(329, 132)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR20.TabIndex = 7
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel3.Location = New System.Drawing.Point(11, 300)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(90, 14)
        Me.GenLabel3.TabIndex = 16
        Me.GenLabel3.Text = "Zuschlagssatz"
        Me.GenLabel3.Visible = False
        '
        'bsCalc_BU_ELEM_man
        '
        Me.bsCalc_BU_ELEM_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM_man.EditValue = ""
        Me.bsCalc_BU_ELEM_man.Enabled = False
        Me.bsCalc_BU_ELEM_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_ELEM_man.HideValueByDisabling = False
        Me.bsCalc_BU_ELEM_man.IsError = False
        Me.bsCalc_BU_ELEM_man.IsPflichtfeld = False
        Me.bsCalc_BU_ELEM_man.IsReadOnly = False
        Me.bsCalc_BU_ELEM_man.KillValueByDisabling = True
        Me.bsCalc_BU_ELEM_man.Location = New System.Drawing.Point(820, 352)
        Me.bsCalc_BU_ELEM_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_ELEM_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_ELEM_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_ELEM_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_ELEM_man.Name = "bsCalc_BU_ELEM_man"
        Me.bsCalc_BU_ELEM_man.NullByDisabled = True
        Me.bsCalc_BU_ELEM_man.NumericFormat = "n2"
        Me.bsCalc_BU_ELEM_man.Precision = 2
        Me.bsCalc_BU_ELEM_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_ELEM_man.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_BU_ELEM_man.Properties.AutoHeight = False
        Me.bsCalc_BU_ELEM_man.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.bsCalc_BU_ELEM_man.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_BU_ELEM_man.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ELEM_man.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_BU_ELEM_man.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_BU_ELEM_man.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_BU_ELEM_man.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_ELEM_man.Round1000 = False
        Me.bsCalc_BU_ELEM_man.ShowErrorMsg = True
        Me.bsCalc_BU_ELEM_man.ShowZeroValue = False
        Me.bsCalc_BU_ELEM_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_ELEM_man.TabIndex = 57
        Me.bsCalc_BU_ELEM_man.Visible = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(11, 214)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(92, 14)
        Me.GenLabel4.TabIndex = 10
        Me.GenLabel4.Text = "Gefahren"
        '
        'chkGG_BU_ED
        '
        Me.chkGG_BU_ED.Fehlermeldung = Nothing
        Me.chkGG_BU_ED.IsError = False
        Me.chkGG_BU_ED.IsPflichtfeld = False
        Me.chkGG_BU_ED.KillCheckByDisabling = False
        Me.chkGG_BU_ED.Location = New System.Drawing.Point(380, 212)
        Me.chkGG_BU_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkGG_BU_ED.Name = "chkGG_BU_ED"
        Me.chkGG_BU_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkGG_BU_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_BU_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkGG_BU_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkGG_BU_ED.Properties.Appearance.Options.UseFont = True
        Me.chkGG_BU_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkGG_BU_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGG_BU_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkGG_BU_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_BU_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_BU_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkGG_BU_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkGG_BU_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkGG_BU_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkGG_BU_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkGG_BU_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_BU_ED.Properties.Caption = "ED"
        Me.chkGG_BU_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkGG_BU_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGG_BU_ED.Size = New System.Drawing.Size(63, 19)
        Me.chkGG_BU_ED.TabIndex = 12
        Me.chkGG_BU_ED.Tag = "Save"
        Me.chkGG_BU_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'bsCalc_BU_F_man
        '
        Me.bsCalc_BU_F_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_F_man.EditValue = ""
        Me.bsCalc_BU_F_man.Enabled = False
        Me.bsCalc_BU_F_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_F_man.HideValueByDisabling = False
        Me.bsCalc_BU_F_man.IsError = False
        Me.bsCalc_BU_F_man.IsPflichtfeld = False
        Me.bsCalc_BU_F_man.IsReadOnly = False
        Me.bsCalc_BU_F_man.KillValueByDisabling = True
        Me.bsCalc_BU_F_man.Location = New System.Drawing.Point(340, 352)
        Me.bsCalc_BU_F_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_F_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_F_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_F_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_F_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_F_man.Name = "bsCalc_BU_F_man"
        Me.bsCalc_BU_F_man.NullByDisabled = True
        Me.bsCalc_BU_F_man.NumericFormat = "n2"
        Me.bsCalc_BU_F_man.Precision = 2
        Me.bsCalc_BU_F_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_BU_F_man.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_BU_F_man.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_BU_F_man.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

End Class
