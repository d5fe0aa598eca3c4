#Region "Imports"
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils.Win
Imports DevExpress.Skins
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
#End Region

Partial Class panelSparteLandwirtschaftEDLWST

    Inherits System.Windows.Forms.UserControl

#Region " Vom Komponenten-Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.bsCalc_ABS_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_ABS_ED.Properties.AutoHeight = False
        Me.bsCalc_ABS_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.bsCalc_ABS_ED.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_ABS_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ED.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_ABS_ED.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_ABS_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_ABS_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_ABS_ED.Round1000 = False
        Me.bsCalc_ABS_ED.ShowErrorMsg = True
        Me.bsCalc_ABS_ED.ShowZeroValue = False
        Me.bsCalc_ABS_ED.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_ABS_ED.TabIndex = 5
        Me.bsCalc_ABS_ED.Tag = "Save"
        '
        'grp01_VSU
        '
        Me.grp01_VSU.AktivesPanel = False
        Me.grp01_VSU.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01_VSU.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01_VSU.Appearance.Options.UseBackColor = True
        Me.grp01_VSU.Appearance.Options.UseBorderColor = True
        Me.grp01_VSU.Appearance.Options.UseFont = True
        Me.grp01_VSU.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01_VSU.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01_VSU.AppearanceCaption.Options.UseFont = True
        Me.grp01_VSU.AppearanceCaption.Options.UseForeColor = True
        Me.grp01_VSU.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01_VSU.Controls.Add(Me.msgHinweis2)
        Me.grp01_VSU.Controls.Add(Me.lblHinweis2)
        Me.grp01_VSU.Controls.Add(Me.PictureBox1)
        Me.grp01_VSU.Controls.Add(Me.cmdAddObjekt)
        Me.grp01_VSU.Controls.Add(Me.optBetriebInnerhalb)
        Me.grp01_VSU.Controls.Add(Me.objDetailEDLWST)
        Me.grp01_VSU.Controls.Add(Me.GenLabel1)
        Me.grp01_VSU.Enabled = False
        Me.grp01_VSU.FireScrollEventOnMouseWheel = True
        Me.grp01_VSU.Label = "Objekte in der ED/V, LW und ST/H"
        Me.grp01_VSU.Location = New System.Drawing.Point(0, 0)
        Me.grp01_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01_VSU.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01_VSU.Name = "grp01_VSU"
        Me.grp01_VSU.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01_VSU.Size = New System.Drawing.Size(944, 312)
        Me.grp01_VSU.TabIndex = 1
        Me.grp01_VSU.UseDisabledStatePainter = False
        '
        'msgHinweis2
        '
        Me.msgHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.msgHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.msgHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.msgHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.msgHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.msgHinweis2.Location = New System.Drawing.Point(380, 245)
        Me.msgHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.msgHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.msgHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.msgHinweis2.Name = "msgHinweis2"
        Me.msgHinweis2.Size = New System.Drawing.Size(469, 61)
        Me.msgHinweis2.TabIndex = 465
        Me.msgHinweis2.Text = resources.GetString("msgHinweis2.Text")
        '
        'lblHinweis2
        '
        Me.lblHinweis2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHinweis2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHinweis2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHinweis2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblHinweis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHinweis2.Location = New System.Drawing.Point(380, 231)
        Me.lblHinweis2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHinweis2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHinweis2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHinweis2.Name = "lblHinweis2"
        Me.lblHinweis2.Size = New System.Drawing.Size(53, 14)
        Me.lblHinweis2.TabIndex = 464
        Me.lblHinweis2.Text = "Hinweis"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(265, 33)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 463
        Me.PictureBox1.TabStop = False
        '
        'cmdAddObjekt
        '
        Me.cmdAddObjekt.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddObjekt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddObjekt.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddObjekt.Appearance.Options.UseBackColor = True
        Me.cmdAddObjekt.Appearance.Options.UseFont = True
        Me.cmdAddObjekt.Appearance.Options.UseForeColor = True
        Me.cmdAddObjekt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddObjekt.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAddObjekt.Location = New System.Drawing.Point(12, 129)
        Me.cmdAddObjekt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddObjekt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddObjekt.Name = "cmdAddObjekt"
        Me.cmdAddObjekt.Size = New System.Drawing.Size(193, 25)
        Me.cmdAddObjekt.TabIndex = 2
        Me.cmdAddObjekt.TabStop = False
        Me.cmdAddObjekt.Text = "Weiteres Objekt hinzufügen"
        '
        'optBetriebInnerhalb
        '
        Me.optBetriebInnerhalb.Location = New System.Drawing.Point(379, 32)
        Me.optBetriebInnerhalb.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optBetriebInnerhalb.Name = "optBetriebInnerhalb"
        Me.optBetriebInnerhalb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBetriebInnerhalb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseBackColor = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.Appearance.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBetriebInnerhalb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBetriebInnerhalb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBetriebInnerhalb.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Nein")})
        Me.optBetriebInnerhalb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBetriebInnerhalb.Size = New System.Drawing.Size(105, 25)
        Me.optBetriebInnerhalb.TabIndex = 5
        '
        'objDetailEDLWST
        '
        Me.objDetailEDLWST.AllowDelete = False
        Me.objDetailEDLWST.AllowEdit = False
        Me.objDetailEDLWST.BackColor = System.Drawing.Color.Transparent
        Me.objDetailEDLWST.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailEDLWST.LfdNummer = 0
        Me.objDetailEDLWST.Location = New System.Drawing.Point(12, 78)
        Me.objDetailEDLWST.Name = "objDetailEDLWST"
        Me.objDetailEDLWST.ShowCaptionLine = True
        Me.objDetailEDLWST.ShowDataRow = True
        Me.objDetailEDLWST.Size = New System.Drawing.Size(855, 45)
        Me.objDetailEDLWST.TabIndex = 1
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(12, 32)
        Me.GenLabel1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(242, 28)
        Me.GenLabel1.TabIndex = 4
        Me.GenLabel1.Text = "Zu versicherte Sachen befinden sich in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "massiv gebauten Gebäuden?"
        '
        'panelSparteLandwirtschaftEDLWST
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grp09_SBVarianten)
        Me.Controls.Add(Me.grp02_Gefahren)
        Me.Controls.Add(Me.grp10_Betriebsunterbrechung)
        Me.Controls.Add(Me.grp12_Beitragsermittlung)
        Me.Controls.Add(Me.grp11_EE)
        Me.Controls.Add(Me.grp05_Bruchteilrabatt)
        Me.Controls.Add(Me.grp06_Sicherungsmassnahmen)
        Me.Controls.Add(Me.grp07_ZuschlagGefahren)
        Me.Controls.Add(Me.grp04_Beitragssatz)
        Me.Controls.Add(Me.grp01_VSU)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "panelSparteLandwirtschaftEDLWST"
        Me.Size = New System.Drawing.Size(949, 1532)
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp09_SBVarianten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp09_SBVarianten.ResumeLayout(False)
        Me.grp09_SBVarianten.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp02_Gefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp02_Gefahren.ResumeLayout(False)
        Me.grp02_Gefahren.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Min_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_Min_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp10_Betriebsunterbrechung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp10_Betriebsunterbrechung.ResumeLayout(False)
        Me.grp10_Betriebsunterbrechung.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBetriebsunterbrechung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ELEM_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_F_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ST_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_LW_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ED_man.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_Summe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perZuschlagBU_ELEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perAnteilBUanGG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBUHaftzeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGG_BU_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBU_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBUVSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perNachlassHaftzeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp12_Beitragsermittlung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp12_Beitragsermittlung.ResumeLayout(False)
        Me.grp12_Beitragsermittlung.PerformLayout()
        CType(Me.curJBB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJBB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curJNB_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_RiZ_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_DN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_SN_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp11_EE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp11_EE.ResumeLayout(False)
        Me.grp11_EE.PerformLayout()
        CType(Me.curCalc_EE_BU_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_BU_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc_EE_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp05_Bruchteilrabatt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp05_Bruchteilrabatt.ResumeLayout(False)
        Me.grp05_Bruchteilrabatt.PerformLayout()
        CType(Me.grp08_BesondereEinschlüsse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp08_BesondereEinschlüsse.ResumeLayout(False)
        Me.grp08_BesondereEinschlüsse.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc345_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc345_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc345_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc345_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc346_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc345_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc342_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc342_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc342_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc342_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc342_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc341_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBTVSeST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBTVSeLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curBTVSeED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp06_Sicherungsmassnahmen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp06_Sicherungsmassnahmen.ResumeLayout(False)
        Me.grp06_Sicherungsmassnahmen.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt6_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt5_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt4_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt3_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt2_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Rabatt1_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt6_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt5_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt4_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt3_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt2_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Rabatt1_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07_ZuschlagGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07_ZuschlagGefahren.ResumeLayout(False)
        Me.grp07_ZuschlagGefahren.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_ZuschlagSumme_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag6_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag3_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag2_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_ZuschlagSumme_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag6_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag3_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag2_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_ZuschlagSumme_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag6_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag3_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag2_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag5_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp04_Beitragssatz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04_Beitragssatz.ResumeLayout(False)
        Me.grp04_Beitragssatz.PerformLayout()
        CType(Me.perCalc_Nachlass_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Nachlass_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Nachlass_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Abw_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_GBS_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perCalc_Zuschlag_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_ABS_ED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01_VSU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01_VSU.ResumeLayout(False)
        Me.grp01_VSU.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
