Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp02VSeSilo = New Tarifrechner.genGroupBox
        Me.objSilo = New Tarifrechner.ucSilo
        Me.cmdAddSilo = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.grp02VSe = New Tarifrechner.genGroupBox
        Me.lbl2 = New Tarifrechner.genLabel()
        Me.lbl1 = New Tarifrechner.genLabel()
        Me.info03Unterversicherungsverzicht = New System.Windows.Forms.PictureBox
        Me.GenLabel11 = New Tarifrechner.genLabel()
        Me.cmbErmittlungVSU = New Tarifrechner.genComboBox
        Me.infoCalc_GG_VSU = New System.Windows.Forms.PictureBox
        Me.infoBetriebsunterbrechung = New System.Windows.Forms.PictureBox
        Me.lblBetriebsunterbrechung = New Tarifrechner.genLabel()
        Me.cmbBetriebsunterbrechung = New Tarifrechner.genComboBox
        Me.infoCalc_GG_VSU3 = New System.Windows.Forms.PictureBox
        Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox
        Me.sufCalc_GG_VSU1 = New Tarifrechner.genLabelEUR
        Me.sufCalc_GG_VSU3 = New Tarifrechner.genLabelEUR
        Me.sufCalc_GG_VSU = New Tarifrechner.genLabelEUR
        Me.lblCalc_GG_VSU1 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU3 = New Tarifrechner.genNumericEdit
        Me.curCalc_GG_VSU1 = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU3 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU = New Tarifrechner.genLabel
        Me.grp04ZusGefahren = New Tarifrechner.genGroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.GenLabel7 = New Tarifrechner.genLabel()
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.hinweisElementar = New Tarifrechner.genLabel()
        Me.unitCalc_Elementar_F = New Tarifrechner.genLabel
        Me.bsCalc_Elementar_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_Fahrzeuganprall_F = New Tarifrechner.genLabel
        Me.bsCalc_Fahrzeuganprall_F = New Tarifrechner.genNumericEdit
        Me.chkCalc_Opt3_Elementar = New Tarifrechner.genCheckEdit
        Me.unitCalc_Unruhen_F = New Tarifrechner.genLabel
        Me.bsCalc_Unruhen_F = New Tarifrechner.genNumericEdit
        Me.chkCalc_Opt2_Fahrzeuganprall = New Tarifrechner.genCheckEdit
        Me.chkCalc_Opt1_Unruhen = New Tarifrechner.genCheckEdit
        Me.grp03BS = New Tarifrechner.genGroupBox
        Me.GenLabel25 = New Tarifrechner.genLabel()
        Me.GenLabel24 = New Tarifrechner.genLabel
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.lblAbweichungGesamt = New Tarifrechner.genLabel
        Me.lblCalcGrundbeitragssatz = New Tarifrechner.genLabel
        Me.perCalc_Abw_GS = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_F = New Tarifrechner.genLabel
        Me.perCalc_Abw_ST = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_ST = New Tarifrechner.genLabel
        Me.unitCalc_Abw_GS = New Tarifrechner.genLabel
        Me.chkCalc_F = New Tarifrechner.genCheckEdit
        Me.perCalc_Abw_LW = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_LW = New Tarifrechner.genLabel
        Me.unitCalc_Abw_ST = New Tarifrechner.genLabel
        Me.bsCalc_GBS_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_F = New Tarifrechner.genLabel
        Me.unitCalc_GBS_ST = New Tarifrechner.genLabel
        Me.unitCalc_Abw_LW = New Tarifrechner.genLabel
        Me.bsCalc_GBS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_F = New Tarifrechner.genLabel
        Me.perCalc_Abw_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_LW = New Tarifrechner.genLabel
        Me.bsCalc_GBS_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc_ST = New Tarifrechner.genCheckEdit
        Me.lblAbweichenderGrundbeitrag = New Tarifrechner.genLabel
        Me.chkCalc_LW = New Tarifrechner.genCheckEdit
        Me.unitCalc_ABS_F = New Tarifrechner.genLabel
        Me.bsCalc_ABS_F = New Tarifrechner.genNumericEdit
        Me.bsCalc_ABS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_LW = New Tarifrechner.genLabel
        Me.unitCalc_ABS_ST = New Tarifrechner.genLabel
        Me.bsCalc_ABS_LW = New Tarifrechner.genNumericEdit
        Me.grp05cBesGefahrenFeuer = New Tarifrechner.genGroupBox
        Me.cmdAddBetriebsartUmgebung = New DevExpress.XtraEditors.SimpleButton
        Me.objListeBetriebsartUmgebung = New Tarifrechner.ucBetriebsart
        Me.GenLabel15 = New Tarifrechner.genLabel
        Me.optBetriebUmgebung = New Tarifrechner.genOptionBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.GenLabel34 = New Tarifrechner.genLabel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.grp05bBesGefahrenFeuer = New Tarifrechner.genGroupBox
        Me.cmdAddBetriebsartInnerhalb = New DevExpress.XtraEditors.SimpleButton
        Me.objListeBetriebsartInnerhalb = New Tarifrechner.ucBetriebsart
        Me.lblBetriebsartenInnerhalb = New Tarifrechner.genLabel()
        Me.optBetriebInnerhalb = New Tarifrechner.genOptionBox
        Me.infoFeuerBetrieb = New System.Windows.Forms.PictureBox
        Me.lblFeuerBetrieb = New Tarifrechner.genLabel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.grp05BesGefahren = New Tarifrechner.genGroupBox
        Me.GenLabel31 = New Tarifrechner.genLabel()
        Me.perCalc_Zuschlag5_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel30 = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag5_FE = New Tarifrechner.genNumericEdit
        Me.optCalcGefahren_Zuschlag6 = New DevExpress.XtraEditors.RadioGroup
        Me.optCalcGefahren_Zuschlag2 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel29 = New Tarifrechner.genLabel
        Me.optCalcGefahren_Zuschlag5 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel28 = New Tarifrechner.genLabel
        Me.optCalcGefahren_Zuschlag1 = New DevExpress.XtraEditors.RadioGroup
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.GenLabel27 = New Tarifrechner.genLabel()
        Me.GenLabel26 = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag1_ST = New Tarifrechner.genNumericEdit
        Me.infoCalcGefahren_Zuschlag6 = New System.Windows.Forms.PictureBox
        Me.GenLabel2 = New Tarifrechner.genLabel()
        Me.lblCalcGefahren_Zuschlag6 = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag4_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag4_LW = New Tarifrechner.genNumericEdit
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.unitCalc_Zuschlag5_F = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag4_F = New Tarifrechner.genLabel
        Me.lblCalc_3_ST = New Tarifrechner.genLabel
        Me.unitGG_Zuschlag6_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag6_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl44 = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag4_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag5_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag2_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag2_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag1_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag1_F = New Tarifrechner.genNumericEdit
        Me.lblCalc_3_F = New Tarifrechner.genLabel
        Me.chkCalcGefahren_Zuschlag5 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag6 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag4 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag2 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag1 = New Tarifrechner.genCheckEdit
        Me.grp08Beitragsermittlung = New Tarifrechner.genGroupBox
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.curNB_ST = New Tarifrechner.genNumericEdit
        Me.curBB_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.curNB_LW = New Tarifrechner.genNumericEdit
        Me.curBB_LW = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.curNB_FE = New Tarifrechner.genNumericEdit
        Me.lblBruttobeitrag = New Tarifrechner.genLabel()
        Me.curBB_FE = New Tarifrechner.genNumericEdit
        Me.lblNettobeitrag = New Tarifrechner.genLabel()
        Me.GenLabel13 = New Tarifrechner.genLabel
        Me.perRZ_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel21 = New Tarifrechner.genLabel
        Me.perRZ_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel22 = New Tarifrechner.genLabel
        Me.perRZ_FE = New Tarifrechner.genNumericEdit
        Me.lblRisikozuschlag = New Tarifrechner.genLabel
        Me.lblSondernachlass = New Tarifrechner.genLabel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GenLabel9 = New Tarifrechner.genLabel()
        Me.perSN_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel10 = New Tarifrechner.genLabel
        Me.perSN_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel14 = New Tarifrechner.genLabel
        Me.GenLabel12 = New Tarifrechner.genLabel
        Me.GenNumericEdit3 = New Tarifrechner.genNumericEdit
        Me.GenLabel16 = New Tarifrechner.genLabel
        Me.GenLabel17 = New Tarifrechner.genLabel
        Me.GenNumericEdit5 = New Tarifrechner.genNumericEdit
        Me.GenLabel18 = New Tarifrechner.genLabel
        Me.GenLabel19 = New Tarifrechner.genLabel
        Me.GenLabel20 = New Tarifrechner.genLabel
        Me.GenNumericEdit6 = New Tarifrechner.genNumericEdit
        Me.perSN_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel23 = New Tarifrechner.genLabel
        Me.grp01FeuerRohbau = New Tarifrechner.genGroupBox
        Me.info01FeuerRohbau = New System.Windows.Forms.PictureBox
        Me.chkAnschlussdeckungOhne = New Tarifrechner.genCheckEdit
        Me.chkAnschlussdeckungMit = New Tarifrechner.genCheckEdit
        Me.optBauträger = New Tarifrechner.genOptionBox
        Me.dtmFertigstellung = New DevExpress.XtraEditors.DateEdit
        Me.sufVertragsbeginn = New Tarifrechner.genLabel
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GenLabel6 = New Tarifrechner.genLabel()
        Me.grp07BesEinschlüsse = New Tarifrechner.genGroupBox
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.lblCalc344_VSU = New Tarifrechner.genLabel
        Me.curCalc344_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc344 = New Tarifrechner.genLabel
        Me.lblCalc343_VSU = New Tarifrechner.genLabel
        Me.unitCalc344_LW = New Tarifrechner.genLabel
        Me.bsCalc344_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc344_LW = New Tarifrechner.genCheckEdit
        Me.curCalc343_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc343 = New Tarifrechner.genLabel
        Me.bsCalc343_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc343_LW = New Tarifrechner.genLabel
        Me.chkCalc343_LW = New Tarifrechner.genCheckEdit
        Me.grp06Selbstbehalt = New Tarifrechner.genGroupBox
        Me.info06Selbstbehalt = New System.Windows.Forms.PictureBox
        Me.lblCalcSBRabatt = New Tarifrechner.genLabel()
        Me.cmbCalcSB_ST = New Tarifrechner.genComboBox
        Me.cmbCalcSB_LW = New Tarifrechner.genComboBox
        Me.unitCalcSB_ST = New Tarifrechner.genLabel
        Me.perCalcSB_ST = New Tarifrechner.genNumericEdit
        Me.unitCalcSB_LW = New Tarifrechner.genLabel
        Me.perCalcSB_LW = New Tarifrechner.genNumericEdit
        Me.lblCalcSelbstbehalt = New Tarifrechner.genLabel
        Me.lblCalcSB_ST = New Tarifrechner.genLabel
        Me.lblCalcSB_LW = New Tarifrechner.genLabel
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02VSeSilo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02VSeSilo.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02VSe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02VSe.SuspendLayout()
        CType(Me.info03Unterversicherungsverzicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbErmittlungVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoBetriebsunterbrechung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBetriebsunterbrechung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04ZusGefahren.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03BS.SuspendLayout()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.grp05BesGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05BesGefahren.SuspendLayout()
        CType(Me.perCalc_Zuschlag5_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag5_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag1_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalcGefahren_Zuschlag6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.grp01FeuerRohbau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01FeuerRohbau.SuspendLayout()
        CType(Me.info01FeuerRohbau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnschlussdeckungOhne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnschlussdeckungMit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBauträger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmFertigstellung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmFertigstellung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07BesEinschlüsse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07BesEinschlüsse.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp06Selbstbehalt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06Selbstbehalt.SuspendLayout()
        CType(Me.info06Selbstbehalt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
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
        'grp02VSeSilo
        '
        Me.grp02VSeSilo.AktivesPanel = False
        Me.grp02VSeSilo.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02VSeSilo.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02VSeSilo.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02VSeSilo.Appearance.Options.UseBackColor = True
        Me.grp02VSeSilo.Appearance.Options.UseBorderColor = True
        Me.grp02VSeSilo.Appearance.Options.UseFont = True
        Me.grp02VSeSilo.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp02VSeSilo.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02VSeSilo.AppearanceCaption.Options.UseFont = True
        Me.grp02VSeSilo.AppearanceCaption.Options.UseForeColor = True
        Me.grp02VSeSilo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02VSeSilo.Controls.Add(Me.objSilo)
        Me.grp02VSeSilo.Controls.Add(Me.cmdAddSilo)
        Me.grp02VSeSilo.Controls.Add(Me.PictureBox10)
        Me.grp02VSeSilo.FireScrollEventOnMouseWheel = True
        Me.grp02VSeSilo.Label = "Versicherungssumme"
        Me.grp02VSeSilo.Location = New System.Drawing.Point(0, 1375)
        Me.grp02VSeSilo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02VSeSilo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02VSeSilo.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02VSeSilo.Name = "grp02VSeSilo"
        Me.grp02VSeSilo.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02VSeSilo.Size = New System.Drawing.Size(910, 116)
        Me.grp02VSeSilo.TabIndex = 10
        Me.grp02VSeSilo.UseDisabledStatePainter = False
        '
        'objSilo
        '
        Me.objSilo.AllowDelete = True
        Me.objSilo.AllowEdit = False
        Me.objSilo.BackColor = System.Drawing.Color.Transparent
        Me.objSilo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSilo.LfdNummer = 0
        Me.objSilo.Location = New System.Drawing.Point(11, 32)
        Me.objSilo.Name = "objSilo"
        Me.objSilo.ObjektIndex = 0
        Me.objSilo.ShowCaptionLine = True
        Me.objSilo.ShowDataRow = True
        Me.objSilo.Size = New System.Drawing.Size(850, 45)
        Me.objSilo.TabIndex = 462
        '
        'cmdAddSilo
        '
        Me.cmdAddSilo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddSilo.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddSilo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddSilo.Appearance.Options.UseBackColor = True
        Me.cmdAddSilo.Appearance.Options.UseFont = True
        Me.cmdAddSilo.Appearance.Options.UseForeColor = True
        Me.cmdAddSilo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddSilo.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdAddSilo.Location = New System.Drawing.Point(13, 83)
        Me.cmdAddSilo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddSilo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddSilo.Name = "cmdAddSilo"
        Me.cmdAddSilo.Size = New System.Drawing.Size(117, 25)
        Me.cmdAddSilo.TabIndex = 15
        Me.cmdAddSilo.TabStop = False
        Me.cmdAddSilo.Text = "Silo hinzufügen"
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox10.TabIndex = 461
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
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
        Me.grp02VSe.Controls.Add(Me.lbl2)
        Me.grp02VSe.Controls.Add(Me.lbl1)
        Me.grp02VSe.Controls.Add(Me.info03Unterversicherungsverzicht)
        Me.grp02VSe.Controls.Add(Me.GenLabel11)
        Me.grp02VSe.Controls.Add(Me.cmbErmittlungVSU)
        Me.grp02VSe.Controls.Add(Me.infoCalc_GG_VSU)
        Me.grp02VSe.Controls.Add(Me.infoBetriebsunterbrechung)
        Me.grp02VSe.Controls.Add(Me.lblBetriebsunterbrechung)
        Me.grp02VSe.Controls.Add(Me.cmbBetriebsunterbrechung)
        Me.grp02VSe.Controls.Add(Me.infoCalc_GG_VSU3)
        Me.grp02VSe.Controls.Add(Me.infoCalc_GG_VSU1)
        Me.grp02VSe.Controls.Add(Me.sufCalc_GG_VSU1)
        Me.grp02VSe.Controls.Add(Me.sufCalc_GG_VSU3)
        Me.grp02VSe.Controls.Add(Me.sufCalc_GG_VSU)
        Me.grp02VSe.Controls.Add(Me.lblCalc_GG_VSU1)
        Me.grp02VSe.Controls.Add(Me.curCalc_GG_VSU3)
        Me.grp02VSe.Controls.Add(Me.curCalc_GG_VSU1)
        Me.grp02VSe.Controls.Add(Me.lblCalc_GG_VSU3)
        Me.grp02VSe.Controls.Add(Me.curCalc_GG_VSU)
        Me.grp02VSe.Controls.Add(Me.lblCalc_GG_VSU)
        Me.grp02VSe.FireScrollEventOnMouseWheel = True
        Me.grp02VSe.Label = "Versicherungssumme"
        Me.grp02VSe.Location = New System.Drawing.Point(0, 178)
        Me.grp02VSe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02VSe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02VSe.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02VSe.Name = "grp02VSe"
        Me.grp02VSe.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02VSe.Size = New System.Drawing.Size(910, 260)
        Me.grp02VSe.TabIndex = 1
        Me.grp02VSe.UseDisabledStatePainter = False
        '
        'lbl2
        '
        Me.lbl2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lbl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl2.Location = New System.Drawing.Point(12, 215)
        Me.lbl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(548, 28)
        Me.lbl2.TabIndex = 473
        Me.lbl2.Text = "Der Wert von Silos innerhalb von Gebäuden bzw. außen mit dem Gebäude verbundene" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Silos sowie Photovoltaikanlagen sind in der Versicher" & _
            "ungssumme zu berücksichtigen."
        '
        'lbl1
        '
        Me.lbl1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lbl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lbl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl1.Location = New System.Drawing.Point(12, 197)
        Me.lbl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(53, 14)
        Me.lbl1.TabIndex = 472
        Me.lbl1.Text = "Hinweis"
        '
        'info03Unterversicherungsverzicht
        '
        Me.info03Unterversicherungsverzicht.Image = CType(resources.GetObject("info03Unterversicherungsverzicht.Image"), System.Drawing.Image)
        Me.info03Unterversicherungsverzicht.Location = New System.Drawing.Point(244, 70)
        Me.info03Unterversicherungsverzicht.Margin = New System.Windows.Forms.Padding(0)
        Me.info03Unterversicherungsverzicht.Name = "info03Unterversicherungsverzicht"
        Me.info03Unterversicherungsverzicht.Size = New System.Drawing.Size(14, 14)
        Me.info03Unterversicherungsverzicht.TabIndex = 467
        Me.info03Unterversicherungsverzicht.TabStop = False
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel11.Location = New System.Drawing.Point(12, 70)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(227, 14)
        Me.GenLabel11.TabIndex = 2
        Me.GenLabel11.Text = "Ermittlung der Versicherungssumme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbErmittlungVSU
        '
        Me.cmbErmittlungVSU.EditValue = "Bitte wählen Sie..."
        Me.cmbErmittlungVSU.Fehlermeldung = Nothing
        Me.cmbErmittlungVSU.IsError = False
        Me.cmbErmittlungVSU.IsPflichtfeld = False
        Me.cmbErmittlungVSU.IsReadOnly = False
        Me.cmbErmittlungVSU.Location = New System.Drawing.Point(340, 65)
        Me.cmbErmittlungVSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbErmittlungVSU.Name = "cmbErmittlungVSU"
        Me.cmbErmittlungVSU.OnlyListentries = True
        Me.cmbErmittlungVSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbErmittlungVSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbErmittlungVSU.Properties.Appearance.Options.UseFont = True
        Me.cmbErmittlungVSU.Properties.Appearance.Options.UseForeColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbErmittlungVSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbErmittlungVSU.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbErmittlungVSU.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbErmittlungVSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbErmittlungVSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbErmittlungVSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbErmittlungVSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbErmittlungVSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbErmittlungVSU.Properties.AutoHeight = False
        Me.cmbErmittlungVSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbErmittlungVSU.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbErmittlungVSU.Properties.Items.AddRange(New Object() {"Angaben des Antragstellers", "Gutachten Bausachverständiger", "Gebäudewertermittlungsprogramm", "Wertermittlung nach Kubikmeter umbauter Raum"})
        Me.cmbErmittlungVSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbErmittlungVSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbErmittlungVSU.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbErmittlungVSU.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbErmittlungVSU.ShowErrorMsg = True
        Me.cmbErmittlungVSU.Size = New System.Drawing.Size(340, 25)
        Me.cmbErmittlungVSU.TabIndex = 3
        Me.cmbErmittlungVSU.Tag = "Save"
        '
        'infoCalc_GG_VSU
        '
        Me.infoCalc_GG_VSU.Image = CType(resources.GetObject("infoCalc_GG_VSU.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU.Location = New System.Drawing.Point(114, 170)
        Me.infoCalc_GG_VSU.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU.Name = "infoCalc_GG_VSU"
        Me.infoCalc_GG_VSU.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU.TabIndex = 466
        Me.infoCalc_GG_VSU.TabStop = False
        '
        'infoBetriebsunterbrechung
        '
        Me.infoBetriebsunterbrechung.Image = CType(resources.GetObject("infoBetriebsunterbrechung.Image"), System.Drawing.Image)
        Me.infoBetriebsunterbrechung.Location = New System.Drawing.Point(134, 37)
        Me.infoBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(0)
        Me.infoBetriebsunterbrechung.Name = "infoBetriebsunterbrechung"
        Me.infoBetriebsunterbrechung.Size = New System.Drawing.Size(14, 14)
        Me.infoBetriebsunterbrechung.TabIndex = 465
        Me.infoBetriebsunterbrechung.TabStop = False
        '
        'lblBetriebsunterbrechung
        '
        Me.lblBetriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsunterbrechung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBetriebsunterbrechung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBetriebsunterbrechung.Location = New System.Drawing.Point(12, 37)
        Me.lblBetriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBetriebsunterbrechung.Name = "lblBetriebsunterbrechung"
        Me.lblBetriebsunterbrechung.Size = New System.Drawing.Size(117, 14)
        Me.lblBetriebsunterbrechung.TabIndex = 0
        Me.lblBetriebsunterbrechung.Text = "Versicherungsform"
        '
        'cmbBetriebsunterbrechung
        '
        Me.cmbBetriebsunterbrechung.EditValue = "Bitte wählen Sie..."
        Me.cmbBetriebsunterbrechung.Fehlermeldung = Nothing
        Me.cmbBetriebsunterbrechung.IsError = False
        Me.cmbBetriebsunterbrechung.IsPflichtfeld = False
        Me.cmbBetriebsunterbrechung.IsReadOnly = False
        Me.cmbBetriebsunterbrechung.Location = New System.Drawing.Point(340, 32)
        Me.cmbBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbBetriebsunterbrechung.Name = "cmbBetriebsunterbrechung"
        Me.cmbBetriebsunterbrechung.OnlyListentries = True
        Me.cmbBetriebsunterbrechung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBetriebsunterbrechung.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBetriebsunterbrechung.Properties.Appearance.Options.UseFont = True
        Me.cmbBetriebsunterbrechung.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBetriebsunterbrechung.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBetriebsunterbrechung.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBetriebsunterbrechung.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBetriebsunterbrechung.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBetriebsunterbrechung.Properties.AutoHeight = False
        Me.cmbBetriebsunterbrechung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbBetriebsunterbrechung.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBetriebsunterbrechung.Properties.Items.AddRange(New Object() {"gleitender Neuwert 1914", "Wertzuschlagsklausel 1970", "Wertzuschlagsklausel 1980", "fester Neuwert", "Zeitwert"})
        Me.cmbBetriebsunterbrechung.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBetriebsunterbrechung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub

End Class
