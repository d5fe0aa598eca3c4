Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpCalc_1_VSU = New Tarifrechner.genGroupBox
        Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton
        Me.GenNumericEdit1 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit2 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit3 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit4 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit5 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit6 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit7 = New Tarifrechner.genNumericEdit
        Me.GenNumericEdit8 = New Tarifrechner.genNumericEdit
        Me.GenLabel22 = New Tarifrechner.genLabel
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.GenLabel21 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_9 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.GenLabel20 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_8 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.GenLabel19 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_7 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.GenLabel18 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_6 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.GenLabel17 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_5 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.GenLabel16 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_4 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.GenLabel14 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_3 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.GenLabel13 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_2 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.GenLabel12 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2_1 = New Tarifrechner.genNumericEdit
        Me.infoCalc_GG_VSU3 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.curCalc_GG_VSU3 = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU1 = New Tarifrechner.genLabel
        Me.lblCalc_GG_VSU2 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU1 = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU3 = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU2 = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU = New Tarifrechner.genLabel
        Me.curCalc_GG_VSU4 = New Tarifrechner.genNumericEdit
        Me.curCalc_GG_VSU = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU4 = New Tarifrechner.genLabel
        Me.grp05cBesGefahrenFeuer = New Tarifrechner.genGroupBox
        Me.cmdAddBetriebsartUmgebung = New DevExpress.XtraEditors.SimpleButton
        Me.objListeBetriebsartUmgebung = New Tarifrechner.ucBetriebsart
        Me.GenLabel15 = New Tarifrechner.genLabel
        Me.optBetriebUmgebung = New Tarifrechner.genOptionBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.GenLabel34 = New Tarifrechner.genLabel
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.grp05bBesGefahrenFeuer = New Tarifrechner.genGroupBox
        Me.cmdAddBetriebsartInnerhalb = New DevExpress.XtraEditors.SimpleButton
        Me.objListeBetriebsartInnerhalb = New Tarifrechner.ucBetriebsart
        Me.lblBetriebsartenInnerhalb = New Tarifrechner.genLabel
        Me.optBetriebInnerhalb = New Tarifrechner.genOptionBox
        Me.infoFeuerBetrieb = New System.Windows.Forms.PictureBox
        Me.lblFeuerBetrieb = New Tarifrechner.genLabel
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.grpCalc_1bKlauseln = New Tarifrechner.genGroupBox
        Me.chkVSeKlauselTerror = New Tarifrechner.genCheckEdit
        Me.chkVSeKlausel3 = New Tarifrechner.genCheckEdit
        Me.infoVSeKlauselTerror = New System.Windows.Forms.PictureBox
        Me.chkVSeKlausel2 = New Tarifrechner.genCheckEdit
        Me.infoVSeKlausel3 = New System.Windows.Forms.PictureBox
        Me.chkVSeKlausel1 = New Tarifrechner.genCheckEdit
        Me.infoVSeKlausel2 = New System.Windows.Forms.PictureBox
        Me.chkVSeSummarisch = New Tarifrechner.genCheckEdit
        Me.infoVSeKlausel1 = New System.Windows.Forms.PictureBox
        Me.infoVSeSummarisch = New System.Windows.Forms.PictureBox
        Me.grpCalc_10_Betriebsunterbrechung = New Tarifrechner.genGroupBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.optBetriebsunterbrechung = New Tarifrechner.genOptionBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.lblBetriebsunterbrechung = New Tarifrechner.genLabel
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.bsCalc_BU_ELEM_man = New Tarifrechner.genNumericEdit
        Me.GenLabel1 = New Tarifrechner.genLabel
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
        Me.unitCalc_BU_F = New Tarifrechner.genLabel
        Me.bsCalc_BU_F = New Tarifrechner.genNumericEdit
        Me.chkGG_BU_F = New Tarifrechner.genCheckEdit
        Me.cmbBUHaftzeit = New Tarifrechner.genComboBox
        Me.chkGG_BU_ST = New Tarifrechner.genCheckEdit
        Me.chkGG_BU_LW = New Tarifrechner.genCheckEdit
        Me.chkGG_BU_Elementar = New Tarifrechner.genCheckEdit
        Me.curBU_VSU = New Tarifrechner.genNumericEdit
        Me.curBUVSU = New Tarifrechner.genNumericEdit
        Me.lblBUVSU = New Tarifrechner.genLabel
        Me.perNachlassHaftzeit = New Tarifrechner.genNumericEdit
        Me.grpCalc_12_Nachlässe = New Tarifrechner.genGroupBox
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.curJNB_FE = New Tarifrechner.genNumericEdit
        Me.curJBB_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.curJBB_FE = New Tarifrechner.genNumericEdit
        Me.curJBB_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel10 = New Tarifrechner.genLabel
        Me.curJBB_ED = New Tarifrechner.genNumericEdit
        Me.curJNB_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel5 = New Tarifrechner.genLabel
        Me.curJNB_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel11 = New Tarifrechner.genLabel
        Me.curJNB_ED = New Tarifrechner.genNumericEdit
        Me.lblDauernachlass = New Tarifrechner.genLabel
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_ST = New Tarifrechner.genNumericEdit
        Me.GenLabel7 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_LW = New Tarifrechner.genNumericEdit
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.perCalc_RiZ_ED = New Tarifrechner.genNumericEdit
        Me.perCalc_RiZ_F = New Tarifrechner.genNumericEdit
        Me.LabelControl21 = New Tarifrechner.genLabel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.LabelControl22 = New Tarifrechner.genLabel
        Me.unitTerrorWEBU = New Tarifrechner.genLabel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.unitTerrorWE = New Tarifrechner.genLabel
        Me.bsTerrorWEBU = New Tarifrechner.genNumericEdit
        Me.lblTerrorWE = New Tarifrechner.genLabel
        Me.lblTerrorWEBU = New Tarifrechner.genLabel
        Me.bsTerrorWE = New Tarifrechner.genNumericEdit
        Me.LabelControl23 = New Tarifrechner.genLabel
        Me.LabelControl24 = New Tarifrechner.genLabel
        Me.perCalc_BN_F = New Tarifrechner.genNumericEdit
        Me.LabelControl25 = New Tarifrechner.genLabel
        Me.unitCalc_DN_F = New Tarifrechner.genLabel
        Me.unitCalc_DN_ST = New Tarifrechner.genLabel
        Me.perCalc_DN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_DN_LW = New Tarifrechner.genLabel
        Me.perCalc_DN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_DN_ED = New Tarifrechner.genLabel
        Me.perCalc_DN_ED = New Tarifrechner.genNumericEdit
        Me.perCalc_DN_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_F = New Tarifrechner.genLabel
        Me.unitCalc_SN_ST = New Tarifrechner.genLabel
        Me.perCalc_SN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_LW = New Tarifrechner.genLabel
        Me.perCalc_SN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_SN_ED = New Tarifrechner.genLabel
        Me.perCalc_SN_ED = New Tarifrechner.genNumericEdit
        Me.perCalc_SN_F = New Tarifrechner.genNumericEdit
        Me.perCalc_BN_ED = New Tarifrechner.genNumericEdit
        Me.lblExistengruendernachlass = New Tarifrechner.genLabel
        Me.unitCalc_EGN_F = New Tarifrechner.genLabel
        Me.unitCalc_EGN_ST = New Tarifrechner.genLabel
        Me.perCalc_EGN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_EGN_LW = New Tarifrechner.genLabel
        Me.perCalc_EGN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_EGN_ED = New Tarifrechner.genLabel
        Me.perCalc_EGN_ED = New Tarifrechner.genNumericEdit
        Me.perCalc_EGN_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_BN_F = New Tarifrechner.genLabel
        Me.unitCalc_BN_ST = New Tarifrechner.genLabel
        Me.lblBündelnachlass = New Tarifrechner.genLabel
        Me.perCalc_BN_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_BN_LW = New Tarifrechner.genLabel
        Me.perCalc_BN_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_BN_ED = New Tarifrechner.genLabel
        Me.grpCalc_11_EE = New Tarifrechner.genGroupBox
        Me.curCalc_EE_BU_ST = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR
        Me.chkPauschaldeklaration = New Tarifrechner.genCheckEdit
        Me.curCalc_EE_BU_F = New Tarifrechner.genNumericEdit
        Me.curCalc_EE_BU_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl4 = New Tarifrechner.genLabel
        Me.curCalc_EE_BU_ED = New Tarifrechner.genNumericEdit
        Me.lblCalc_EE_ST = New Tarifrechner.genLabel
        Me.lblCalc_EE_LW = New Tarifrechner.genLabel
        Me.lblCalc_EE_ED = New Tarifrechner.genLabel
        Me.lblCalc_EE_F = New Tarifrechner.genLabel
        Me.curCalc_EE_ST = New Tarifrechner.genNumericEdit
        Me.curCalc_EE_F = New Tarifrechner.genNumericEdit
        Me.curCalc_EE_LW = New Tarifrechner.genNumericEdit
        Me.lblBeitragsfreieEinschlüsse = New Tarifrechner.genLabel
        Me.curCalc_EE_ED = New Tarifrechner.genNumericEdit
        Me.grpCalc_8_BesondereEinschlüsse = New Tarifrechner.genGroupBox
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
        Me.unitCalc346_F = New Tarifrechner.genLabel
        Me.bsCalc346_F = New Tarifrechner.genNumericEdit
        Me.chkCalc346_F = New Tarifrechner.genCheckEdit
        Me.chkCalc346_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc346_ED = New Tarifrechner.genCheckEdit
        Me.unitCalc345_ST = New Tarifrechner.genLabel
        Me.chkCalc345_ST = New Tarifrechner.genCheckEdit
        Me.bsCalc345_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc345_LW = New Tarifrechner.genLabel
        Me.bsCalc345_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc345_ED = New Tarifrechner.genLabel
        Me.bsCalc345_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc345_F = New Tarifrechner.genLabel
        Me.bsCalc345_F = New Tarifrechner.genNumericEdit
        Me.chkCalc345_F = New Tarifrechner.genCheckEdit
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
        Me.lblCalc343_VSU = New Tarifrechner.genLabel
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
        Me.unitCalc342_F = New Tarifrechner.genLabel
        Me.bsCalc342_F = New Tarifrechner.genNumericEdit
        Me.chkCalc342_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc342_F = New Tarifrechner.genCheckEdit
        Me.curCalc341_VSU = New Tarifrechner.genNumericEdit
        Me.LabelControl16 = New Tarifrechner.genLabel
        Me.unitCalc341_F = New Tarifrechner.genLabel
        Me.lblCalc341 = New Tarifrechner.genLabel
        Me.unitCalc341_ST = New Tarifrechner.genLabel
        Me.bsCalc341_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc341_LW = New Tarifrechner.genLabel
        Me.bsCalc341_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc341_ST = New Tarifrechner.genCheckEdit
        Me.unitCalc341_ED = New Tarifrechner.genLabel
        Me.bsCalc341_ED = New Tarifrechner.genNumericEdit
        Me.bsCalc341_F = New Tarifrechner.genNumericEdit
        Me.chkCalc341_F = New Tarifrechner.genCheckEdit
        Me.chkCalc341_LW = New Tarifrechner.genCheckEdit
        Me.chkCalc341_ED = New Tarifrechner.genCheckEdit
        Me.grpCalc_4_Bruchteilrabatt = New Tarifrechner.genGroupBox
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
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
        Me.grpCalc_5_Sicherungsmassnahmen = New Tarifrechner.genGroupBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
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
        Me.grpCalc_7_ZuschlagGefahren = New Tarifrechner.genGroupBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.unitCalc_Zuschlag6_F = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag6 = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag5_F = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag5 = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag2 = New Tarifrechner.genLabel
        Me.msgCalcGefahren_Zuschlag3 = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag4_F = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag3_F = New Tarifrechner.genLabel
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
        Me.unitCalc_ZuschlagSumme_F = New Tarifrechner.genLabel
        Me.perCalc_ZuschlagSumme_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag6_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag5_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag4_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag3_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag2_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag2_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag1_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag1_F = New Tarifrechner.genNumericEdit
        Me.lblCalc_3_F = New Tarifrechner.genLabel
        Me.chkCalcGefahren_Zuschlag6 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag5 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag4 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag3 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag2 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag1 = New Tarifrechner.genCheckEdit
        Me.grpCalc_2_Grundbeitragssatz = New Tarifrechner.genGroupBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.GenLabel9 = New Tarifrechner.genLabel
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.lblCalcMindestbeitrag = New Tarifrechner.genLabel
        Me.unitCalc_Elementar_F = New Tarifrechner.genLabel
        Me.bsCalc_Elementar_ST = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_ST = New Tarifrechner.genLabel
        Me.lblCalcGrundbeitragssatz = New Tarifrechner.genLabel
        Me.lblAnfrage_LW = New Tarifrechner.genLabel
        Me.unitCalc_Fahrzeuganprall_F = New Tarifrechner.genLabel
        Me.lblAnfrage_ED = New Tarifrechner.genLabel
        Me.bsCalc_Fahrzeuganprall_F = New Tarifrechner.genNumericEdit
        Me.lblAnfrage_F = New Tarifrechner.genLabel
        Me.curCalc_Min_LW = New Tarifrechner.genNumericEdit
        Me.chkCalc_Opt3_Elementar = New Tarifrechner.genCheckEdit
        Me.curCalc_Min_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Unruhen_F = New Tarifrechner.genLabel
        Me.bsCalc_Unruhen_F = New Tarifrechner.genNumericEdit
        Me.chkCalc_Opt2_Fahrzeuganprall = New Tarifrechner.genCheckEdit
        Me.unitCalc_GBS_ST = New Tarifrechner.genLabel
        Me.chkCalc_Opt1_Unruhen = New Tarifrechner.genCheckEdit
        Me.chkCalc_ED = New Tarifrechner.genCheckEdit
        Me.bsCalc_GBS_ST = New Tarifrechner.genNumericEdit
        Me.chkCalc_F = New Tarifrechner.genCheckEdit
        Me.unitCalc_GBS_LW = New Tarifrechner.genLabel
        Me.bsCalc_GBS_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_ED = New Tarifrechner.genLabel
        Me.bsCalc_GBS_ED = New Tarifrechner.genNumericEdit
        Me.bsCalc_GBS_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_GBS_F = New Tarifrechner.genLabel
        Me.chkCalc_ST = New Tarifrechner.genCheckEdit
        Me.chkCalc_LW = New Tarifrechner.genCheckEdit
        Me.grpCalc_9_SBVarianten = New Tarifrechner.genGroupBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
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
        Me.grpCalc_3_AbweichenderGrundbeitragssatz = New Tarifrechner.genGroupBox
        Me.perCalc_Nachlass_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl40 = New Tarifrechner.genLabel
        Me.LabelControl52 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl55 = New Tarifrechner.genLabel
        Me.LabelControl56 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_ED = New Tarifrechner.genNumericEdit
        Me.LabelControl57 = New Tarifrechner.genLabel
        Me.perCalc_Nachlass_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Abw_GS = New Tarifrechner.genNumericEdit
        Me.perCalc_Abw_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_GS = New Tarifrechner.genLabel
        Me.lblAbweichungGesamt = New Tarifrechner.genLabel
        Me.unitCalc_Abw_ST = New Tarifrechner.genLabel
        Me.perCalc_Abw_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_LW = New Tarifrechner.genLabel
        Me.unitCalc_Abw_ED = New Tarifrechner.genLabel
        Me.perCalc_Abw_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Abw_F = New Tarifrechner.genLabel
        Me.perCalc_Abw_F = New Tarifrechner.genNumericEdit
        Me.perCalc_Zuschlag_ST = New Tarifrechner.genNumericEdit
        Me.lblZuschlagAbschlag = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag_ST = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag_LW = New Tarifrechner.genLabel
        Me.unitCalc_Zuschlag_ED = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag_F = New Tarifrechner.genNumericEdit
        Me.lblCalc_2_ST = New Tarifrechner.genLabel
        Me.lblCalc_2_LW = New Tarifrechner.genLabel
        Me.lblCalc_2_ED = New Tarifrechner.genLabel
        Me.lblCalc_2_F = New Tarifrechner.genLabel
        Me.lblAbweichenderGrundbeitrag = New Tarifrechner.genLabel
        Me.bsCalc_ABS_ST = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_ST = New Tarifrechner.genLabel
        Me.bsCalc_ABS_LW = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_LW = New Tarifrechner.genLabel
        Me.unitCalc_ABS_ED = New Tarifrechner.genLabel
        Me.bsCalc_ABS_ED = New Tarifrechner.genNumericEdit
        Me.unitCalc_ABS_F = New Tarifrechner.genLabel
        Me.bsCalc_ABS_F = New Tarifrechner.genNumericEdit
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_1_VSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_1_VSU.SuspendLayout()
        CType(Me.GenNumericEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05cBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05cBesGefahrenFeuer.SuspendLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05bBesGefahrenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05bBesGefahrenFeuer.SuspendLayout()
        CType(Me.optBetriebInnerhalb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_1bKlauseln, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_1bKlauseln.SuspendLayout()
        CType(Me.chkVSeKlauselTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVSeKlausel3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeKlauselTerror, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVSeKlausel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeKlausel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVSeKlausel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeKlausel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVSeSummarisch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeKlausel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeSummarisch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_10_Betriebsunterbrechung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_10_Betriebsunterbrechung.SuspendLayout()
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
        CType(Me.bsCalc_BU_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBUHaftzeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGG_BU_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBU_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBUVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perNachlassHaftzeit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_12_Nachlässe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_12_Nachlässe.SuspendLayout()
        CType(Me.curJNB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJNB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTerrorWEBU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTerrorWE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_EGN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_EGN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_EGN_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_EGN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BN_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BN_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_11_EE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_11_EE.SuspendLayout()
        CType(Me.curCalc_EE_BU_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_8_BesondereEinschlüsse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_8_BesondereEinschlüsse.SuspendLayout()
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
        CType(Me.bsCalc346_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc346_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc345_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc345_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.bsCalc342_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc342_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc342_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc341_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc341_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc341_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_4_Bruchteilrabatt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_4_Bruchteilrabatt.SuspendLayout()
        CType(Me.curBTVSeST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBTVSeLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBTVSeED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_BTR_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_5_Sicherungsmassnahmen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_5_Sicherungsmassnahmen.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.grpCalc_7_ZuschlagGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_7_ZuschlagGefahren.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.perCalc_ZuschlagSumme_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag6_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag5_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag3_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag2_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_2_Grundbeitragssatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_2_Grundbeitragssatz.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Min_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_Min_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_GBS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_9_SBVarianten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_9_SBVarianten.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalcSB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCalc_3_AbweichenderGrundbeitragssatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.SuspendLayout()
        CType(Me.perCalc_Nachlass_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Nachlass_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Nachlass_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Nachlass_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Abw_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_ABS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.objToolTipController.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'infoCalc_GG_VSU1
        '
        Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(227, 37)
        Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()
        Call InitializeComponentPart11()
        Call InitializeComponentPart12()
        Call InitializeComponentPart13()
        Call InitializeComponentPart14()
        Call InitializeComponentPart15()
        Call InitializeComponentPart16()
        Call InitializeComponentPart17()
        Call InitializeComponentPart18()
        Call InitializeComponentPart19()
        Call InitializeComponentPart20()
        Call InitializeComponentPart21()
        Call InitializeComponentPart22()
        Call InitializeComponentPart23()
        Call InitializeComponentPart24()
        Call InitializeComponentPart25()
        Call InitializeComponentPart26()
        Call InitializeComponentPart27()
        Call InitializeComponentPart28()
        Call InitializeComponentPart29()
        Call InitializeComponentPart30()
        Call InitializeComponentPart31()
        Call InitializeComponentPart32()
        Call InitializeComponentPart33()
        Call InitializeComponentPart34()
        Call InitializeComponentPart35()
        Call InitializeComponentPart36()
        Call InitializeComponentPart37()
        Call InitializeComponentPart38()
        Call InitializeComponentPart39()
        Call InitializeComponentPart40()
        Call InitializeComponentPart41()
    End Sub

End Class
