Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        '
        'chkCalc_Rabatt3_ED
        '
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt3_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt3_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt3_ED.Properties.Caption = "VdS Einbruchmeldeanlage - Klausel 4602"
        Me.chkCalc_Rabatt3_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt3_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt3_ED.Size = New System.Drawing.Size(280, 19)
        Me.chkCalc_Rabatt3_ED.TabIndex = 7
        Me.chkCalc_Rabatt3_ED.Tag = "Save"
        '
        'chkCalc_Rabatt2_ED
        '
        Me.chkCalc_Rabatt2_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt2_ED.IsError = False
        Me.chkCalc_Rabatt2_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt2_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt2_ED.Location = New System.Drawing.Point(9, 81)
        Me.chkCalc_Rabatt2_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt2_ED.Name = "chkCalc_Rabatt2_ED"
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt2_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt2_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt2_ED.Properties.Caption = "Innenbewachung - Klausel 4605"
        Me.chkCalc_Rabatt2_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt2_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt2_ED.Size = New System.Drawing.Size(227, 19)
        Me.chkCalc_Rabatt2_ED.TabIndex = 4
        Me.chkCalc_Rabatt2_ED.Tag = "Save"
        '
        'chkCalc_Rabatt1_ED
        '
        Me.chkCalc_Rabatt1_ED.Fehlermeldung = Nothing
        Me.chkCalc_Rabatt1_ED.IsError = False
        Me.chkCalc_Rabatt1_ED.IsPflichtfeld = False
        Me.chkCalc_Rabatt1_ED.KillCheckByDisabling = False
        Me.chkCalc_Rabatt1_ED.Location = New System.Drawing.Point(9, 49)
        Me.chkCalc_Rabatt1_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Rabatt1_ED.Name = "chkCalc_Rabatt1_ED"
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Rabatt1_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Rabatt1_ED.Properties.AutoWidth = True
        Me.chkCalc_Rabatt1_ED.Properties.Caption = "Außenbewachung - Klausel 4604"
        Me.chkCalc_Rabatt1_ED.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_Rabatt1_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Rabatt1_ED.Size = New System.Drawing.Size(229, 19)
        Me.chkCalc_Rabatt1_ED.TabIndex = 0
        Me.chkCalc_Rabatt1_ED.Tag = "Save"
        '
        'grpCalc_7_ZuschlagGefahren
        '
        Me.grpCalc_7_ZuschlagGefahren.AktivesPanel = False
        Me.grpCalc_7_ZuschlagGefahren.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_7_ZuschlagGefahren.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_7_ZuschlagGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_7_ZuschlagGefahren.Appearance.Options.UseBackColor = True
        Me.grpCalc_7_ZuschlagGefahren.Appearance.Options.UseBorderColor = True
        Me.grpCalc_7_ZuschlagGefahren.Appearance.Options.UseFont = True
        Me.grpCalc_7_ZuschlagGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_7_ZuschlagGefahren.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_7_ZuschlagGefahren.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_7_ZuschlagGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_7_ZuschlagGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox22)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox21)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox20)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox19)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox18)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox17)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.PictureBox4)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag6_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag6)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag5_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag5)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag2)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.msgCalcGefahren_Zuschlag3)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag4_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag3_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag6_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag3_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitGG_Zuschlag2_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.lblCalc_3_ST)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag6_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag3_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag2_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_LW)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.LabelControl44)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag6_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag3_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag2_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.lblCalc_3_ED)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.lblGesamtzuschlag)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_ZuschlagSumme_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_ZuschlagSumme_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag6_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag5_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag4_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag3_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag2_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag2_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.unitCalc_Zuschlag1_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.perCalc_Zuschlag1_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.lblCalc_3_F)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag6)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag5)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag4)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag3)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag2)
        Me.grpCalc_7_ZuschlagGefahren.Controls.Add(Me.chkCalcGefahren_Zuschlag1)
        Me.grpCalc_7_ZuschlagGefahren.Enabled = False
        Me.grpCalc_7_ZuschlagGefahren.Label = "Zuschläge für besondere Gefahrenverhältnisse (gemäß Ziffer 3.2)"
        Me.grpCalc_7_ZuschlagGefahren.Location = New System.Drawing.Point(0, 1268)
        Me.grpCalc_7_ZuschlagGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_7_ZuschlagGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_7_ZuschlagGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_7_ZuschlagGefahren.Name = "grpCalc_7_ZuschlagGefahren"
        Me.grpCalc_7_ZuschlagGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_7_ZuschlagGefahren.Size = New System.Drawing.Size(944, 248)
        Me.grpCalc_7_ZuschlagGefahren.TabIndex = 6
        Me.grpCalc_7_ZuschlagGefahren.UseDisabledStatePainter = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(204, 180)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox22.TabIndex = 468
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(199, 260)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox21.TabIndex = 467
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(249, 147)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox20.TabIndex = 466
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(251, 115)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox19.TabIndex = 465
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(213, 83)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox18.TabIndex = 464
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(287, 51)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox17.TabIndex = 463
        Me.PictureBox17.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 460
        Me.PictureBox4.TabStop = False
        '
        'unitCalc_Zuschlag6_F
        '
        Me.unitCalc_Zuschlag6_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag6_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag6_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag6_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag6_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag6_F.Location = New System.Drawing.Point(404, 181)
        Me.unitCalc_Zuschlag6_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag6_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag6_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag6_F.Name = "unitCalc_Zuschlag6_F"
        Me.unitCalc_Zuschlag6_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag6_F.TabIndex = 33
        Me.unitCalc_Zuschlag6_F.Text = "%"
        '
        'msgCalcGefahren_Zuschlag6
        '
        Me.msgCalcGefahren_Zuschlag6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag6.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgCalcGefahren_Zuschlag6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(275, 181)
        Me.msgCalcGefahren_Zuschlag6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag6.Name = "msgCalcGefahren_Zuschlag6"
        Me.msgCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag6.TabIndex = 52
        Me.msgCalcGefahren_Zuschlag6.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag6.Visible = False
        '
        'unitCalc_Zuschlag5_F
        '
        Me.unitCalc_Zuschlag5_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag5_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag5_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag5_F.Location = New System.Drawing.Point(404, 260)
        Me.unitCalc_Zuschlag5_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag5_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag5_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag5_F.Name = "unitCalc_Zuschlag5_F"
        Me.unitCalc_Zuschlag5_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Zuschlag5_F.TabIndex = 30
        Me.unitCalc_Zuschlag5_F.Text = "‰"
        Me.unitCalc_Zuschlag5_F.Visible = False
        '
        'msgCalcGefahren_Zuschlag5
        '
        Me.msgCalcGefahren_Zuschlag5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag5.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgCalcGefahren_Zuschlag5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(275, 260)
        Me.msgCalcGefahren_Zuschlag5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag5.Name = "msgCalcGefahren_Zuschlag5"
        Me.msgCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag5.TabIndex = 51
        Me.msgCalcGefahren_Zuschlag5.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag5.Visible = False
        '
        'msgCalcGefahren_Zuschlag2
        '
        Me.msgCalcGefahren_Zuschlag2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag2.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgCalcGefahren_Zuschlag2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(275, 84)
        Me.msgCalcGefahren_Zuschlag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag2.Name = "msgCalcGefahren_Zuschlag2"
        Me.msgCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag2.TabIndex = 49
        Me.msgCalcGefahren_Zuschlag2.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag2.Visible = False
        '
        'msgCalcGefahren_Zuschlag3
        '
        Me.msgCalcGefahren_Zuschlag3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.msgCalcGefahren_Zuschlag3.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.msgCalcGefahren_Zuschlag3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgCalcGefahren_Zuschlag3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.msgCalcGefahren_Zuschlag3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgCalcGefahren_Zuschlag3.Location = New System.Drawing.Point(275, 116)
        Me.msgCalcGefahren_Zuschlag3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgCalcGefahren_Zuschlag3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgCalcGefahren_Zuschlag3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.msgCalcGefahren_Zuschlag3.Name = "msgCalcGefahren_Zuschlag3"
        Me.msgCalcGefahren_Zuschlag3.Size = New System.Drawing.Size(55, 17)
        Me.msgCalcGefahren_Zuschlag3.TabIndex = 50
        Me.msgCalcGefahren_Zuschlag3.Text = "Anfrage"
        Me.msgCalcGefahren_Zuschlag3.Visible = False
        '
        'unitCalc_Zuschlag4_F
        '
        Me.unitCalc_Zuschlag4_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag4_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag4_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag4_F.Location = New System.Drawing.Point(404, 148)
        Me.unitCalc_Zuschlag4_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag4_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag4_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag4_F.Name = "unitCalc_Zuschlag4_F"
        Me.unitCalc_Zuschlag4_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag4_F.TabIndex = 27
        Me.unitCalc_Zuschlag4_F.Text = "%"
        '
        'unitCalc_Zuschlag3_F
        '
        Me.unitCalc_Zuschlag3_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag3_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag3_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag3_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag3_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag3_F.Location = New System.Drawing.Point(404, 116)
        Me.unitCalc_Zuschlag3_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag3_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag3_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag3_F.Name = "unitCalc_Zuschlag3_F"
        Me.unitCalc_Zuschlag3_F.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_Zuschlag3_F.TabIndex = 18
        Me.unitCalc_Zuschlag3_F.Text = "%"
        '
        'unitCalc_ZuschlagSumme_ST
        '
        Me.unitCalc_ZuschlagSumme_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_ZuschlagSumme_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_ZuschlagSumme_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_ZuschlagSumme_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_ZuschlagSumme_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_ZuschlagSumme_ST.Location = New System.Drawing.Point(764, 213)
        Me.unitCalc_ZuschlagSumme_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_ZuschlagSumme_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_ZuschlagSumme_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_ZuschlagSumme_ST.Name = "unitCalc_ZuschlagSumme_ST"
        Me.unitCalc_ZuschlagSumme_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitCalc_ZuschlagSumme_ST.TabIndex = 48
        Me.unitCalc_ZuschlagSumme_ST.Text = "%"
        '
        'perCalc_ZuschlagSumme_ST
        '
        Me.perCalc_ZuschlagSumme_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_ST.EditValue = ""
        Me.perCalc_ZuschlagSumme_ST.Fehlermeldung = Nothing
        Me.perCalc_ZuschlagSumme_ST.HideValueByDisabling = False
        Me.perCalc_ZuschlagSumme_ST.IsError = False
        Me.perCalc_ZuschlagSumme_ST.IsPflichtfeld = False
        Me.perCalc_ZuschlagSumme_ST.IsReadOnly = True
        Me.perCalc_ZuschlagSumme_ST.KillValueByDisabling = True
        Me.perCalc_ZuschlagSumme_ST.Location = New System.Drawing.Point(700, 208)
        Me.perCalc_ZuschlagSumme_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_ZuschlagSumme_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_ZuschlagSumme_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_ZuschlagSumme_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_ZuschlagSumme_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_ZuschlagSumme_ST.Name = "perCalc_ZuschlagSumme_ST"
        Me.perCalc_ZuschlagSumme_ST.NullByDisabled = True
        Me.perCalc_ZuschlagSumme_ST.NumericFormat = "n1"
        Me.perCalc_ZuschlagSumme_ST.Precision = 1
        Me.perCalc_ZuschlagSumme_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_ZuschlagSumme_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_ZuschlagSumme_ST.Properties.AutoHeight = False
        Me.perCalc_ZuschlagSumme_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_ZuschlagSumme_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_ZuschlagSumme_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_ZuschlagSumme_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_ZuschlagSumme_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_ZuschlagSumme_ST.Properties.ReadOnly = True
        Me.perCalc_ZuschlagSumme_ST.Round1000 = False
        Me.perCalc_ZuschlagSumme_ST.ShowErrorMsg = True
        Me.perCalc_ZuschlagSumme_ST.ShowZeroValue = False
        Me.perCalc_ZuschlagSumme_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_ZuschlagSumme_ST.TabIndex = 47
        Me.perCalc_ZuschlagSumme_ST.TabStop = False
        '
        'unitGG_Zuschlag6_ST
        '
        Me.unitGG_Zuschlag6_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitGG_Zuschlag6_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitGG_Zuschlag6_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitGG_Zuschlag6_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitGG_Zuschlag6_ST.Location = New System.Drawing.Point(764, 181)
        Me.unitGG_Zuschlag6_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitGG_Zuschlag6_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitGG_Zuschlag6_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitGG_Zuschlag6_ST.Name = "unitGG_Zuschlag6_ST"
        Me.unitGG_Zuschlag6_ST.Size = New System.Drawing.Size(13, 14)
        Me.unitGG_Zuschlag6_ST.TabIndex = 39
        Me.unitGG_Zuschlag6_ST.Text = "%"
        '
        'perCalc_Zuschlag6_ST
        '
        Me.perCalc_Zuschlag6_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ST.EditValue = ""
        Me.perCalc_Zuschlag6_ST.Enabled = False
        Me.perCalc_Zuschlag6_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag6_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag6_ST.IsError = False
        Me.perCalc_Zuschlag6_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag6_ST.IsReadOnly = False
        Me.perCalc_Zuschlag6_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag6_ST.Location = New System.Drawing.Point(700, 176)
        Me.perCalc_Zuschlag6_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag6_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag6_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag6_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag6_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag6_ST.Name = "perCalc_Zuschlag6_ST"
        Me.perCalc_Zuschlag6_ST.NullByDisabled = True
    End Sub

End Class
