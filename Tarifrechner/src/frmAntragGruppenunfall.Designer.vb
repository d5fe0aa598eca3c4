Partial Class frmAntragGruppenunfall
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragGruppenunfall))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.cmdSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdLoad = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdPrintAll = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdEditAnschreiben = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdResetInput = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdTarif = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.mnuDatei = New DevExpress.XtraBars.BarSubItem
        Me.cmdClose = New DevExpress.XtraBars.BarButtonItem
        Me.mnuBearbeiten = New DevExpress.XtraBars.BarSubItem
        Me.cmdCut = New DevExpress.XtraBars.BarButtonItem
        Me.cmdCopy = New DevExpress.XtraBars.BarButtonItem
        Me.cmdPaste = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.cmdAntrag = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdAngebot = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdModellrechnung = New DevExpress.XtraBars.BarLargeButtonItem
        Me.objBarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.statusBarItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.cmdAnlagen = New DevExpress.XtraBars.BarLargeButtonItem
        Me.objBarItemTarif = New DevExpress.XtraBars.BarStaticItem
        Me.cmdFragebögen = New DevExpress.XtraBars.BarLargeButtonItem
        Me.mnuTarif = New DevExpress.XtraBars.BarSubItem
        Me.mitemTarifHaupttarif = New DevExpress.XtraBars.BarCheckItem
        Me.miteTarifRentadorGewerbe = New DevExpress.XtraBars.BarCheckItem
        Me.mitemTarifSpezial = New DevExpress.XtraBars.BarCheckItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.cmdRechenweg2 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.objTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.pg01KalkulationBetriebe = New DevExpress.XtraTab.XtraTabPage
        Me.objTabKalkulationBetriebe = New DevExpress.XtraTab.XtraTabControl
        Me.page01Risiken = New DevExpress.XtraTab.XtraTabPage
        Me.objGUVBetrieb = New panelGUVBetriebe
        Me.page02Leistungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.cmd02Auf = New genCommandPrioA
        Me.cmd02Zu = New genCommandPrioA
        Me.page03Beitragsermittlung = New DevExpress.XtraTab.XtraTabPage
        Me.GenGroupBox5 = New genGroupBox
        Me.GenLabel11 = New genLabel
        Me.curBruttojahresbeitragB = New genNumericEdit
        Me.GenLabelEUR9 = New genLabelEUR
        Me.GenLabel9 = New genLabel
        Me.curNettojahresbeitragB = New genNumericEdit
        Me.GenLabelEUR8 = New genLabelEUR
        Me.GenLabel8 = New genLabel
        Me.perDauernachlassB = New genNumericEdit
        Me.GenLabelEUR7 = New genLabelEUR
        Me.GenLabel7 = New genLabel
        Me.perSondernachlassB = New genNumericEdit
        Me.GenLabelEUR6 = New genLabelEUR
        Me.GenLabel6 = New genLabel
        Me.perRisikozuschlagB = New genNumericEdit
        Me.GenLabelEUR5 = New genLabelEUR
        Me.GenLabel5 = New genLabel
        Me.curBeitragssummeB = New genNumericEdit
        Me.GenLabelEUR4 = New genLabelEUR
        Me.GenLabel4 = New genLabel
        Me.intAnzPersonenB = New genNumericEdit
        Me.grp00UberblickRisiken = New genGroupBox
        Me.hinweisRisiko = New genLabel
        Me.grpJahresbruttobeitraege = New genGroupBox
        Me.lblBruttoBeitragBHV = New genLabel
        Me.curGUVBruttoBetriebe = New genNumericEdit
        Me.suffixBruttoBeitragBHV = New genLabelEUR
        Me.pg00Modell = New DevExpress.XtraTab.XtraTabPage
        Me.GenGroupBox8 = New genGroupBox
        Me.lblModell4gewählt = New genLabel
        Me.cmdModell4 = New genCommandPrioA
        Me.GenLabel27 = New genLabel
        Me.grpModell3 = New genGroupBox
        Me.lblModell3gewählt = New genLabel
        Me.cmdModell3 = New genCommandPrioA
        Me.lblModell3 = New genLabel
        Me.grpModell2 = New genGroupBox
        Me.lblModell2gewählt = New genLabel
        Me.cmdModell2 = New genCommandPrioA
        Me.lblModell2 = New genLabel
        Me.grpModell1 = New genGroupBox
        Me.lblModell1gewählt = New genLabel
        Me.cmdModell1 = New genCommandPrioA
        Me.lblModell1 = New genLabel
        Me.pg01KalkulationSportverein = New DevExpress.XtraTab.XtraTabPage
        Me.objTabKalkulationSportvereine = New DevExpress.XtraTab.XtraTabControl
        Me.page11Risiken = New DevExpress.XtraTab.XtraTabPage
        Me.objGUVSportvereine = New panelGUVSportvereine
        Me.page12Leistungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.cmd12Auf = New genCommandPrioA
        Me.cmd12Zu = New genCommandPrioA
        Me.page13Leistungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.cmd13Auf = New genCommandPrioA
        Me.cmd13Zu = New genCommandPrioA
        Me.page14Beitragsermittlung = New DevExpress.XtraTab.XtraTabPage
        Me.GenGroupBox6 = New genGroupBox
        Me.GenLabel12 = New genLabel
        Me.curBruttojahresbeitragSV = New genNumericEdit
        Me.GenLabelEUR3 = New genLabelEUR
        Me.GenLabel13 = New genLabel
        Me.curNettojahresbeitragSV = New genNumericEdit
        Me.GenLabelEUR10 = New genLabelEUR
        Me.GenLabel14 = New genLabel
        Me.perDauernachlassSV = New genNumericEdit
        Me.GenLabelEUR11 = New genLabelEUR
        Me.GenLabel15 = New genLabel
        Me.perSondernachlassSV = New genNumericEdit
        Me.GenLabelEUR12 = New genLabelEUR
        Me.GenLabel16 = New genLabel
        Me.perRisikozuschlagSV = New genNumericEdit
        Me.GenLabelEUR13 = New genLabelEUR
        Me.GenLabel17 = New genLabel
        Me.curBeitragssummeSV = New genNumericEdit
        Me.GenLabelEUR14 = New genLabelEUR
        Me.GenLabel18 = New genLabel
        Me.intAnzPersonenSV = New genNumericEdit
        Me.GenGroupBox1 = New genGroupBox
        Me.txtHinweisVereine2 = New genLabel
        Me.txtHinweisVereine = New genLabel
        Me.GenGroupBox2 = New genGroupBox
        Me.GenLabel10 = New genLabel
        Me.curGUVBruttoSportvereine = New genNumericEdit
        Me.GenLabelEUR1 = New genLabelEUR
        Me.pg01KalkulationVerein = New DevExpress.XtraTab.XtraTabPage
        Me.objTabKalkulationVereine = New DevExpress.XtraTab.XtraTabControl
        Me.page21Risiken = New DevExpress.XtraTab.XtraTabPage
        Me.objGUVVereine = New panelGUVVereine
        Me.page22Leistungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.cmd22Auf = New genCommandPrioA
        Me.cmd22Zu = New genCommandPrioA
        Me.page23Leistungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.cmd23Auf = New genCommandPrioA
        Me.cmd23Zu = New genCommandPrioA
        Me.page24Beitragsermittlung = New DevExpress.XtraTab.XtraTabPage
        Me.GenGroupBox7 = New genGroupBox
        Me.GenLabel19 = New genLabel
        Me.curBruttojahresbeitragV = New genNumericEdit
        Me.GenLabelEUR15 = New genLabelEUR
        Me.GenLabel20 = New genLabel
        Me.curNettojahresbeitragV = New genNumericEdit
        Me.GenLabelEUR16 = New genLabelEUR
        Me.GenLabel21 = New genLabel
        Me.perDauernachlassV = New genNumericEdit
        Me.GenLabelEUR17 = New genLabelEUR
        Me.GenLabel22 = New genLabel
        Me.perSondernachlassV = New genNumericEdit
        Me.GenLabelEUR18 = New genLabelEUR
        Me.GenLabel23 = New genLabel
        Me.perRisikozuschlagV = New genNumericEdit
        Me.GenLabelEUR19 = New genLabelEUR
        Me.GenLabel24 = New genLabel
        Me.curBeitragssummeV = New genNumericEdit
        Me.GenLabelEUR20 = New genLabelEUR
        Me.GenLabel25 = New genLabel
        Me.intAnzPersonenV = New genNumericEdit
        Me.GenGroupBox3 = New genGroupBox
        Me.GenLabel1 = New genLabel
        Me.GenLabel2 = New genLabel
        Me.GenGroupBox4 = New genGroupBox
        Me.GenLabel3 = New genLabel
        Me.curGUVBruttoVereine = New genNumericEdit
        Me.GenLabelEUR2 = New genLabelEUR
        Me.pg01KalkulationBauhelfer = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tabBauhelfer1 = New DevExpress.XtraTab.XtraTabPage
        Me.grpBauhelfer03 = New genGroupBox
        Me.GenLabel33 = New genLabel
        Me.GenLabelEUR52 = New genLabelEUR
        Me.curNJBModell6 = New genNumericEdit
        Me.GenLabelEUR53 = New genLabelEUR
        Me.curNJBModell5 = New genNumericEdit
        Me.GenLabelEUR54 = New genLabelEUR
        Me.curNJBModell4 = New genNumericEdit
        Me.GenLabelEUR55 = New genLabelEUR
        Me.curNJBModell3 = New genNumericEdit
        Me.GenLabelEUR56 = New genLabelEUR
        Me.curNJBModell2 = New genNumericEdit
        Me.GenLabelEUR57 = New genLabelEUR
        Me.curNJBModell1 = New genNumericEdit
        Me.GenLabelEUR46 = New genLabelEUR
        Me.GenNumericEdit25 = New genNumericEdit
        Me.GenLabelEUR47 = New genLabelEUR
        Me.GenNumericEdit26 = New genNumericEdit
        Me.GenLabelEUR48 = New genLabelEUR
        Me.GenNumericEdit27 = New genNumericEdit
        Me.GenLabelEUR49 = New genLabelEUR
        Me.GenNumericEdit28 = New genNumericEdit
        Me.GenLabelEUR50 = New genLabelEUR
        Me.GenNumericEdit29 = New genNumericEdit
        Me.GenLabelEUR51 = New genLabelEUR
        Me.GenNumericEdit30 = New genNumericEdit
        Me.GenLabel32 = New genLabel
        Me.GenLabelEUR40 = New genLabelEUR
        Me.GenNumericEdit19 = New genNumericEdit
        Me.GenLabelEUR41 = New genLabelEUR
        Me.GenNumericEdit20 = New genNumericEdit
        Me.GenLabelEUR42 = New genLabelEUR
        Me.GenNumericEdit21 = New genNumericEdit
        Me.GenLabelEUR43 = New genLabelEUR
        Me.GenNumericEdit22 = New genNumericEdit
        Me.GenLabelEUR44 = New genLabelEUR
        Me.GenNumericEdit23 = New genNumericEdit
        Me.GenLabelEUR45 = New genLabelEUR
        Me.GenNumericEdit24 = New genNumericEdit
        Me.GenLabel31 = New genLabel
        Me.GenLabelEUR34 = New genLabelEUR
        Me.GenNumericEdit13 = New genNumericEdit
        Me.GenLabelEUR35 = New genLabelEUR
        Me.GenNumericEdit14 = New genNumericEdit
        Me.GenLabelEUR36 = New genLabelEUR
        Me.GenNumericEdit15 = New genNumericEdit
        Me.GenLabelEUR37 = New genLabelEUR
        Me.GenNumericEdit16 = New genNumericEdit
        Me.GenLabelEUR38 = New genLabelEUR
        Me.GenNumericEdit17 = New genNumericEdit
        Me.GenLabelEUR39 = New genLabelEUR
        Me.GenNumericEdit18 = New genNumericEdit
        Me.GenLabel30 = New genLabel
        Me.GenLabelEUR28 = New genLabelEUR
        Me.GenNumericEdit7 = New genNumericEdit
        Me.GenLabelEUR29 = New genLabelEUR
        Me.GenNumericEdit8 = New genNumericEdit
        Me.GenLabelEUR30 = New genLabelEUR
        Me.GenNumericEdit9 = New genNumericEdit
        Me.GenLabelEUR31 = New genLabelEUR
        Me.GenNumericEdit10 = New genNumericEdit
        Me.GenLabelEUR32 = New genLabelEUR
        Me.GenNumericEdit11 = New genNumericEdit
        Me.GenLabelEUR33 = New genLabelEUR
        Me.GenNumericEdit12 = New genNumericEdit
        Me.GenLabel29 = New genLabel
        Me.GenLabelEUR27 = New genLabelEUR
        Me.GenNumericEdit6 = New genNumericEdit
        Me.GenLabelEUR26 = New genLabelEUR
        Me.GenNumericEdit5 = New genNumericEdit
        Me.GenLabelEUR25 = New genLabelEUR
        Me.GenNumericEdit4 = New genNumericEdit
        Me.GenLabelEUR24 = New genLabelEUR
        Me.GenNumericEdit3 = New genNumericEdit
        Me.GenLabelEUR23 = New genLabelEUR
        Me.GenNumericEdit2 = New genNumericEdit
        Me.GenLabelEUR22 = New genLabelEUR
        Me.curGUBInvaliditätBei100Prozent = New genNumericEdit
        Me.optModellBauhelfer = New genOptionBox
        Me.lblGUBProgression = New genLabel
        Me.infoBauhelfer1 = New System.Windows.Forms.PictureBox
        Me.grpBauhelfer05 = New genGroupBox
        Me.txtBauhelferAnzVP = New genNumericEdit
        Me.optBauhelferNamentlich = New genOptionBox
        Me.lblGUB01_01 = New genLabel
        Me.GenLabel34 = New genLabel
        Me.infoBauhelfer2 = New System.Windows.Forms.PictureBox
        Me.grpBauhelfer04 = New genGroupBox
        Me.cmbBauhelferDauer = New genComboBox
        Me.lblGUBInvaliditätGrundsumme = New genLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tabBauhelfer2 = New DevExpress.XtraTab.XtraTabPage
        Me.GenGroupBox9 = New genGroupBox
        Me.GenLabel26 = New genLabel
        Me.curBauhelferBruttoeinmalbeitrag = New genNumericEdit
        Me.GenLabelEUR58 = New genLabelEUR
        Me.GenLabel35 = New genLabel
        Me.curBauhelferNettoeinmalbeitrag = New genNumericEdit
        Me.GenLabelEUR59 = New genLabelEUR
        Me.GenLabel37 = New genLabel
        Me.perBauhelferSondernachlass = New genNumericEdit
        Me.GenLabelEUR61 = New genLabelEUR
        Me.GenLabel38 = New genLabel
        Me.perBauhelferRisikozuschlag = New genNumericEdit
        Me.GenLabelEUR62 = New genLabelEUR
        Me.GenLabel39 = New genLabel
        Me.curBauhelferBeitragssumme = New genNumericEdit
        Me.GenLabelEUR63 = New genLabelEUR
        Me.GenLabel40 = New genLabel
        Me.intBauhelferAnzahl = New genNumericEdit
        Me.grpBauhelfer01 = New genGroupBox
        Me.hinweisBauhelfer = New genLabel
        Me.grpBauhelfer02 = New genGroupBox
        Me.GenLabel28 = New genLabel
        Me.curBauhelferJahresbrutto = New genNumericEdit
        Me.GenLabelEUR21 = New genLabelEUR
        Me.pg02Interessent = New DevExpress.XtraTab.XtraTabPage
        Me.objInteressent = New ucInteressent
        Me.pg03Versicherungsumfang = New DevExpress.XtraTab.XtraTabPage
        Me.objAllgemeineFragen = New panelGUVAllgemeineFragen
        Me.pg04Vorversicherung = New DevExpress.XtraTab.XtraTabPage
        Me.objVorversicherungenVorschaeden = New ucVorversicherungenVorschaeden
        Me.pg05Vertrieb = New DevExpress.XtraTab.XtraTabPage
        Me.objAnlagenauswahl = New ucGUVDokumente
        Me.grpDruck = New genGroupBox
        Me.optDruckprozess = New DevExpress.XtraEditors.RadioGroup
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.objVertrieb = New ucVertrieb
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabControl.SuspendLayout()
        Me.pg01KalkulationBetriebe.SuspendLayout()
        CType(Me.objTabKalkulationBetriebe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabKalkulationBetriebe.SuspendLayout()
        Me.page01Risiken.SuspendLayout()
        Me.page02Leistungsumfang.SuspendLayout()
        Me.page03Beitragsermittlung.SuspendLayout()
        CType(Me.GenGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox5.SuspendLayout()
        CType(Me.curBruttojahresbeitragB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettojahresbeitragB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlassB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlassB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perRisikozuschlagB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragssummeB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnzPersonenB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp00UberblickRisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp00UberblickRisiken.SuspendLayout()
        CType(Me.grpJahresbruttobeitraege, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpJahresbruttobeitraege.SuspendLayout()
        CType(Me.curGUVBruttoBetriebe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg00Modell.SuspendLayout()
        CType(Me.GenGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox8.SuspendLayout()
        CType(Me.grpModell3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell3.SuspendLayout()
        CType(Me.grpModell2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell2.SuspendLayout()
        CType(Me.grpModell1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpModell1.SuspendLayout()
        Me.pg01KalkulationSportverein.SuspendLayout()
        CType(Me.objTabKalkulationSportvereine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabKalkulationSportvereine.SuspendLayout()
        Me.page11Risiken.SuspendLayout()
        Me.page12Leistungsumfang.SuspendLayout()
        Me.page13Leistungsumfang.SuspendLayout()
        Me.page14Beitragsermittlung.SuspendLayout()
        CType(Me.GenGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox6.SuspendLayout()
        CType(Me.curBruttojahresbeitragSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettojahresbeitragSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlassSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlassSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perRisikozuschlagSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragssummeSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnzPersonenSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox1.SuspendLayout()
        CType(Me.GenGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox2.SuspendLayout()
        CType(Me.curGUVBruttoSportvereine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg01KalkulationVerein.SuspendLayout()
        CType(Me.objTabKalkulationVereine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabKalkulationVereine.SuspendLayout()
        Me.page21Risiken.SuspendLayout()
        Me.page22Leistungsumfang.SuspendLayout()
        Me.page23Leistungsumfang.SuspendLayout()
        Me.page24Beitragsermittlung.SuspendLayout()
        CType(Me.GenGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox7.SuspendLayout()
        CType(Me.curBruttojahresbeitragV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettojahresbeitragV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlassV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlassV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perRisikozuschlagV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragssummeV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnzPersonenV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox3.SuspendLayout()
        CType(Me.GenGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox4.SuspendLayout()
        CType(Me.curGUVBruttoVereine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg01KalkulationBauhelfer.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabBauhelfer1.SuspendLayout()
        CType(Me.grpBauhelfer03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBauhelfer03.SuspendLayout()
        CType(Me.curNJBModell6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNJBModell5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNJBModell4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNJBModell3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNJBModell2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNJBModell1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenNumericEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGUBInvaliditätBei100Prozent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optModellBauhelfer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoBauhelfer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBauhelfer05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBauhelfer05.SuspendLayout()
        CType(Me.txtBauhelferAnzVP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBauhelferNamentlich.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoBauhelfer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBauhelfer04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBauhelfer04.SuspendLayout()
        CType(Me.cmbBauhelferDauer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBauhelfer2.SuspendLayout()
        CType(Me.GenGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenGroupBox9.SuspendLayout()
        CType(Me.curBauhelferBruttoeinmalbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBauhelferNettoeinmalbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perBauhelferSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perBauhelferRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBauhelferBeitragssumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intBauhelferAnzahl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBauhelfer01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBauhelfer01.SuspendLayout()
        CType(Me.grpBauhelfer02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBauhelfer02.SuspendLayout()
        CType(Me.curBauhelferJahresbrutto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pg02Interessent.SuspendLayout()
        Me.pg03Versicherungsumfang.SuspendLayout()
        Me.pg04Vorversicherung.SuspendLayout()
        Me.pg05Vertrieb.SuspendLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDruck.SuspendLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objToolTipController
        '
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        '
        'objTimer
        '
        Me.objTimer.Interval = 1000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.BackColor2 = System.Drawing.SystemColors.GrayText
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.ForeColor = System.Drawing.Color.Black
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseBackColor = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseFont = True
        Me.BarAndDockingController1.AppearancesBackstageView.ButtonHover.Options.UseForeColor = True
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor2 = System.Drawing.SystemColors.ControlLight
        Me.BarAndDockingController1.AppearancesBar.Bar.Options.UseBackColor = True
        Me.BarAndDockingController1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuDatei, Me.mnuBearbeiten, Me.cmdClose, Me.BarButtonItem2, Me.cmdAntrag, Me.cmdAngebot, Me.cmdModellrechnung, Me.cmdCut, Me.cmdCopy, Me.cmdPaste, Me.cmdLoad, Me.cmdSave, Me.objBarStaticItem1, Me.statusBarItem2, Me.cmdPrintAll, Me.cmdAnlagen, Me.objBarItemTarif, Me.cmdFragebögen, Me.mnuTarif, Me.BarButtonItem3, Me.mitemTarifHaupttarif, Me.miteTarifRentadorGewerbe, Me.mitemTarifSpezial, Me.cmdEditAnschreiben, Me.cmdTarif, Me.cmdRechenweg2, Me.cmdResetInput})
        Me.BarManager1.MaxItemId = 29
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Bar1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseFont = True
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSave), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdLoad), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.cmdPrintAll, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditAnschreiben, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdResetInput, True), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdTarif, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmdSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdSave.Appearance.Options.UseBackColor = True
        Me.cmdSave.Appearance.Options.UseBorderColor = True
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Appearance.Options.UseForeColor = True
        Me.cmdSave.Caption = "Speichern"
        Me.cmdSave.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdSave.Id = 12
        Me.cmdSave.LargeGlyph = CType(resources.GetObject("cmdSave.LargeGlyph"), System.Drawing.Image)
        Me.cmdSave.Name = "cmdSave"
        '
        'cmdLoad
        '
        Me.cmdLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdLoad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdLoad.Appearance.Options.UseBackColor = True
        Me.cmdLoad.Appearance.Options.UseBorderColor = True
        Me.cmdLoad.Appearance.Options.UseForeColor = True
        Me.cmdLoad.Caption = "Laden"
        Me.cmdLoad.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdLoad.Id = 11
        Me.cmdLoad.LargeGlyph = CType(resources.GetObject("cmdLoad.LargeGlyph"), System.Drawing.Image)
        Me.cmdLoad.Name = "cmdLoad"
        '
        'cmdPrintAll
        '
        Me.cmdPrintAll.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPrintAll.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPrintAll.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPrintAll.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPrintAll.Appearance.Options.UseBackColor = True
        Me.cmdPrintAll.Appearance.Options.UseBorderColor = True
        Me.cmdPrintAll.Appearance.Options.UseFont = True
        Me.cmdPrintAll.Appearance.Options.UseForeColor = True
        Me.cmdPrintAll.Caption = "Drucken"
        Me.cmdPrintAll.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdPrintAll.Hint = "Drucken sämtlicher Antragsdokumente"
        Me.cmdPrintAll.Id = 15
        Me.cmdPrintAll.LargeGlyph = CType(resources.GetObject("cmdPrintAll.LargeGlyph"), System.Drawing.Image)
        Me.cmdPrintAll.Name = "cmdPrintAll"
        '
        'cmdEditAnschreiben
        '
        Me.cmdEditAnschreiben.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdEditAnschreiben.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdEditAnschreiben.Appearance.Options.UseBackColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseBorderColor = True
        Me.cmdEditAnschreiben.Appearance.Options.UseFont = True
        Me.cmdEditAnschreiben.Appearance.Options.UseForeColor = True
        Me.cmdEditAnschreiben.Caption = "Anschreiben"
        Me.cmdEditAnschreiben.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdEditAnschreiben.Id = 25
        Me.cmdEditAnschreiben.LargeGlyph = CType(resources.GetObject("cmdEditAnschreiben.LargeGlyph"), System.Drawing.Image)
        Me.cmdEditAnschreiben.Name = "cmdEditAnschreiben"
        '
        'cmdResetInput
        '
        Me.cmdResetInput.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdResetInput.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdResetInput.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdResetInput.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdResetInput.Appearance.Options.UseBackColor = True
        Me.cmdResetInput.Appearance.Options.UseBorderColor = True
        Me.cmdResetInput.Appearance.Options.UseFont = True
        Me.cmdResetInput.Appearance.Options.UseForeColor = True
        Me.cmdResetInput.Caption = "Zurücksetzen"
        Me.cmdResetInput.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdResetInput.Id = 28
        Me.cmdResetInput.LargeGlyph = CType(resources.GetObject("cmdResetInput.LargeGlyph"), System.Drawing.Image)
        Me.cmdResetInput.Name = "cmdResetInput"
        '
        'cmdTarif
        '
        Me.cmdTarif.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdTarif.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdTarif.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdTarif.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdTarif.Appearance.Options.UseBackColor = True
        Me.cmdTarif.Appearance.Options.UseBorderColor = True
        Me.cmdTarif.Appearance.Options.UseFont = True
        Me.cmdTarif.Appearance.Options.UseForeColor = True
        Me.cmdTarif.Caption = "Tarif"
        Me.cmdTarif.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdTarif.Enabled = False
        Me.cmdTarif.Id = 26
        Me.cmdTarif.LargeGlyph = CType(resources.GetObject("cmdTarif.LargeGlyph"), System.Drawing.Image)
        Me.cmdTarif.Name = "cmdTarif"
        Me.cmdTarif.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.BackColor = System.Drawing.Color.White
        Me.barDockControlTop.Appearance.Options.UseBackColor = True
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1006, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 699)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1006, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 673)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1006, 26)
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 673)
        '
        'mnuDatei
        '
        Me.mnuDatei.Caption = "&Datei"
        Me.mnuDatei.Id = 0
        Me.mnuDatei.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdClose, True)})
        Me.mnuDatei.MenuCaption = "&Datei"
        Me.mnuDatei.MergeOrder = 10
        Me.mnuDatei.MergeType = DevExpress.XtraBars.BarMenuMerge.MergeItems
        Me.mnuDatei.Name = "mnuDatei"
        '
        'cmdClose
        '
        Me.cmdClose.Caption = "S&chliessen"
        Me.cmdClose.Glyph = CType(resources.GetObject("cmdClose.Glyph"), System.Drawing.Image)
        Me.cmdClose.Id = 2
        Me.cmdClose.MergeOrder = 95
        Me.cmdClose.Name = "cmdClose"
        '
        'mnuBearbeiten
        '
        Me.mnuBearbeiten.Caption = "&Bearbeiten"
        Me.mnuBearbeiten.Id = 1
        Me.mnuBearbeiten.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCut), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdPaste)})
        Me.mnuBearbeiten.MergeOrder = 20
        Me.mnuBearbeiten.Name = "mnuBearbeiten"
        '
        'cmdCut
        '
        Me.cmdCut.Caption = "&Ausschneiden"
        Me.cmdCut.Glyph = CType(resources.GetObject("cmdCut.Glyph"), System.Drawing.Image)
        Me.cmdCut.Id = 8
        Me.cmdCut.Name = "cmdCut"
        '
        'cmdCopy
        '
        Me.cmdCopy.Caption = "&Kopieren"
        Me.cmdCopy.Glyph = CType(resources.GetObject("cmdCopy.Glyph"), System.Drawing.Image)
        Me.cmdCopy.Id = 9
        Me.cmdCopy.Name = "cmdCopy"
        '
        'cmdPaste
        '
        Me.cmdPaste.Caption = "&Einfügen"
        Me.cmdPaste.Glyph = CType(resources.GetObject("cmdPaste.Glyph"), System.Drawing.Image)
        Me.cmdPaste.Id = 10
        Me.cmdPaste.Name = "cmdPaste"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 3
        Me.BarButtonItem2.LargeGlyph = CType(resources.GetObject("BarButtonItem2.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'cmdAntrag
        '
        Me.cmdAntrag.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAntrag.Appearance.Options.UseForeColor = True
        Me.cmdAntrag.Caption = "&Antrag"
        Me.cmdAntrag.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAntrag.Id = 4
        Me.cmdAntrag.Name = "cmdAntrag"
        '
        'cmdAngebot
        '
        Me.cmdAngebot.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAngebot.Appearance.Options.UseForeColor = True
        Me.cmdAngebot.Caption = "Vorschlag"
        Me.cmdAngebot.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAngebot.Id = 6
        Me.cmdAngebot.Name = "cmdAngebot"
        '
        'cmdModellrechnung
        '
        Me.cmdModellrechnung.Caption = "&Modellrechnung"
        Me.cmdModellrechnung.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdModellrechnung.Id = 7
        Me.cmdModellrechnung.LargeGlyph = CType(resources.GetObject("cmdModellrechnung.LargeGlyph"), System.Drawing.Image)
        Me.cmdModellrechnung.Name = "cmdModellrechnung"
        Me.cmdModellrechnung.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'objBarStaticItem1
        '
        Me.objBarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.objBarStaticItem1.Id = 13
        Me.objBarStaticItem1.Name = "objBarStaticItem1"
        Me.objBarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.objBarStaticItem1.Width = 32
        '
        'statusBarItem2
        '
        Me.statusBarItem2.Id = 14
        Me.statusBarItem2.Name = "statusBarItem2"
        Me.statusBarItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'cmdAnlagen
        '
        Me.cmdAnlagen.Caption = "Anlagen"
        Me.cmdAnlagen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdAnlagen.Id = 16
        Me.cmdAnlagen.LargeGlyph = CType(resources.GetObject("cmdAnlagen.LargeGlyph"), System.Drawing.Image)
        Me.cmdAnlagen.Name = "cmdAnlagen"
        Me.cmdAnlagen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'objBarItemTarif
        '
        Me.objBarItemTarif.Id = 17
        Me.objBarItemTarif.Name = "objBarItemTarif"
        Me.objBarItemTarif.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'cmdFragebögen
        '
        Me.cmdFragebögen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdFragebögen.Appearance.Options.UseForeColor = True
        Me.cmdFragebögen.Caption = "&Fragebogen"
        Me.cmdFragebögen.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.cmdFragebögen.Id = 19
        Me.cmdFragebögen.Name = "cmdFragebögen"
        Me.cmdFragebögen.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuTarif
        '
        Me.mnuTarif.Caption = "&Tarif"
        Me.mnuTarif.Id = 20
        Me.mnuTarif.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mitemTarifHaupttarif), New DevExpress.XtraBars.LinkPersistInfo(Me.miteTarifRentadorGewerbe), New DevExpress.XtraBars.LinkPersistInfo(Me.mitemTarifSpezial)})
        Me.mnuTarif.Name = "mnuTarif"
        '
        'mitemTarifHaupttarif
        '
        Me.mitemTarifHaupttarif.Caption = "Haupttarif"
        Me.mitemTarifHaupttarif.Checked = True
        Me.mitemTarifHaupttarif.Id = 22
        Me.mitemTarifHaupttarif.Name = "mitemTarifHaupttarif"
        '
        'miteTarifRentadorGewerbe
        '
        Me.miteTarifRentadorGewerbe.Caption = "Dialog Gewerbe ®"
        Me.miteTarifRentadorGewerbe.Enabled = False
        Me.miteTarifRentadorGewerbe.Id = 23
        Me.miteTarifRentadorGewerbe.Name = "miteTarifRentadorGewerbe"
        '
        'mitemTarifSpezial
        '
        Me.mitemTarifSpezial.Caption = "Dialog Gewerbe Spezial ®"
        Me.mitemTarifSpezial.Id = 24
        Me.mitemTarifSpezial.Name = "mitemTarifSpezial"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 21
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'cmdRechenweg2
        '
        Me.cmdRechenweg2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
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
    End Sub
End Class
