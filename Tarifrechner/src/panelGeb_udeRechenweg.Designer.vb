Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GenGroupBox1 = New Tarifrechner.genGroupBox
        Me.GenLabel9 = New Tarifrechner.genLabel
        Me.GenLabelEUR63 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_MVTerror = New Tarifrechner.genNumericEdit
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.GenLabel48 = New Tarifrechner.genLabel
        Me.bsCalc_NLHZ_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel49 = New Tarifrechner.genLabel
        Me.bsCalc_NLHZ_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel58 = New Tarifrechner.genLabel
        Me.GenLabel59 = New Tarifrechner.genLabel
        Me.bsCalc_NLHZ_MVLW = New Tarifrechner.genNumericEdit
        Me.bsCalc_ZS2_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel45 = New Tarifrechner.genLabel
        Me.GenLabel46 = New Tarifrechner.genLabel
        Me.bsCalc_ZS2_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel47 = New Tarifrechner.genLabel
        Me.curCalc_KNL_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel34 = New Tarifrechner.genLabel
        Me.perCalc_TNL_MVST = New Tarifrechner.genNumericEdit
        Me.perCalc_TNL_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabel35 = New Tarifrechner.genLabel
        Me.GenLabel36 = New Tarifrechner.genLabel
        Me.GenLabel37 = New Tarifrechner.genLabel
        Me.perCalc_TNL_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel38 = New Tarifrechner.genLabel
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel39 = New Tarifrechner.genLabel
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel40 = New Tarifrechner.genLabel
        Me.GenLabelEUR45 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR46 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR47 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel41 = New Tarifrechner.genLabel
        Me.GenLabelEUR48 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR49 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR50 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel42 = New Tarifrechner.genLabel
        Me.GenLabelEUR51 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR52 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR53 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel43 = New Tarifrechner.genLabel
        Me.GenLabelEUR54 = New Tarifrechner.genLabelEUR
        Me.curCalc_KNL_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR55 = New Tarifrechner.genLabelEUR
        Me.curCalc_KNL_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR56 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR68 = New Tarifrechner.genLabelEUR
        Me.GenLabel44 = New Tarifrechner.genLabel
        Me.curCalc_Beitrag_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR69 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR70 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel50 = New Tarifrechner.genLabel
        Me.GenLabel51 = New Tarifrechner.genLabel
        Me.bsCalc_BBS_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel52 = New Tarifrechner.genLabel
        Me.bsCalc_BBS_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel53 = New Tarifrechner.genLabel
        Me.GenLabel54 = New Tarifrechner.genLabel
        Me.bsCalc_BBS_MVLW = New Tarifrechner.genNumericEdit
        Me.bsCalc_ZusGef_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel55 = New Tarifrechner.genLabel
        Me.GenLabel64 = New Tarifrechner.genLabel
        Me.GenLabel56 = New Tarifrechner.genLabel
        Me.bsCalc_ZusGef_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel57 = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel65 = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel66 = New Tarifrechner.genLabel
        Me.GenLabel67 = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabel68 = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel69 = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel70 = New Tarifrechner.genLabel
        Me.GenLabel71 = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_MVLW = New Tarifrechner.genNumericEdit
        Me.GenLabel72 = New Tarifrechner.genLabel
        Me.bsCalc_GBS_MVFE = New Tarifrechner.genNumericEdit
        Me.GenLabel73 = New Tarifrechner.genLabel
        Me.bsCalc_GBS_MVST = New Tarifrechner.genNumericEdit
        Me.GenLabel74 = New Tarifrechner.genLabel
        Me.GenLabel75 = New Tarifrechner.genLabel
        Me.bsCalc_GBS_MVLW = New Tarifrechner.genNumericEdit
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GenLabel76 = New Tarifrechner.genLabel
        Me.GenLabel77 = New Tarifrechner.genLabel
        Me.GenLabel78 = New Tarifrechner.genLabel
        Me.grp01Gebaeude = New Tarifrechner.genGroupBox
        Me.GenLabelEUR66 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_Terror = New Tarifrechner.genNumericEdit
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.lblCalc_TNLp_GG = New Tarifrechner.genLabel
        Me.perCalc_TNL_ST = New Tarifrechner.genNumericEdit
        Me.perCalc_TNL_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_ST = New Tarifrechner.genLabel
        Me.unitCalc_Abw_F = New Tarifrechner.genLabel
        Me.unitCalc_Abw_LW = New Tarifrechner.genLabel
        Me.perCalc_TNL_FE = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_TNL_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_JBBeitrag_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_VersSt_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_JNBeitrag_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.curCalc_DNL_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_DNL_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS3_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS3_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS3_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_ZS3y_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.curCalc_KNL_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.curCalc_KNL_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.curCalc_KNL_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_KNL_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS2_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS2_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS2_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_ZS2y_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR
        Me.curCalc_ErhEnt_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR
        Me.curCalc_ErhEnt_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.curCalc_ErhEnt_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_ErhEnt_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR
        Me.curCalc_ZS1_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_ZS1y_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag442_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_Beitrag442_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag441_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_Beitrag441_GG = New Tarifrechner.genLabel
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.curCalc_Beitrag_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_Beitrag_GG = New Tarifrechner.genLabel
        Me.lblCalc_BBS_GG = New Tarifrechner.genLabel
        Me.bsCalc_BBS_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel20 = New Tarifrechner.genLabel
        Me.bsCalc_BBS_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel21 = New Tarifrechner.genLabel
        Me.GenLabel22 = New Tarifrechner.genLabel
        Me.bsCalc_BBS_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_ZusGef_GG = New Tarifrechner.genLabel
        Me.bsCalc_ZusGef_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel15 = New Tarifrechner.genLabel
        Me.bsCalc_ZusGef_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel17 = New Tarifrechner.genLabel
        Me.lblCalc_ZS2_GG = New Tarifrechner.genLabel
        Me.GenLabel14 = New Tarifrechner.genLabel
        Me.bsCalc_ZS2_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel16 = New Tarifrechner.genLabel
        Me.bsCalc_ZS2_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_SBNL_GG = New Tarifrechner.genLabel
        Me.GenLabel10 = New Tarifrechner.genLabel
        Me.bsCalc_SBNL_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel12 = New Tarifrechner.genLabel
        Me.bsCalc_SBNL_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_ZS1_GG = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.bsCalc_ZS1_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_BesGef_GG = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.bsCalc_BesGef_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_GBS_GG = New Tarifrechner.genLabel
        Me.unitCalc_GBS_ST = New Tarifrechner.genLabel
        Me.bsCalc_GBS_FE = New Tarifrechner.genNumericEdit
        Me.bsCalc_GBS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_F = New Tarifrechner.genLabel
        Me.unitCalc_GBS_LW = New Tarifrechner.genLabel
        Me.bsCalc_GBS_LW = New Tarifrechner.genNumericEdit
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.lblCalc_3_ST = New Tarifrechner.genLabel
        Me.LabelControl44 = New Tarifrechner.genLabel
        Me.lblCalc_3_F = New Tarifrechner.genLabel
        Me.GenGroupBox2 = New Tarifrechner.genGroupBox
        Me.curCalc_ZS5_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR60 = New Tarifrechner.genLabelEUR
        Me.GenLabel93 = New Tarifrechner.genLabel
        Me.curCalc_SBNL_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR61 = New Tarifrechner.genLabelEUR
        Me.GenLabel94 = New Tarifrechner.genLabel
        Me.curCalc_ZS4_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR57 = New Tarifrechner.genLabelEUR
        Me.GenLabel83 = New Tarifrechner.genLabel
        Me.curCalc_WA_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR58 = New Tarifrechner.genLabelEUR
        Me.GenLabel85 = New Tarifrechner.genLabel
        Me.curCalc_ZS3_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR87 = New Tarifrechner.genLabelEUR
        Me.GenLabel80 = New Tarifrechner.genLabel
        Me.curCalc_GebNL_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR88 = New Tarifrechner.genLabelEUR
        Me.GenLabel81 = New Tarifrechner.genLabel
        Me.curCalc_ZS2_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR84 = New Tarifrechner.genLabelEUR
        Me.GenLabel63 = New Tarifrechner.genLabel
        Me.curCalc_BesEins_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR85 = New Tarifrechner.genLabelEUR
        Me.GenLabel79 = New Tarifrechner.genLabel
        Me.curCalc_ZS1_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR92 = New Tarifrechner.genLabelEUR
        Me.GenLabel62 = New Tarifrechner.genLabel
        Me.curCalc_ZusEins_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR89 = New Tarifrechner.genLabelEUR
        Me.GenLabel61 = New Tarifrechner.genLabel
        Me.curCalc_Beitrag_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR86 = New Tarifrechner.genLabelEUR
        Me.GenLabel60 = New Tarifrechner.genLabel
        Me.curCalc_DNL_GL = New Tarifrechner.genNumericEdit
        Me.GenLabel82 = New Tarifrechner.genLabel
        Me.GenLabel84 = New Tarifrechner.genLabel
        Me.perCalc_TNL_GL = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR59 = New Tarifrechner.genLabelEUR
        Me.curCalc_TNL_GL = New Tarifrechner.genNumericEdit
        Me.GenLabel86 = New Tarifrechner.genLabel
        Me.GenLabelEUR62 = New Tarifrechner.genLabelEUR
        Me.curCalc_JBBeitrag_GL = New Tarifrechner.genNumericEdit
        Me.GenLabel87 = New Tarifrechner.genLabel
        Me.GenLabelEUR65 = New Tarifrechner.genLabelEUR
        Me.curCalc_VersSt_GL = New Tarifrechner.genNumericEdit
        Me.GenLabel88 = New Tarifrechner.genLabel
        Me.GenLabelEUR71 = New Tarifrechner.genLabelEUR
        Me.curCalc_JNBeitrag_GL = New Tarifrechner.genNumericEdit
        Me.GenLabel89 = New Tarifrechner.genLabel
        Me.GenLabelEUR74 = New Tarifrechner.genLabelEUR
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GenLabel90 = New Tarifrechner.genLabel
        Me.GenLabel115 = New Tarifrechner.genLabel
        CType(Me.GenGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox1.SuspendLayout()
        CType(Me.curCalc_JNBeitrag_MVTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_NLHZ_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_NLHZ_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_NLHZ_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS2_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS2_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZusGef_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZusGef_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_MVFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_MVST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_MVLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Gebaeude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Gebaeude.SuspendLayout()
        CType(Me.curCalc_JNBeitrag_Terror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS3_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS3_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS3_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_KNL_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS2_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS2_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS2_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ErhEnt_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ErhEnt_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ErhEnt_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag442_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag441_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZusGef_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZusGef_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS2_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS2_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_SBNL_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_SBNL_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ZS1_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BesGef_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox2.SuspendLayout()
        CType(Me.curCalc_ZS5_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_SBNL_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS4_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_WA_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS3_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GebNL_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS2_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BesEins_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZS1_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_ZusEins_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Beitrag_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_DNL_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_TNL_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_TNL_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JBBeitrag_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_VersSt_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_JNBeitrag_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GenGroupBox1
        '
        Me.GenGroupBox1.AktivesPanel = False
        Me.GenGroupBox1.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.GenGroupBox1.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.GenGroupBox1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox1.Appearance.Options.UseBackColor = True
        Me.GenGroupBox1.Appearance.Options.UseBorderColor = True
        Me.GenGroupBox1.Appearance.Options.UseFont = True
        Me.GenGroupBox1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenGroupBox1.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.GenGroupBox1.AppearanceCaption.Options.UseFont = True
        Me.GenGroupBox1.AppearanceCaption.Options.UseForeColor = True
        Me.GenGroupBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GenGroupBox1.Controls.Add(Me.GenLabel9)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR63)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JNBeitrag_MVTerror)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel5)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel48)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_NLHZ_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel49)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_NLHZ_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel58)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel59)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_NLHZ_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZS2_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel45)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel46)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZS2_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel47)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_KNL_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel34)
        Me.GenGroupBox1.Controls.Add(Me.perCalc_TNL_MVST)
        Me.GenGroupBox1.Controls.Add(Me.perCalc_TNL_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel35)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel36)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel37)
        Me.GenGroupBox1.Controls.Add(Me.perCalc_TNL_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR35)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_TNL_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR36)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_TNL_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR37)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_TNL_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel38)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR38)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JBBeitrag_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR39)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JBBeitrag_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR40)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JBBeitrag_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel39)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR41)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_VersSt_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR42)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_VersSt_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR44)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_VersSt_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel40)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR45)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JNBeitrag_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR46)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JNBeitrag_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR47)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_JNBeitrag_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel41)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR48)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_DNL_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR49)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_DNL_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR50)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_DNL_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel42)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR51)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_ZS1_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR52)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_ZS1_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR53)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_ZS1_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel43)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR54)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_KNL_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR55)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_KNL_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR56)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR68)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel44)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_Beitrag_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR69)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_Beitrag_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabelEUR70)
        Me.GenGroupBox1.Controls.Add(Me.curCalc_Beitrag_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel50)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel51)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BBS_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel52)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BBS_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel53)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel54)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BBS_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZusGef_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel55)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel64)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel56)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZusGef_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel57)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZS1_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel65)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZS1_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel66)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel67)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_ZS1_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel68)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BesGef_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel69)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BesGef_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel70)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel71)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_BesGef_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel72)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_GBS_MVFE)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel73)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_GBS_MVST)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel74)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel75)
        Me.GenGroupBox1.Controls.Add(Me.bsCalc_GBS_MVLW)
        Me.GenGroupBox1.Controls.Add(Me.PictureBox1)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel76)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel77)
        Me.GenGroupBox1.Controls.Add(Me.GenLabel78)
        Me.GenGroupBox1.FireScrollEventOnMouseWheel = True
        Me.GenGroupBox1.Label = "Mietverlustversicherung"
        Me.GenGroupBox1.Location = New System.Drawing.Point(0, 781)
        Me.GenGroupBox1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenGroupBox1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenGroupBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox1.Name = "GenGroupBox1"
        Me.GenGroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GenGroupBox1.Size = New System.Drawing.Size(910, 611)
        Me.GenGroupBox1.TabIndex = 6
        Me.GenGroupBox1.UseDisabledStatePainter = False
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel9.Location = New System.Drawing.Point(697, 279)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(0, 14)
        Me.GenLabel9.TabIndex = 620
        Me.GenLabel9.Text = " "
        Me.GenLabel9.Visible = False
        '
        'GenLabelEUR63
        '
        Me.GenLabelEUR63.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR63.Location = New System.Drawing.Point(435, 441)
        Me.GenLabelEUR63.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR63.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR63.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR63.Name = "GenLabelEUR63"
        Me.GenLabelEUR63.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR63.TabIndex = 619
        Me.GenLabelEUR63.Text = "€"
        '
        'curCalc_JNBeitrag_MVTerror
        '
        Me.curCalc_JNBeitrag_MVTerror.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_MVTerror.EditValue = ""
        Me.curCalc_JNBeitrag_MVTerror.Fehlermeldung = Nothing
        Me.curCalc_JNBeitrag_MVTerror.HideValueByDisabling = False
        Me.curCalc_JNBeitrag_MVTerror.IsError = False
        Me.curCalc_JNBeitrag_MVTerror.IsPflichtfeld = False
        Me.curCalc_JNBeitrag_MVTerror.IsReadOnly = True
        Me.curCalc_JNBeitrag_MVTerror.KillValueByDisabling = True
        Me.curCalc_JNBeitrag_MVTerror.Location = New System.Drawing.Point(340, 435)
        Me.curCalc_JNBeitrag_MVTerror.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curCalc_JNBeitrag_MVTerror.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc_JNBeitrag_MVTerror.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc_JNBeitrag_MVTerror.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc_JNBeitrag_MVTerror.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc_JNBeitrag_MVTerror.Name = "curCalc_JNBeitrag_MVTerror"
        Me.curCalc_JNBeitrag_MVTerror.NullByDisabled = True
        Me.curCalc_JNBeitrag_MVTerror.NumericFormat = "n2"
        Me.curCalc_JNBeitrag_MVTerror.Precision = 2
        Me.curCalc_JNBeitrag_MVTerror.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.Options.UseFont = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curCalc_JNBeitrag_MVTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc_JNBeitrag_MVTerror.Properties.AutoHeight = False
        Me.curCalc_JNBeitrag_MVTerror.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curCalc_JNBeitrag_MVTerror.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_MVTerror.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_MVTerror.Properties.EditFormat.FormatString = "c2"
        Me.curCalc_JNBeitrag_MVTerror.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc_JNBeitrag_MVTerror.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc_JNBeitrag_MVTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc_JNBeitrag_MVTerror.Properties.ReadOnly = True
        Me.curCalc_JNBeitrag_MVTerror.Round1000 = False
        Me.curCalc_JNBeitrag_MVTerror.ShowErrorMsg = True
        Me.curCalc_JNBeitrag_MVTerror.ShowZeroValue = False
        Me.curCalc_JNBeitrag_MVTerror.Size = New System.Drawing.Size(90, 25)
        Me.curCalc_JNBeitrag_MVTerror.TabIndex = 618
        Me.curCalc_JNBeitrag_MVTerror.TabStop = False
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
        InitializeComponentPart24()
        InitializeComponentPart25()
    End Sub
End Class
