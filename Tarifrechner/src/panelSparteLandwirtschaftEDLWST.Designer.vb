Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftEDLWST))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grp09_SBVarianten = New Tarifrechner.genGroupBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.cmbCalcSB_ST = New Tarifrechner.genComboBox
        Me.cmbCalcSB_LW = New Tarifrechner.genComboBox
        Me.cmbCalcSB_ED = New Tarifrechner.genComboBox
        Me.unitCalcSB_ST = New Tarifrechner.genLabel
        Me.perCalcSB_ST = New Tarifrechner.genNumericEdit
        Me.unitCalcSB_LW = New Tarifrechner.genLabel
        Me.perCalcSB_LW = New Tarifrechner.genNumericEdit
        Me.unitCalcSB_ED = New Tarifrechner.genLabel
        Me.perCalcSB_ED = New Tarifrechner.genNumericEdit
        Me.lblCalcSBRabatt = New Tarifrechner.genLabel
        Me.lblCalcSB_ST = New Tarifrechner.genLabel
        Me.lblCalcSelbstbehalt = New Tarifrechner.genLabel
        Me.lblCalcSB_LW = New Tarifrechner.genLabel
        Me.lblCalcSB_ED = New Tarifrechner.genLabel
        Me.grp02_Gefahren = New Tarifrechner.genGroupBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.lblCalcMindestbeitrag = New Tarifrechner.genLabel
        Me.curCalc_Min_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc_Opt3_Elementar = New Tarifrechner.genCheckEdit
        Me.curCalc_Min_ED = New Tarifrechner.genNumericEdit
        Me.grp10_Betriebsunterbrechung = New Tarifrechner.genGroupBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.optBetriebsunterbrechung = New Tarifrechner.genOptionBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.lblBetriebsunterbrechung = New Tarifrechner.genLabel
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.bsCalc_BU_ELEM_man = New Tarifrechner.genNumericEdit
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.chkGG_BU_ED = New Tarifrechner.genCheckEdit
        Me.bsCalc_BU_F_man = New Tarifrechner.genNumericEdit
        Me.bsCalc_BU_ST_man = New Tarifrechner.genNumericEdit
        Me.LabelControl43 = New Tarifrechner.genLabel
        Me.perZuschlagBU_F = New Tarifrechner.genNumericEdit
        Me.LabelControl12 = New Tarifrechner.genLabel
        Me.bsCalc_BU_LW_man = New Tarifrechner.genNumericEdit
        Me.perZuschlagBU_ED = New Tarifrechner.genNumericEdit
        Me.bsCalc_BU_ED_man = New Tarifrechner.genNumericEdit
        Me.LabelControl17 = New Tarifrechner.genLabel
        Me.unitCalc_BU_ELEM = New Tarifrechner.genLabel
        Me.perZuschlagBU_LW = New Tarifrechner.genNumericEdit
        Me.lblCalc_BU_Summe = New Tarifrechner.genLabel
        Me.LabelControl18 = New Tarifrechner.genLabel
        Me.curCalc_BU_Summe = New Tarifrechner.genNumericEdit
        Me.perZuschlagBU_ST = New Tarifrechner.genNumericEdit
        Me.curCalc_BU_ELEM = New Tarifrechner.genNumericEdit
        Me.LabelControl19 = New Tarifrechner.genLabel
        Me.bsCalc_BU_ELEM = New Tarifrechner.genNumericEdit
        Me.perZuschlagBU_ELEM = New Tarifrechner.genNumericEdit
        Me.perAnteilBUanGG = New Tarifrechner.genNumericEdit
        Me.LabelControl20 = New Tarifrechner.genLabel
        Me.curCalc_BU_F = New Tarifrechner.genNumericEdit
        Me.curCalc_BU_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl3 = New Tarifrechner.genLabel
        Me.lblBU_BS = New Tarifrechner.genLabel
        Me.curCalc_BU_LW = New Tarifrechner.genNumericEdit
        Me.lblBU_VSU = New Tarifrechner.genLabel
        Me.curCalc_BU_ED = New Tarifrechner.genNumericEdit
        Me.lblBUHaftzeit = New Tarifrechner.genLabel
        Me.unitCalc_BU_ST = New Tarifrechner.genLabel
        Me.bsCalc_BU_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_BU_LW = New Tarifrechner.genLabel
        Me.bsCalc_BU_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_BU_ED = New Tarifrechner.genLabel
        Me.bsCalc_BU_ED = New Tarifrechner.genNumericEdit
        Me.cmbBUHaftzeit = New Tarifrechner.genComboBox
        Me.chkGG_BU_ST = New Tarifrechner.genCheckEdit
        Me.chkGG_BU_LW = New Tarifrechner.genCheckEdit
        Me.chkGG_BU_Elementar = New Tarifrechner.genCheckEdit
        Me.curBU_VSU = New Tarifrechner.genNumericEdit
        Me.curBUVSU = New Tarifrechner.genNumericEdit
        Me.lblBUVSU = New Tarifrechner.genLabel
        Me.perNachlassHaftzeit = New Tarifrechner.genNumericEdit
        Me.grp12_Beitragsermittlung = New Tarifrechner.genGroupBox
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.curJBB_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.curJBB_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel10 = New Tarifrechner.genLabel
        Me.curJBB_ED = New Tarifrechner.genNumericEdit
        Me.curJNB_ST = New Tarifrechner.genNumericEdit
        Me.curJNB_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel11 = New Tarifrechner.genLabel
        Me.curJNB_ED = New Tarifrechner.genNumericEdit
        Me.lblDauernachlass = New Tarifrechner.genLabel
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel9 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_ED = New Tarifrechner.genNumericEdit
        Me.LabelControl21 = New Tarifrechner.genLabel
        Me.LabelControl22 = New Tarifrechner.genLabel
        Me.LabelControl23 = New Tarifrechner.genLabel
        Me.LabelControl25 = New Tarifrechner.genLabel
        Me.unitCalc_DN_ST = New Tarifrechner.genLabel
        Me.perCalc_DN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_DN_LW = New Tarifrechner.genLabel
        Me.perCalc_DN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_DN_ED = New Tarifrechner.genLabel
        Me.perCalc_DN_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_ST = New Tarifrechner.genLabel
        Me.perCalc_SN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_LW = New Tarifrechner.genLabel
        Me.perCalc_SN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_ED = New Tarifrechner.genLabel
        Me.perCalc_SN_ED = New Tarifrechner.genNumericEdit
        Me.grp11_EE = New Tarifrechner.genGroupBox
        Me.curCalc_EE_BU_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.chkPauschaldeklaration = New Tarifrechner.genCheckEdit
        Me.curCalc_EE_BU_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl4 = New Tarifrechner.genLabel
        Me.curCalc_EE_BU_ED = New Tarifrechner.genNumericEdit
        Me.lblCalc_EE_ST = New Tarifrechner.genLabel
        Me.lblCalc_EE_LW = New Tarifrechner.genLabel
        Me.lblCalc_EE_ED = New Tarifrechner.genLabel
        Me.curCalc_EE_ST = New Tarifrechner.genNumericEdit
        Me.curCalc_EE_LW = New Tarifrechner.genNumericEdit
        Me.lblBeitragsfreieEinschlüsse = New Tarifrechner.genLabel
        Me.curCalc_EE_ED = New Tarifrechner.genNumericEdit
        Me.grp05_Bruchteilrabatt = New Tarifrechner.genGroupBox
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
        Me.grp08_BesondereEinschlüsse = New Tarifrechner.genGroupBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR
        Me.unitCalc346_ST = New Tarifrechner.genLabel
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR
        Me.bsCalc346_ST = New Tarifrechner.genNumericEdit
        Me.chkCalc346_ST = New Tarifrechner.genCheckEdit
        Me.unitCalc346_LW = New Tarifrechner.genLabel
        Me.bsCalc346_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc346_ED = New Tarifrechner.genLabel
        Me.bsCalc346_ED = New Tarifrechner.genNumericEdit
        Me.chkCalc346_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc346_ED = New Tarifrechner.genCheckEdit
        Me.unitCalc345_ST = New Tarifrechner.genLabel
        Me.chkCalc345_ST = New Tarifrechner.genCheckEdit
        Me.bsCalc345_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc345_LW = New Tarifrechner.genLabel
        Me.bsCalc345_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc345_ED = New Tarifrechner.genLabel
        Me.bsCalc345_ED = New Tarifrechner.genNumericEdit
        Me.chkCalc345_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc345_ED = New Tarifrechner.genCheckEdit
        Me.LabelControl54 = New Tarifrechner.genLabel
        Me.lblCalc346 = New Tarifrechner.genLabel
        Me.LabelControl53 = New Tarifrechner.genLabel
        Me.lblCalc345 = New Tarifrechner.genLabel
        Me.curCalc346_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc344_VSU = New Tarifrechner.genLabel
        Me.curCalc345_VSU = New Tarifrechner.genNumericEdit
        Me.curCalc344_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc344 = New Tarifrechner.genLabel
        Me.unitCalc344_LW = New Tarifrechner.genLabel
        Me.chkCalc344_LW = New Tarifrechner.genCheckEdit
        Me.bsCalc344_LW = New Tarifrechner.genNumericEdit
        Me.curCalc343_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc343 = New Tarifrechner.genLabel
        Me.bsCalc343_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc343_LW = New Tarifrechner.genLabel
        Me.curCalc342_VSU = New Tarifrechner.genNumericEdit
        Me.chkCalc343_LW = New Tarifrechner.genCheckEdit
        Me.lblCalc342 = New Tarifrechner.genLabel
        Me.chkCalc342_ST = New Tarifrechner.genCheckEdit
        Me.unitCalc342_ST = New Tarifrechner.genLabel
        Me.bsCalc342_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc342_LW = New Tarifrechner.genLabel
        Me.bsCalc342_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc342_LW = New Tarifrechner.genCheckEdit
        Me.curCalc341_VSU = New Tarifrechner.genNumericEdit
        Me.LabelControl16 = New Tarifrechner.genLabel
        Me.lblCalc341 = New Tarifrechner.genLabel
        Me.unitCalc341_ST = New Tarifrechner.genLabel
        Me.bsCalc341_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc341_LW = New Tarifrechner.genLabel
        Me.bsCalc341_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc341_ST = New Tarifrechner.genCheckEdit
        Me.unitCalc341_ED = New Tarifrechner.genLabel
        Me.bsCalc341_ED = New Tarifrechner.genNumericEdit
        Me.chkCalc341_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc341_ED = New Tarifrechner.genCheckEdit
        Me.curBTVSeST = New Tarifrechner.genNumericEdit
        Me.curBTVSeLW = New Tarifrechner.genNumericEdit
        Me.lblBruchteilVSe = New Tarifrechner.genLabel
        Me.curBTVSeED = New Tarifrechner.genNumericEdit
        Me.cmbCalc_BTR_ST = New Tarifrechner.genComboBox
        Me.lblBruchteilrabatt = New Tarifrechner.genLabel
        Me.cmbCalc_BTR_LW = New Tarifrechner.genComboBox
        Me.cmbCalc_BTR_ED = New Tarifrechner.genComboBox
        Me.LabelControl10 = New Tarifrechner.genLabel
        Me.LabelControl13 = New Tarifrechner.genLabel
        Me.LabelControl14 = New Tarifrechner.genLabel
        Me.unitCalc_BTR_ST = New Tarifrechner.genLabel
        Me.perCalc_BTR_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_BTR_LW = New Tarifrechner.genLabel
        Me.perCalc_BTR_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_BTR_ED = New Tarifrechner.genLabel
        Me.perCalc_BTR_ED = New Tarifrechner.genNumericEdit
        Me.lblBruchteil = New Tarifrechner.genLabel
        Me.grp06_Sicherungsmassnahmen = New Tarifrechner.genGroupBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.unitCalc_Rabatt_ED = New Tarifrechner.genLabel
        Me.msgCalc_Rabatt6_ED = New Tarifrechner.genLabel
        Me.lblCalc_Rabatt_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt7_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt6_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt6_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt5_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt5_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt4_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt3_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt3_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt2_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt2_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Rabatt1_ED = New Tarifrechner.genLabel
        Me.perCalc_Rabatt1_ED = New Tarifrechner.genNumericEdit
        Me.lblCalc_5_ED = New Tarifrechner.genLabel
        Me.chkCalc_Rabatt6_ED = New Tarifrechner.genCheckEdit
        Me.chkCalc_Rabatt5_ED = New Tarifrechner.genCheckEdit
        Me.chkCalc_Rabatt4_ED = New Tarifrechner.genCheckEdit
        Me.chkCalc_Rabatt3_ED = New Tarifrechner.genCheckEdit
        Me.chkCalc_Rabatt2_ED = New Tarifrechner.genCheckEdit
        Me.chkCalc_Rabatt1_ED = New Tarifrechner.genCheckEdit
        Me.grp07_ZuschlagGefahren = New Tarifrechner.genGroupBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.msgCalcGefahren_Zuschlag6 = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag5_F = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag5 = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag2 = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag3 = New Tarifrechner.genLabel
        Me.unitCalc_ZuschlagSumme_ST = New Tarifrechner.genLabel
        Me.perCalc_ZuschlagSumme_ST = New Tarifrechner.genNumericEdit
        Me.unitGG_Zuschlag6_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag6_ST = New Tarifrechner.genNumericEdit
        Me.unitGG_Zuschlag3_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag3_ST = New Tarifrechner.genNumericEdit
        Me.unitGG_Zuschlag2_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag2_ST = New Tarifrechner.genNumericEdit
        Me.lblCalc_3_ST = New Tarifrechner.genLabel
        Me.unitCalc_ZuschlagSumme_LW = New Tarifrechner.genLabel
        Me.perCalc_ZuschlagSumme_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag6_LW = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag6_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag3_LW = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag3_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag2_LW = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag2_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl44 = New Tarifrechner.genLabel
        Me.unitCalc_ZuschlagSumme_ED = New Tarifrechner.genLabel
        Me.perCalc_ZuschlagSumme_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag6_ED = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag6_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag3_ED = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag3_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag2_ED = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag2_ED = New Tarifrechner.genNumericEdit
        Me.lblCalc_3_ED = New Tarifrechner.genLabel
        Me.lblGesamtzuschlag = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag5_F = New Tarifrechner.genNumericEdit
        Me.chkCalcGefahren_Zuschlag6 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag3 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag2 = New Tarifrechner.genCheckEdit
        Me.grp04_Beitragssatz = New Tarifrechner.genGroupBox
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl40 = New Tarifrechner.genLabel
        Me.LabelControl52 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl55 = New Tarifrechner.genLabel
        Me.LabelControl56 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Elementar_F = New Tarifrechner.genLabel
        Me.bsCalc_Elementar_ST = New Tarifrechner.genNumericEdit
        Me.perCalc_Abw_GS = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_ST = New Tarifrechner.genLabel
        Me.perCalc_Abw_ST = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_LW = New Tarifrechner.genLabel
        Me.unitCalc_Abw_GS = New Tarifrechner.genLabel
        Me.lblAnfrage_ED = New Tarifrechner.genLabel
        Me.lblAbweichungGesamt = New Tarifrechner.genLabel
        Me.unitCalc_Abw_ST = New Tarifrechner.genLabel
        Me.perCalc_Abw_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_LW = New Tarifrechner.genLabel
        Me.unitCalc_GBS_ST = New Tarifrechner.genLabel
        Me.unitCalc_Abw_ED = New Tarifrechner.genLabel
        Me.perCalc_Abw_ED = New Tarifrechner.genNumericEdit
        Me.bsCalc_GBS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_LW = New Tarifrechner.genLabel
        Me.bsCalc_GBS_LW = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_ED = New Tarifrechner.genLabel
        Me.lblZuschlagAbschlag = New Tarifrechner.genLabel
        Me.bsCalc_GBS_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag_LW = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag_ED = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag_ED = New Tarifrechner.genNumericEdit
        Me.lblCalc_2_ST = New Tarifrechner.genLabel
        Me.lblCalc_2_LW = New Tarifrechner.genLabel
        Me.lblCalc_2_ED = New Tarifrechner.genLabel
        Me.lblAbweichenderGrundbeitrag = New Tarifrechner.genLabel
        Me.bsCalc_ABS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_ST = New Tarifrechner.genLabel
        Me.bsCalc_ABS_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_LW = New Tarifrechner.genLabel
        Me.unitCalc_ABS_ED = New Tarifrechner.genLabel
        Me.bsCalc_ABS_ED = New Tarifrechner.genNumericEdit
        Me.grp01_VSU = New Tarifrechner.genGroupBox
        Me.msgHinweis2 = New Tarifrechner.genLabel
        Me.lblHinweis2 = New Tarifrechner.genLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdAddObjekt = New DevExpress.XtraEditors.SimpleButton
        Me.optBetriebInnerhalb = New Tarifrechner.genOptionBox
        Me.objDetailEDLWST = New Tarifrechner.ucDetailEDLWST
        Me.GenLabel1 = New Tarifrechner.genLabel
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp09_SBVarianten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp09_SBVarianten.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02_Gefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02_Gefahren.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Min_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Min_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp10_Betriebsunterbrechung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp10_Betriebsunterbrechung.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBetriebsunterbrechung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ELEM_man.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_F_man.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ST_man.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perZuschlagBU_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_LW_man.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perZuschlagBU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ED_man.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perZuschlagBU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_Summe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perZuschlagBU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ELEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perZuschlagBU_ELEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perAnteilBUanGG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_BU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBUHaftzeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBU_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBUVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perNachlassHaftzeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp12_Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp12_Beitragsermittlung.SuspendLayout()
        CType(Me.curJBB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp11_EE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp11_EE.SuspendLayout()
        CType(Me.curCalc_EE_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05_Bruchteilrabatt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05_Bruchteilrabatt.SuspendLayout()
        CType(Me.grp08_BesondereEinschlüsse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp08_BesondereEinschlüsse.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc345_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc345_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc346_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc345_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc342_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc342_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc342_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc342_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc342_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc341_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBTVSeST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBTVSeLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBTVSeED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp06_Sicherungsmassnahmen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06_Sicherungsmassnahmen.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt6_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt5_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt4_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt3_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt2_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Rabatt1_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt6_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt5_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt4_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt3_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt2_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Rabatt1_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07_ZuschlagGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07_ZuschlagGefahren.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_ZuschlagSumme_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag6_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag3_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag2_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_ZuschlagSumme_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag6_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag3_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag2_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_ZuschlagSumme_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag6_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag3_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag2_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag5_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04_Beitragssatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04_Beitragssatz.SuspendLayout()
        CType(Me.perCalc_Nachlass_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Nachlass_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Nachlass_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01_VSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01_VSU.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.objToolTipController.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'grp09_SBVarianten
        '
        Me.grp09_SBVarianten.AktivesPanel = False
        Me.grp09_SBVarianten.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp09_SBVarianten.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp09_SBVarianten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp09_SBVarianten.Appearance.Options.UseBackColor = True
        Me.grp09_SBVarianten.Appearance.Options.UseBorderColor = True
        Me.grp09_SBVarianten.Appearance.Options.UseFont = True
        Me.grp09_SBVarianten.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp09_SBVarianten.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp09_SBVarianten.AppearanceCaption.Options.UseFont = True
        Me.grp09_SBVarianten.AppearanceCaption.Options.UseForeColor = True
        Me.grp09_SBVarianten.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp09_SBVarianten.Controls.Add(Me.PictureBox13)
        Me.grp09_SBVarianten.Controls.Add(Me.cmbCalcSB_ST)
        Me.grp09_SBVarianten.Controls.Add(Me.cmbCalcSB_LW)
        Me.grp09_SBVarianten.Controls.Add(Me.cmbCalcSB_ED)
        Me.grp09_SBVarianten.Controls.Add(Me.unitCalcSB_ST)
        Me.grp09_SBVarianten.Controls.Add(Me.perCalcSB_ST)
        Me.grp09_SBVarianten.Controls.Add(Me.unitCalcSB_LW)
        Me.grp09_SBVarianten.Controls.Add(Me.perCalcSB_LW)
        Me.grp09_SBVarianten.Controls.Add(Me.unitCalcSB_ED)
        Me.grp09_SBVarianten.Controls.Add(Me.perCalcSB_ED)
        Me.grp09_SBVarianten.Controls.Add(Me.lblCalcSBRabatt)
        Me.grp09_SBVarianten.Controls.Add(Me.lblCalcSB_ST)
        Me.grp09_SBVarianten.Controls.Add(Me.lblCalcSelbstbehalt)
        Me.grp09_SBVarianten.Controls.Add(Me.lblCalcSB_LW)
        Me.grp09_SBVarianten.Controls.Add(Me.lblCalcSB_ED)
        Me.grp09_SBVarianten.Enabled = False
        Me.grp09_SBVarianten.Label = "Selbstbehaltvarianten (gemäß Ziffer 3.3)"
        Me.grp09_SBVarianten.Location = New System.Drawing.Point(0, 865)
        Me.grp09_SBVarianten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp09_SBVarianten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp09_SBVarianten.Margin = New System.Windows.Forms.Padding(5)
        Me.grp09_SBVarianten.Name = "grp09_SBVarianten"
        Me.grp09_SBVarianten.Padding = New System.Windows.Forms.Padding(5)
        Me.grp09_SBVarianten.Size = New System.Drawing.Size(944, 119)
        Me.grp09_SBVarianten.TabIndex = 18
        Me.grp09_SBVarianten.UseDisabledStatePainter = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(919, 25)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox13.TabIndex = 461
        Me.PictureBox13.TabStop = False
        '
        'cmbCalcSB_ST
        '
        Me.cmbCalcSB_ST.Fehlermeldung = Nothing
        Me.cmbCalcSB_ST.IsError = False
        Me.cmbCalcSB_ST.IsPflichtfeld = False
        Me.cmbCalcSB_ST.IsReadOnly = False
        Me.cmbCalcSB_ST.Location = New System.Drawing.Point(620, 47)
        Me.cmbCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_ST.Name = "cmbCalcSB_ST"
        Me.cmbCalcSB_ST.OnlyListentries = True
        Me.cmbCalcSB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_ST.Properties.AutoHeight = False
        Me.cmbCalcSB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_ST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCalcSB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_ST.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalcSB_ST.ShowErrorMsg = True
        Me.cmbCalcSB_ST.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_ST.TabIndex = 6
        Me.cmbCalcSB_ST.Tag = "Save"
        '
        'cmbCalcSB_LW
        '
        Me.cmbCalcSB_LW.Fehlermeldung = Nothing
        Me.cmbCalcSB_LW.IsError = False
        Me.cmbCalcSB_LW.IsPflichtfeld = False
        Me.cmbCalcSB_LW.IsReadOnly = False
        Me.cmbCalcSB_LW.Location = New System.Drawing.Point(500, 47)
        Me.cmbCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_LW.Name = "cmbCalcSB_LW"
        Me.cmbCalcSB_LW.OnlyListentries = True
        Me.cmbCalcSB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbCalcSB_LW.Properties.AutoHeight = False
        Me.cmbCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbCalcSB_LW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbCalcSB_LW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalcSB_LW.ShowErrorMsg = True
        Me.cmbCalcSB_LW.Size = New System.Drawing.Size(80, 25)
        Me.cmbCalcSB_LW.TabIndex = 4
        Me.cmbCalcSB_LW.Tag = "Save"
        '
        'cmbCalcSB_ED
        '
        Me.cmbCalcSB_ED.EditValue = ""
        Me.cmbCalcSB_ED.Fehlermeldung = Nothing
        Me.cmbCalcSB_ED.IsError = False
        Me.cmbCalcSB_ED.IsPflichtfeld = False
        Me.cmbCalcSB_ED.IsReadOnly = False
        Me.cmbCalcSB_ED.Location = New System.Drawing.Point(380, 47)
        Me.cmbCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbCalcSB_ED.Name = "cmbCalcSB_ED"
        Me.cmbCalcSB_ED.OnlyListentries = True
        Me.cmbCalcSB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbCalcSB_ED.Properties.Appearance.Options.UseFont = True
        Me.cmbCalcSB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbCalcSB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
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
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
        Me.InitializeComponentPart24()
        Me.InitializeComponentPart25()
        Me.InitializeComponentPart26()
        Me.InitializeComponentPart27()
    End Sub
End Class
