Partial Class frmAntragLWFeuer
	Inherits DevExpress.XtraEditors.XtraForm

	'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart13()
        '
        'bsRechenweg_BS_Elem_BU
        '
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsRechenweg_BS_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsRechenweg_BS_Elem_BU.Properties.AutoHeight = False
        Me.bsRechenweg_BS_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsRechenweg_BS_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.bsRechenweg_BS_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.bsRechenweg_BS_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsRechenweg_BS_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsRechenweg_BS_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsRechenweg_BS_Elem_BU.Properties.ReadOnly = True
        Me.bsRechenweg_BS_Elem_BU.Round1000 = False
        Me.bsRechenweg_BS_Elem_BU.ShowErrorMsg = True
        Me.bsRechenweg_BS_Elem_BU.ShowZeroValue = False
        Me.bsRechenweg_BS_Elem_BU.Size = New System.Drawing.Size(60, 25)
        Me.bsRechenweg_BS_Elem_BU.TabIndex = 520
        Me.bsRechenweg_BS_Elem_BU.TabStop = False
        '
        'grpRechenweg
        '
        Me.grpRechenweg.AktivesPanel = False
        Me.grpRechenweg.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpRechenweg.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpRechenweg.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg.Appearance.Options.UseBackColor = True
        Me.grpRechenweg.Appearance.Options.UseBorderColor = True
        Me.grpRechenweg.Appearance.Options.UseFont = True
        Me.grpRechenweg.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpRechenweg.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpRechenweg.AppearanceCaption.Options.UseFont = True
        Me.grpRechenweg.AppearanceCaption.Options.UseForeColor = True
        Me.grpRechenweg.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR5)
        Me.grpRechenweg.Controls.Add(Me.GenLabel3)
        Me.grpRechenweg.Controls.Add(Me.GenNumericEdit1)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR4)
        Me.grpRechenweg.Controls.Add(Me.GenLabel1)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_Intensivtierhaltung_FE)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR113)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR114)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR115)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR116)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR109)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR110)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR111)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR112)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR105)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR106)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR107)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR108)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR85)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR86)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR87)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR88)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR81)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR82)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR83)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR84)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR70)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR74)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR79)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR80)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR32)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR37)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR54)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR58)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR75)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR76)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR77)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR78)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR71)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR72)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR73)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR67)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR68)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR69)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR63)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR64)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR65)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR66)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR59)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR60)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR61)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR62)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR55)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR56)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR57)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR38)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR52)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR53)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR35)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR36)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR17)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR29)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR30)
        Me.grpRechenweg.Controls.Add(Me.GenLabelEUR31)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS8_F)
        Me.grpRechenweg.Controls.Add(Me.lblStaffelMindestbeitrag)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ED_StaffelMB)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_LW_StaffelMB)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16c)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_346_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16b)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_345_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_ST)
        Me.grpRechenweg.Controls.Add(Me.LabelControl30)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_LW)
        Me.grpRechenweg.Controls.Add(Me.LabelControl31)
        Me.grpRechenweg.Controls.Add(Me.LabelControl32)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS0_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_ST)
        Me.grpRechenweg.Controls.Add(Me.LabelControl34)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_LW)
        Me.grpRechenweg.Controls.Add(Me.LabelControl35)
        Me.grpRechenweg.Controls.Add(Me.LabelControl36)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_314_ED)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1c)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1b)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_BS_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_BS_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_35_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_35_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS2_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS2_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_LW)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_323_ED)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_323_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_ZS1_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_ZS1_F)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_33_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_LW)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_ED)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_29)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_28)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_27)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_24)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_26)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_13)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_23)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_19)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_18)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_17)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_15)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_14)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_12)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_11)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_8)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_7)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_6)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_5)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_4)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_3)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_2)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_F)
        Me.grpRechenweg.Label = "1. Landwirtschaftliche Inhaltsversicherung"
        Me.grpRechenweg.Location = New System.Drawing.Point(1, 4)
        Me.grpRechenweg.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenweg.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenweg.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenweg.Name = "grpRechenweg"
        Me.grpRechenweg.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenweg.Size = New System.Drawing.Size(944, 940)
        Me.grpRechenweg.TabIndex = 26
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR5.Location = New System.Drawing.Point(394, 422)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR5.TabIndex = 587
        Me.GenLabelEUR5.Text = "€"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(12, 422)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(198, 14)
        Me.GenLabel3.TabIndex = 586
        Me.GenLabel3.Text = "Zwischensumme 4"
        '
        'GenNumericEdit1
        '
        Me.GenNumericEdit1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.EditValue = ""
        Me.GenNumericEdit1.Fehlermeldung = Nothing
        Me.GenNumericEdit1.HideValueByDisabling = False
        Me.GenNumericEdit1.IsError = False
        Me.GenNumericEdit1.IsPflichtfeld = False
        Me.GenNumericEdit1.IsReadOnly = True
        Me.GenNumericEdit1.KillValueByDisabling = True
        Me.GenNumericEdit1.Location = New System.Drawing.Point(302, 417)
        Me.GenNumericEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenNumericEdit1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.GenNumericEdit1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit1.Name = "GenNumericEdit1"
        Me.GenNumericEdit1.NullByDisabled = True
        Me.GenNumericEdit1.NumericFormat = "n2"
        Me.GenNumericEdit1.Precision = 2
        Me.GenNumericEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit1.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.GenNumericEdit1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit1.Properties.AutoHeight = False
        Me.GenNumericEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit1.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit1.Properties.EditFormat.FormatString = "c2"
        Me.GenNumericEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit1.Properties.ReadOnly = True
        Me.GenNumericEdit1.Round1000 = False
        Me.GenNumericEdit1.ShowErrorMsg = True
        Me.GenNumericEdit1.ShowZeroValue = False
        Me.GenNumericEdit1.Size = New System.Drawing.Size(89, 25)
        Me.GenNumericEdit1.TabIndex = 585
        Me.GenNumericEdit1.TabStop = False
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR4.Location = New System.Drawing.Point(394, 390)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 584
        Me.GenLabelEUR4.Text = "€"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(12, 390)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(198, 14)
        Me.GenLabel1.TabIndex = 583
        Me.GenLabel1.Text = "Intensiv-Tierhaltung"
        '
        'curRechenweg_Intensivtierhaltung_FE
        '
        Me.curRechenweg_Intensivtierhaltung_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_Intensivtierhaltung_FE.EditValue = ""
        Me.curRechenweg_Intensivtierhaltung_FE.Fehlermeldung = Nothing
        Me.curRechenweg_Intensivtierhaltung_FE.HideValueByDisabling = False
        Me.curRechenweg_Intensivtierhaltung_FE.IsError = False
        Me.curRechenweg_Intensivtierhaltung_FE.IsPflichtfeld = False
        Me.curRechenweg_Intensivtierhaltung_FE.IsReadOnly = True
        Me.curRechenweg_Intensivtierhaltung_FE.KillValueByDisabling = True
        Me.curRechenweg_Intensivtierhaltung_FE.Location = New System.Drawing.Point(302, 385)
        Me.curRechenweg_Intensivtierhaltung_FE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_Intensivtierhaltung_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_Intensivtierhaltung_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_Intensivtierhaltung_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_Intensivtierhaltung_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_Intensivtierhaltung_FE.Name = "curRechenweg_Intensivtierhaltung_FE"
        Me.curRechenweg_Intensivtierhaltung_FE.NullByDisabled = True
        Me.curRechenweg_Intensivtierhaltung_FE.NumericFormat = "n2"
        Me.curRechenweg_Intensivtierhaltung_FE.Precision = 2
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.AutoHeight = False
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.DisplayFormat.FormatString = "c2"

    End Sub

End Class
