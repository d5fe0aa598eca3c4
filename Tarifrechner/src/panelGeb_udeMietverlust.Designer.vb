Partial Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeMietverlust))
    Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
    Me.grp02VSe = New Tarifrechner.genGroupBox()
    Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR()
    Me.GenLabel5 = New Tarifrechner.genLabel()
    Me.curGebäudeVSU = New Tarifrechner.genNumericEdit()
    Me.lblBetriebsunterbrechung = New Tarifrechner.genLabel()
    Me.cmbHaftzeit = New Tarifrechner.genComboBox()
    Me.sufCalc_GG_VSU1 = New Tarifrechner.genLabelEUR()
    Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox()
    Me.sufCalc_GG_VSU = New Tarifrechner.genLabelEUR()
    Me.lblCalc_GG_VSU1 = New Tarifrechner.genLabel()
    Me.curJahresmietwert = New Tarifrechner.genNumericEdit()
    Me.curVSU = New Tarifrechner.genNumericEdit()
    Me.lblCalc_GG_VSU = New Tarifrechner.genLabel()
    Me.grp05cBesGefahrenFeuer = New Tarifrechner.genGroupBox()
    Me.cmdAddBetriebsartUmgebung = New DevExpress.XtraEditors.SimpleButton()
    Me.objListeBetriebsartUmgebung = New Tarifrechner.ucBetriebsart()
    Me.GenLabel15 = New Tarifrechner.genLabel()
    Me.optBetriebUmgebung = New Tarifrechner.genOptionBox()
    Me.PictureBox12 = New System.Windows.Forms.PictureBox()
    Me.GenLabel34 = New Tarifrechner.genLabel()
    Me.PictureBox14 = New System.Windows.Forms.PictureBox()
    Me.grp05bBesGefahrenFeuer = New Tarifrechner.genGroupBox()
    Me.cmdAddBetriebsartInnerhalb = New DevExpress.XtraEditors.SimpleButton()
    Me.objListeBetriebsartInnerhalb = New Tarifrechner.ucBetriebsart()
    Me.lblBetriebsartenInnerhalb = New Tarifrechner.genLabel()
    Me.optBetriebInnerhalb = New Tarifrechner.genOptionBox()
    Me.infoFeuerBetrieb = New System.Windows.Forms.PictureBox()
    Me.lblFeuerBetrieb = New Tarifrechner.genLabel()
    Me.PictureBox6 = New System.Windows.Forms.PictureBox()
    Me.grp04ZusGefahren = New Tarifrechner.genGroupBox()
    Me.lblSprinkler = New Tarifrechner.genLabel()
    Me.chkSprinkler = New Tarifrechner.genCheckEdit()
    Me.GenLabel4 = New Tarifrechner.genLabel()
    Me.lblCalc_Opt1_Unruhen = New Tarifrechner.genLabel()
    Me.PictureBox3 = New System.Windows.Forms.PictureBox()
    Me.GenLabel7 = New Tarifrechner.genLabel()
    Me.GenLabel8 = New Tarifrechner.genLabel()
    Me.unitCalc_Elementar_F = New Tarifrechner.genLabel()
    Me.bsCalc_Elementar_ST = New Tarifrechner.genNumericEdit()
    Me.unitCalc_Fahrzeuganprall_F = New Tarifrechner.genLabel()
    Me.bsCalc_Fahrzeuganprall_F = New Tarifrechner.genNumericEdit()
    Me.chkCalc_Opt3_Elementar = New Tarifrechner.genCheckEdit()
    Me.unitCalc_Unruhen_F = New Tarifrechner.genLabel()
    Me.bsCalc_Unruhen_F = New Tarifrechner.genNumericEdit()
    Me.chkCalc_Opt2_Fahrzeuganprall = New Tarifrechner.genCheckEdit()
    Me.chkCalc_Opt1_Unruhen = New Tarifrechner.genCheckEdit()
    Me.grp05BesGefahren = New Tarifrechner.genGroupBox()
    Me.GenLabel2 = New Tarifrechner.genLabel()
    Me.lblCalcGefahren_Zuschlag6 = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag4_ST = New Tarifrechner.genNumericEdit()
    Me.GenLabel1 = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag4_LW = New Tarifrechner.genNumericEdit()
    Me.PictureBox4 = New System.Windows.Forms.PictureBox()
    Me.unitCalc_Zuschlag5_F = New Tarifrechner.genLabel()
    Me.unitCalc_Zuschlag4_F = New Tarifrechner.genLabel()
    Me.lblCalc_3_ST = New Tarifrechner.genLabel()
    Me.unitGG_Zuschlag6_ST = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag6_ST = New Tarifrechner.genNumericEdit()
    Me.LabelControl44 = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag4_F = New Tarifrechner.genNumericEdit()
    Me.perCalc_Zuschlag5_ST = New Tarifrechner.genNumericEdit()
    Me.unitCalc_Zuschlag2_F = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag2_F = New Tarifrechner.genNumericEdit()
    Me.unitCalc_Zuschlag1_F = New Tarifrechner.genLabel()
    Me.perCalc_Zuschlag1_F = New Tarifrechner.genNumericEdit()
    Me.lblCalc_3_F = New Tarifrechner.genLabel()
    Me.chkCalcGefahren_Zuschlag5 = New Tarifrechner.genCheckEdit()
    Me.chkCalcGefahren_Zuschlag6 = New Tarifrechner.genCheckEdit()
    Me.chkCalcGefahren_Zuschlag4 = New Tarifrechner.genCheckEdit()
    Me.chkCalcGefahren_Zuschlag2 = New Tarifrechner.genCheckEdit()
    Me.chkCalcGefahren_Zuschlag1 = New Tarifrechner.genCheckEdit()
    Me.grp08Beitragsermittlung = New Tarifrechner.genGroupBox()
    Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR()
    Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR()
    Me.curNB_ST = New Tarifrechner.genNumericEdit()
    Me.curBB_ST = New Tarifrechner.genNumericEdit()
    Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
    Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR()
    Me.curNB_LW = New Tarifrechner.genNumericEdit()
    Me.curBB_LW = New Tarifrechner.genNumericEdit()
    Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR()
    Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR()
    Me.curNB_FE = New Tarifrechner.genNumericEdit()
    Me.lblBruttobeitrag = New Tarifrechner.genLabel()
    Me.curBB_FE = New Tarifrechner.genNumericEdit()
    Me.lblNettobeitrag = New Tarifrechner.genLabel()
    Me.GenLabel13 = New Tarifrechner.genLabel()
    Me.perRZ_ST = New Tarifrechner.genNumericEdit()
    Me.GenLabel21 = New Tarifrechner.genLabel()
    Me.perRZ_LW = New Tarifrechner.genNumericEdit()
    Me.GenLabel22 = New Tarifrechner.genLabel()
    Me.perRZ_FE = New Tarifrechner.genNumericEdit()
    Me.lblRisikozuschlag = New Tarifrechner.genLabel()
    Me.lblSondernachlass = New Tarifrechner.genLabel()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.GenLabel9 = New Tarifrechner.genLabel()
    Me.perSN_ST = New Tarifrechner.genNumericEdit()
    Me.GenLabel10 = New Tarifrechner.genLabel()
    Me.perSN_LW = New Tarifrechner.genNumericEdit()
    Me.GenLabel14 = New Tarifrechner.genLabel()
    Me.GenLabel12 = New Tarifrechner.genLabel()
    Me.GenNumericEdit3 = New Tarifrechner.genNumericEdit()
    Me.GenLabel16 = New Tarifrechner.genLabel()
    Me.GenLabel17 = New Tarifrechner.genLabel()
    Me.GenNumericEdit5 = New Tarifrechner.genNumericEdit()
    Me.GenLabel18 = New Tarifrechner.genLabel()
    Me.GenLabel19 = New Tarifrechner.genLabel()
    Me.GenLabel20 = New Tarifrechner.genLabel()
    Me.GenNumericEdit6 = New Tarifrechner.genNumericEdit()
    Me.perSN_FE = New Tarifrechner.genNumericEdit()
    Me.GenLabel23 = New Tarifrechner.genLabel()
    Me.grp03BS = New Tarifrechner.genGroupBox()
    Me.GenLabel3 = New Tarifrechner.genLabel()
    Me.lblCalcGrundbeitragssatz = New Tarifrechner.genLabel()
    Me.lblAbweichungGesamt = New Tarifrechner.genLabel()
    Me.chkCalc_F = New Tarifrechner.genCheckEdit()
    Me.perCalc_Abw_GS = New Tarifrechner.genNumericEdit()
    Me.lblAnfrage_F = New Tarifrechner.genLabel()
    Me.perCalc_Abw_ST = New Tarifrechner.genNumericEdit()
    Me.lblAnfrage_ST = New Tarifrechner.genLabel()
    Me.unitCalc_Abw_GS = New Tarifrechner.genLabel()
    Me.chkCalc_ST = New Tarifrechner.genCheckEdit()
    Me.perCalc_Abw_LW = New Tarifrechner.genNumericEdit()
    Me.lblAnfrage_LW = New Tarifrechner.genLabel()
    Me.unitCalc_Abw_ST = New Tarifrechner.genLabel()
    Me.bsCalc_GBS_F = New Tarifrechner.genNumericEdit()
    Me.unitCalc_Abw_F = New Tarifrechner.genLabel()
    Me.unitCalc_GBS_ST = New Tarifrechner.genLabel()
    Me.unitCalc_Abw_LW = New Tarifrechner.genLabel()
    Me.bsCalc_GBS_ST = New Tarifrechner.genNumericEdit()
    Me.unitCalc_GBS_F = New Tarifrechner.genLabel()
    Me.perCalc_Abw_F = New Tarifrechner.genNumericEdit()
    Me.unitCalc_GBS_LW = New Tarifrechner.genLabel()
    Me.bsCalc_GBS_LW = New Tarifrechner.genNumericEdit()
    Me.chkCalc_LW = New Tarifrechner.genCheckEdit()
    Me.lblAbweichenderGrundbeitrag = New Tarifrechner.genLabel()
    Me.bsCalc_ABS_LW = New Tarifrechner.genNumericEdit()
    Me.unitCalc_ABS_F = New Tarifrechner.genLabel()
    Me.bsCalc_ABS_F = New Tarifrechner.genNumericEdit()
    Me.bsCalc_ABS_ST = New Tarifrechner.genNumericEdit()
    Me.unitCalc_ABS_LW = New Tarifrechner.genLabel()
    Me.unitCalc_ABS_ST = New Tarifrechner.genLabel()
    CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp02VSe, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp02VSe.SuspendLayout()
    CType(Me.curGebäudeVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbHaftzeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curJahresmietwert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp05cBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp05cBesGefahrenFeuer.SuspendLayout()
    CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp05bBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp05bBesGefahrenFeuer.SuspendLayout()
    CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp04ZusGefahren.SuspendLayout()
    CType(Me.chkSprinkler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp05BesGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp05BesGefahren.SuspendLayout()
    CType(Me.perCalc_Zuschlag4_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag4_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag6_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag5_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag2_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp08Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp08Beitragsermittlung.SuspendLayout()
    CType(Me.curNB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curBB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curNB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curBB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curNB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.curBB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perRZ_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perRZ_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perRZ_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perSN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perSN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perSN_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grp03BS, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grp03BS.SuspendLayout()
    CType(Me.chkCalc_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalc_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_GBS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.perCalc_Abw_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkCalc_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_ABS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'objErrorProvider
    '
    Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
    Me.objErrorProvider.ContainerControl = Me
    '
    'objToolTipController
    '
    Me.objToolTipController.AllowHtmlText = True
    Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.objToolTipController.Appearance.Options.UseBackColor = True
    Me.objToolTipController.Appearance.Options.UseFont = True
    Me.objToolTipController.Appearance.Options.UseTextOptions = True
    Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Me.objToolTipController.AppearanceTitle.ForeColor = globalLayout.SELECTED_COLOR
    Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
    Me.objToolTipController.AppearanceTitle.Options.UseFont = True
    Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
    Me.objToolTipController.AppearanceTitle.Options.UseImage = True
    Me.objToolTipController.AutoPopDelay = 60000
    Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
    Me.objToolTipController.Rounded = True
    Me.objToolTipController.ShowBeak = True
    '
    'grp02VSe
    '
    Me.grp02VSe.AktivesPanel = False
    Me.grp02VSe.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
    Me.grp02VSe.Appearance.BorderColor = globalLayout.BORDER_COLOR
    Me.grp02VSe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grp02VSe.Appearance.Options.UseBackColor = True
    Me.grp02VSe.Appearance.Options.UseBorderColor = True
    Me.grp02VSe.Appearance.Options.UseFont = True
    Me.grp02VSe.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.grp02VSe.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
    Me.grp02VSe.AppearanceCaption.Options.UseFont = True
    Me.grp02VSe.AppearanceCaption.Options.UseForeColor = True
    Me.grp02VSe.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.grp02VSe.Controls.Add(Me.GenLabelEUR5)
    Me.grp02VSe.Controls.Add(Me.GenLabel5)
    Me.grp02VSe.Controls.Add(Me.curGebäudeVSU)
    Me.grp02VSe.Controls.Add(Me.lblBetriebsunterbrechung)
    Me.grp02VSe.Controls.Add(Me.cmbHaftzeit)
    Me.grp02VSe.Controls.Add(Me.sufCalc_GG_VSU1)
    Me.grp02VSe.Controls.Add(Me.infoCalc_GG_VSU1)
    Me.grp02VSe.Controls.Add(Me.sufCalc_GG_VSU)
    Me.grp02VSe.Controls.Add(Me.lblCalc_GG_VSU1)
    Me.grp02VSe.Controls.Add(Me.curJahresmietwert)
    Me.grp02VSe.Controls.Add(Me.curVSU)
    Me.grp02VSe.Controls.Add(Me.lblCalc_GG_VSU)
    Me.grp02VSe.FireScrollEventOnMouseWheel = True
    Me.grp02VSe.Label = "Versicherungssumme"
    Me.grp02VSe.Location = New System.Drawing.Point(0, 0)
    Me.grp02VSe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.grp02VSe.LookAndFeel.UseDefaultLookAndFeel = False
    Me.grp02VSe.Margin = New System.Windows.Forms.Padding(5)
    Me.grp02VSe.Name = "grp02VSe"
    Me.grp02VSe.Padding = New System.Windows.Forms.Padding(5)
    Me.grp02VSe.Size = New System.Drawing.Size(910, 184)
    Me.grp02VSe.TabIndex = 0
    Me.grp02VSe.UseDisabledStatePainter = False
    '
    'GenLabelEUR5
    '
    Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.GenLabelEUR5.Location = New System.Drawing.Point(435, 37)
    Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.GenLabelEUR5.Name = "GenLabelEUR5"
    Me.GenLabelEUR5.Size = New System.Drawing.Size(8, 14)
    Me.GenLabelEUR5.TabIndex = 2
    Me.GenLabelEUR5.Text = "€"
    '
    'GenLabel5
    '
    Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
    Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.GenLabel5.Location = New System.Drawing.Point(13, 37)
    Me.GenLabel5.LookAndFeel.SkinName = "Office 2007 Blue"
    Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
    Me.GenLabel5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.GenLabel5.Name = "GenLabel5"
    Me.GenLabel5.Size = New System.Drawing.Size(201, 32)
    Me.GenLabel5.TabIndex = 0
    Me.GenLabel5.Text = "Gebäudeneubauwert zum Zeitpunkt der Antragstellung"
    '
    'curGebäudeVSU
    '
    Me.curGebäudeVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curGebäudeVSU.EditValue = ""
    Me.curGebäudeVSU.Fehlermeldung = Nothing
    Me.curGebäudeVSU.HideValueByDisabling = True
    Me.curGebäudeVSU.IsError = False
    Me.curGebäudeVSU.IsPflichtfeld = False
    Me.curGebäudeVSU.IsReadOnly = False
    Me.curGebäudeVSU.KillValueByDisabling = False
    Me.curGebäudeVSU.Location = New System.Drawing.Point(340, 32)
    Me.curGebäudeVSU.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
    Me.curGebäudeVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curGebäudeVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curGebäudeVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curGebäudeVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curGebäudeVSU.Name = "curGebäudeVSU"
    Me.curGebäudeVSU.NullByDisabled = True
    Me.curGebäudeVSU.NumericFormat = "n0"
    Me.curGebäudeVSU.Precision = 0
    Me.curGebäudeVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curGebäudeVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curGebäudeVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curGebäudeVSU.Properties.Appearance.Options.UseFont = True
    Me.curGebäudeVSU.Properties.Appearance.Options.UseForeColor = True
    Me.curGebäudeVSU.Properties.Appearance.Options.UseTextOptions = True
    Me.curGebäudeVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.curGebäudeVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curGebäudeVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curGebäudeVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curGebäudeVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curGebäudeVSU.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curGebäudeVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curGebäudeVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curGebäudeVSU.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curGebäudeVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curGebäudeVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curGebäudeVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curGebäudeVSU.Properties.AppearanceFocused.Options.UseFont = True
    Me.curGebäudeVSU.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.curGebäudeVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curGebäudeVSU.Properties.AutoHeight = False
    Me.curGebäudeVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.curGebäudeVSU.Properties.DisplayFormat.FormatString = "c2"
    Me.curGebäudeVSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curGebäudeVSU.Properties.EditFormat.FormatString = "c2"
    Me.curGebäudeVSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curGebäudeVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curGebäudeVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curGebäudeVSU.Properties.ValidateOnEnterKey = True
    Me.curGebäudeVSU.Round1000 = False
    Me.curGebäudeVSU.ShowErrorMsg = True
    Me.curGebäudeVSU.ShowZeroValue = False
    Me.curGebäudeVSU.Size = New System.Drawing.Size(90, 25)
    Me.curGebäudeVSU.TabIndex = 1
    Me.curGebäudeVSU.Tag = "Save"
    '
    'lblBetriebsunterbrechung
    '
    Me.lblBetriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblBetriebsunterbrechung.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblBetriebsunterbrechung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblBetriebsunterbrechung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblBetriebsunterbrechung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblBetriebsunterbrechung.Location = New System.Drawing.Point(13, 117)
    Me.lblBetriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblBetriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.lblBetriebsunterbrechung.Name = "lblBetriebsunterbrechung"
    Me.lblBetriebsunterbrechung.Size = New System.Drawing.Size(49, 14)
    Me.lblBetriebsunterbrechung.TabIndex = 6
    Me.lblBetriebsunterbrechung.Text = "Haftzeit"
    '
    'cmbHaftzeit
    '
    Me.cmbHaftzeit.EditValue = "12 Monate"
    Me.cmbHaftzeit.Fehlermeldung = Nothing
    Me.cmbHaftzeit.IsError = False
    Me.cmbHaftzeit.IsPflichtfeld = False
    Me.cmbHaftzeit.IsReadOnly = False
    Me.cmbHaftzeit.Location = New System.Drawing.Point(340, 112)
    Me.cmbHaftzeit.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.cmbHaftzeit.Name = "cmbHaftzeit"
    Me.cmbHaftzeit.OnlyListentries = True
    Me.cmbHaftzeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.cmbHaftzeit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.cmbHaftzeit.Properties.Appearance.Options.UseFont = True
    Me.cmbHaftzeit.Properties.Appearance.Options.UseForeColor = True
    Me.cmbHaftzeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.cmbHaftzeit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.cmbHaftzeit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.cmbHaftzeit.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.cmbHaftzeit.Properties.AppearanceDisabled.Options.UseFont = True
    Me.cmbHaftzeit.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.cmbHaftzeit.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.cmbHaftzeit.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.cmbHaftzeit.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.cmbHaftzeit.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cmbHaftzeit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.cmbHaftzeit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.cmbHaftzeit.Properties.AppearanceFocused.Options.UseFont = True
    Me.cmbHaftzeit.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.cmbHaftzeit.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.cmbHaftzeit.Properties.AutoHeight = False
    Me.cmbHaftzeit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.cmbHaftzeit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbHaftzeit.Properties.Items.AddRange(New Object() {"12 Monate", "18 Monate", "24 Monate"})
    Me.cmbHaftzeit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.cmbHaftzeit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cmbHaftzeit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
    Me.cmbHaftzeit.ShowErrorMsg = True
    Me.cmbHaftzeit.Size = New System.Drawing.Size(103, 25)
    Me.cmbHaftzeit.TabIndex = 7
    Me.cmbHaftzeit.Tag = "Save"
    '
    'sufCalc_GG_VSU1
    '
    Me.sufCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.sufCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.sufCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.sufCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.sufCalc_GG_VSU1.Location = New System.Drawing.Point(435, 85)
    Me.sufCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.sufCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.sufCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.sufCalc_GG_VSU1.Name = "sufCalc_GG_VSU1"
    Me.sufCalc_GG_VSU1.Size = New System.Drawing.Size(8, 14)
    Me.sufCalc_GG_VSU1.TabIndex = 5
    Me.sufCalc_GG_VSU1.Text = "€"
    '
    'infoCalc_GG_VSU1
    '
    Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
    Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(167, 149)
    Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
    Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
    Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
    Me.infoCalc_GG_VSU1.TabIndex = 455
    Me.infoCalc_GG_VSU1.TabStop = False
    '
    'sufCalc_GG_VSU
    '
    Me.sufCalc_GG_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
    Me.sufCalc_GG_VSU.Appearance.ForeColor = System.Drawing.Color.Black
    Me.sufCalc_GG_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.sufCalc_GG_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.sufCalc_GG_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
    Me.sufCalc_GG_VSU.Location = New System.Drawing.Point(435, 149)
    Me.sufCalc_GG_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.sufCalc_GG_VSU.LookAndFeel.UseDefaultLookAndFeel = False
    Me.sufCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
    Me.sufCalc_GG_VSU.Name = "sufCalc_GG_VSU"
    Me.sufCalc_GG_VSU.Size = New System.Drawing.Size(8, 14)
    Me.sufCalc_GG_VSU.TabIndex = 10
    Me.sufCalc_GG_VSU.Text = "€"
    '
    'lblCalc_GG_VSU1
    '
    Me.lblCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.lblCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.lblCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.lblCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblCalc_GG_VSU1.Location = New System.Drawing.Point(13, 85)
    Me.lblCalc_GG_VSU1.LookAndFeel.SkinName = "Office 2007 Blue"
    Me.lblCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.lblCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.lblCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.lblCalc_GG_VSU1.Name = "lblCalc_GG_VSU1"
    Me.lblCalc_GG_VSU1.Size = New System.Drawing.Size(97, 14)
    Me.lblCalc_GG_VSU1.TabIndex = 3
    Me.lblCalc_GG_VSU1.Text = "Jahresmietwert"
    '
    'curJahresmietwert
    '
    Me.curJahresmietwert.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curJahresmietwert.EditValue = ""
    Me.curJahresmietwert.Fehlermeldung = Nothing
    Me.curJahresmietwert.HideValueByDisabling = True
    Me.curJahresmietwert.IsError = False
    Me.curJahresmietwert.IsPflichtfeld = False
    Me.curJahresmietwert.IsReadOnly = False
    Me.curJahresmietwert.KillValueByDisabling = False
    Me.curJahresmietwert.Location = New System.Drawing.Point(340, 80)
    Me.curJahresmietwert.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
    Me.curJahresmietwert.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curJahresmietwert.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curJahresmietwert.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curJahresmietwert.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curJahresmietwert.Name = "curJahresmietwert"
    Me.curJahresmietwert.NullByDisabled = True
    Me.curJahresmietwert.NumericFormat = "n0"
    Me.curJahresmietwert.Precision = 0
    Me.curJahresmietwert.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curJahresmietwert.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curJahresmietwert.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curJahresmietwert.Properties.Appearance.Options.UseFont = True
    Me.curJahresmietwert.Properties.Appearance.Options.UseForeColor = True
    Me.curJahresmietwert.Properties.Appearance.Options.UseTextOptions = True
    Me.curJahresmietwert.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.curJahresmietwert.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curJahresmietwert.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curJahresmietwert.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curJahresmietwert.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curJahresmietwert.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curJahresmietwert.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curJahresmietwert.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curJahresmietwert.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curJahresmietwert.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curJahresmietwert.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    Me.curJahresmietwert.Properties.AppearanceFocused.Options.UseFont = True
    Me.curJahresmietwert.Properties.AppearanceFocused.Options.UseForeColor = True
    Me.curJahresmietwert.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curJahresmietwert.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curJahresmietwert.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
    Me.curJahresmietwert.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.curJahresmietwert.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.curJahresmietwert.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.curJahresmietwert.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.curJahresmietwert.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.curJahresmietwert.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.curJahresmietwert.Properties.AutoHeight = False
    Me.curJahresmietwert.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.curJahresmietwert.Properties.DisplayFormat.FormatString = "c2"
    Me.curJahresmietwert.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curJahresmietwert.Properties.EditFormat.FormatString = "c2"
    Me.curJahresmietwert.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.curJahresmietwert.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.curJahresmietwert.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.curJahresmietwert.Properties.ValidateOnEnterKey = True
    Me.curJahresmietwert.Round1000 = False
    Me.curJahresmietwert.ShowErrorMsg = True
    Me.curJahresmietwert.ShowZeroValue = False
    Me.curJahresmietwert.Size = New System.Drawing.Size(90, 25)
    Me.curJahresmietwert.TabIndex = 4
    Me.curJahresmietwert.Tag = "Save"
    '
    'curVSU
    '
    Me.curVSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curVSU.EditValue = ""
    Me.curVSU.Fehlermeldung = Nothing
    Me.curVSU.HideValueByDisabling = False
    Me.curVSU.IsError = False
    Me.curVSU.IsPflichtfeld = False
    Me.curVSU.IsReadOnly = True
    Me.curVSU.KillValueByDisabling = True
    Me.curVSU.Location = New System.Drawing.Point(340, 144)
    Me.curVSU.Margin = New System.Windows.Forms.Padding(5, 11, 5, 4)
    Me.curVSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
    Me.curVSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.curVSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
    Me.curVSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
    Me.curVSU.Name = "curVSU"
    Me.curVSU.NullByDisabled = True
    Me.curVSU.NumericFormat = "n0"
    Me.curVSU.Precision = 0
    Me.curVSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
    Me.curVSU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
    Me.curVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.curVSU.Properties.Appearance.Options.UseBackColor = True
    Me.curVSU.Properties.Appearance.Options.UseFont = True
    Me.curVSU.Properties.Appearance.Options.UseForeColor = True
    Me.curVSU.Properties.Appearance.Options.UseTextOptions = True
    Me.curVSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.curVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    Me.curVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    Me.curVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.curVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.curVSU.Properties.AppearanceDisabled.Options.UseFont = True
    Me.curVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.curVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
    Me.curVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    InitializeComponentPart2()
    InitializeComponentPart3()
    InitializeComponentPart4()
    InitializeComponentPart5()
    InitializeComponentPart6()
    InitializeComponentPart7()
    InitializeComponentPart8()
    InitializeComponentPart9()
    InitializeComponentPart10()
  End Sub

End Class
