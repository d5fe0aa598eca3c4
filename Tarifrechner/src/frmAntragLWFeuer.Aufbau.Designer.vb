Partial Public Class frmAntragLWFeuer

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()

        ' Tabellen der Pauschaldeklarationen (InitPauschaldeklaration legt die Spalten an)
        oDT_F = New DataTable
        oDT_ED = New DataTable
        oDT_LW = New DataTable
        oDT_ST = New DataTable
        oDT_ED_BU = New DataTable
        oDT_LW_BU = New DataTable
        oDT_ST_BU = New DataTable
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Hinweis: Die Teile 2 bis 42 setzen die Eigenschaften; hier werden die Steuerelemente angelegt.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        InitializeComponentPart1()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        InitializeComponentPart26()
        InitializeComponentPart27()
        InitializeComponentPart28()
        InitializeComponentPart29()
        InitializeComponentPart30()
        InitializeComponentPart31()
        InitializeComponentPart32()
        InitializeComponentPart33()
        InitializeComponentPart34()
        InitializeComponentPart35()
        InitializeComponentPart36()
        InitializeComponentPart37()
        InitializeComponentPart38()
        InitializeComponentPart39()
        InitializeComponentPart40()
        InitializeComponentPart41()
        InitializeComponentPart42()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.pgFragenB = New DevExpress.XtraTab.XtraTabPage
        Me.objGewerbeFragebogenED = New Tarifrechner.panelFragebogenED
        Me.pgFragenC = New DevExpress.XtraTab.XtraTabPage
        Me.objGewerbeFragebogenElem = New Tarifrechner.panelFragebogenElem
        Me.pgFragenGaststaetten = New DevExpress.XtraTab.XtraTabPage
        Me.objGewerbeFragebogenGaststaetten = New Tarifrechner.panelFragebogenGaststaetten
        Me.pgVertrieb = New DevExpress.XtraTab.XtraTabPage
        Me.grpDruck = New Tarifrechner.genGroupBox
        Me.optDruckprozess = New DevExpress.XtraEditors.RadioGroup
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.objVertrieb = New Tarifrechner.ucVertrieb
        Me.panelSparteLandwirtschaftFE = New Tarifrechner.panelSparteLandwirtschaftFE
        Me.panelSparteLandwirtschaftEDLWST = New Tarifrechner.panelSparteLandwirtschaftEDLWST
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.curRechenweg_Intensivtierhaltung_FE = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.GenNumericEdit1 = New Tarifrechner.genNumericEdit
        Me.objAnlagenauswahl = New Tarifrechner.ucLWDokumente
        Me.curRechenweg_38_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS5_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_344_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_343_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_342_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_341_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS4_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_BB = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB = New Tarifrechner.genNumericEdit
        Me.LabelControl8 = New Tarifrechner.genLabel
        Me.LabelControl9 = New Tarifrechner.genLabel
        Me.LabelControl15 = New Tarifrechner.genLabel
        Me.LabelControl27 = New Tarifrechner.genLabel
        Me.lblRechenweg3_Inhalt = New Tarifrechner.genLabel
        Me.lblRechenweg3_Brutto = New Tarifrechner.genLabel
        Me.lblRechenweg3_VersSt = New Tarifrechner.genLabel
        Me.curRechenweg3_BB_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_VS_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_BB_LW = New Tarifrechner.genNumericEdit
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.cmdSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdLoad = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdPrintAll = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdEditAnschreiben = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdResetInput = New DevExpress.XtraBars.BarLargeButtonItem
        Me.cmdTarif = New DevExpress.XtraBars.BarLargeButtonItem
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
        Me.pgKalkulation = New DevExpress.XtraTab.XtraTabPage
        Me.tabKalkulation = New DevExpress.XtraTab.XtraTabControl
        Me.pgKalkGG = New DevExpress.XtraTab.XtraTabPage
        Me.pgCalcEDLWST = New DevExpress.XtraTab.XtraTabPage
        Me.pgCalcEE = New DevExpress.XtraTab.XtraTabPage
        Me.objSplitContainerControlPD = New DevExpress.XtraEditors.SplitContainerControl
        Me.tabPD = New DevExpress.XtraTab.XtraTabControl
        Me.objTabPD_F = New DevExpress.XtraTab.XtraTabPage
        Me.objSplitContainerPD_FE = New DevExpress.XtraEditors.SplitContainerControl
        Me.objGridControlPD_F = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_F = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objGridControlPD_F_BU = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_F_BU = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objTabPD_ED = New DevExpress.XtraTab.XtraTabPage
        Me.objSplitContainerPD_ED = New DevExpress.XtraEditors.SplitContainerControl
        Me.objGridControlPD_ED = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_ED = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objGridControlPD_ED_BU = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_ED_BU = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objTabPD_LW = New DevExpress.XtraTab.XtraTabPage
        Me.objSplitContainerPD_LW = New DevExpress.XtraEditors.SplitContainerControl
        Me.objGridControlPD_LW = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_LW = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objGridControlPD_LW_BU = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_LW_BU = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objTabPD_ST = New DevExpress.XtraTab.XtraTabPage
        Me.objSplitContainerPD_ST = New DevExpress.XtraEditors.SplitContainerControl
        Me.objGridControlPD_ST = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_ST = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objGridControlPD_ST_BU = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_ST_BU = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmdPDDel1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPDAdd1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPDReset1 = New DevExpress.XtraEditors.SimpleButton
        Me.pgCalcRechenweg = New DevExpress.XtraTab.XtraTabPage
        Me.cmdPrintRechenweg = New DevExpress.XtraEditors.SimpleButton
        Me.grpRechenwegBU = New Tarifrechner.genGroupBox
        Me.GenLabelEUR162 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR163 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR164 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR165 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR166 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR157 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR158 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR159 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR160 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR161 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR152 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR153 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR154 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR155 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR156 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR127 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR128 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR129 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR130 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR131 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR122 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR123 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR124 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR125 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR126 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR117 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR118 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR119 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR120 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR121 = New Tarifrechner.genLabelEUR
        Me.unitRechenweg_ZS8_ED_BU = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_Elem_BU = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_ST_BU = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_LW_BU = New DevExpress.XtraEditors.LabelControl
        Me.curRechenweg_ZS7a_Elem_BU = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS8_F_BU = New DevExpress.XtraEditors.LabelControl
        Me.lblRechenweg_Elem_BU = New Tarifrechner.genLabel
        Me.curRechenweg_NB_Elem_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_Elem_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_Elem_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_Elem_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_Elem_BU = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_Elem_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_19_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_18_BU = New Tarifrechner.genLabel
        Me.curRechenweg_ZS7a_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS7a_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS7a_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS7a_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_BU = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_ST_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_LW_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_ED_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_F_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_29_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_28_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_27_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_26_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_24_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_23_BU = New Tarifrechner.genLabel
        Me.curRechenweg_BB_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_F_BU = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_BS_ED_BU = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_ST_BU = New Tarifrechner.genLabel
        Me.unitRechenweg_BS_LW_BU = New Tarifrechner.genLabel
        Me.unitRechenweg_BS_ED_BU = New Tarifrechner.genLabel
        Me.bsRechenweg_BS_F_BU = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_F_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_8_BU = New Tarifrechner.genLabel
        Me.lblRechenweg_7_BU = New Tarifrechner.genLabel
        Me.curRechenweg_B_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_F_BU = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_BS_LW_BU = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_BS_ST_BU = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_BS_Elem_BU = New Tarifrechner.genNumericEdit
        Me.grpRechenweg = New Tarifrechner.genGroupBox
        Me.GenLabelEUR113 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR114 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR115 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR116 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR109 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR110 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR111 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR112 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR105 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR106 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR107 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR108 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR85 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR86 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR87 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR88 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR81 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR82 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR83 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR84 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR70 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR74 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR79 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR80 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR54 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR58 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR75 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR76 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR77 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR78 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR71 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR72 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR73 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR67 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR68 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR69 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR63 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR64 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR65 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR66 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR59 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR60 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR61 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR62 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR55 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR56 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR57 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR52 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR53 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR
        Me.unitRechenweg_ZS8_ST = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_ED = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_LW = New DevExpress.XtraEditors.LabelControl
        Me.unitRechenweg_ZS8_F = New DevExpress.XtraEditors.LabelControl
        Me.lblStaffelMindestbeitrag = New DevExpress.XtraEditors.LabelControl
        Me.curRechenweg_B_ED_StaffelMB = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_LW_StaffelMB = New Tarifrechner.genNumericEdit
        Me.curRechenweg_346_ST = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_16c = New Tarifrechner.genLabel
        Me.curRechenweg_346_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_346_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_346_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_345_ST = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_16b = New Tarifrechner.genLabel
        Me.curRechenweg_345_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_345_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_345_F = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_ZS0_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl30 = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS0_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl31 = New Tarifrechner.genLabel
        Me.LabelControl32 = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS0_ED = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_314_ST = New Tarifrechner.genNumericEdit
        Me.LabelControl34 = New Tarifrechner.genLabel
        Me.bsRechenweg_314_LW = New Tarifrechner.genNumericEdit
        Me.LabelControl35 = New Tarifrechner.genLabel
        Me.LabelControl36 = New Tarifrechner.genLabel
        Me.bsRechenweg_314_ED = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_1c = New Tarifrechner.genLabel
        Me.curRechenweg_BB = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_1b = New Tarifrechner.genLabel
        Me.curRechenweg_NB = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_BS_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_BS_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_LW = New Tarifrechner.genLabel
        Me.bsRechenweg_BS_ED = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_BS_F = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_35_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_BS_F = New Tarifrechner.genLabel
        Me.unitRechenweg_35_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_35_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_35_LW = New Tarifrechner.genLabel
        Me.bsRechenweg_35_ED = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_35_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_35_F = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_ZS2_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_35_F = New Tarifrechner.genLabel
        Me.unitRechenweg_ZS2_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS2_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS2_LW = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS2_ED = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS2_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_323_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_323_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_323_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_323_LW = New Tarifrechner.genLabel
        Me.bsRechenweg_323_ED = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_323_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS1_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS1_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS1_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS1_LW = New Tarifrechner.genLabel
        Me.unitRechenweg_ZS1_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_ZS1_ED = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_ZS1_F = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_33_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_ZS1_F = New Tarifrechner.genLabel
        Me.unitRechenweg_33_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_33_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_33_LW = New Tarifrechner.genLabel
        Me.unitRechenweg_33_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_33_ED = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_33_F = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_ST = New Tarifrechner.genLabel
        Me.unitRechenweg_33_F = New Tarifrechner.genLabel
        Me.lblRechenweg_LW = New Tarifrechner.genLabel
        Me.lblRechenweg_ED = New Tarifrechner.genLabel
        Me.lblRechenweg_F = New Tarifrechner.genLabel
        Me.bsRechenweg_22_ST = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_22_ST = New Tarifrechner.genLabel
        Me.bsRechenweg_22_LW = New Tarifrechner.genNumericEdit
        Me.unitRechenweg_22_LW = New Tarifrechner.genLabel
        Me.unitRechenweg_22_ED = New Tarifrechner.genLabel
        Me.bsRechenweg_22_ED = New Tarifrechner.genNumericEdit
        Me.bsRechenweg_22_F = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_29 = New Tarifrechner.genLabel
        Me.unitRechenweg_22_F = New Tarifrechner.genLabel
        Me.lblRechenweg_28 = New Tarifrechner.genLabel
        Me.lblRechenweg_27 = New Tarifrechner.genLabel
        Me.lblRechenweg_24 = New Tarifrechner.genLabel
        Me.lblRechenweg_26 = New Tarifrechner.genLabel
        Me.lblRechenweg_13 = New Tarifrechner.genLabel
        Me.lblRechenweg_23 = New Tarifrechner.genLabel
        Me.lblRechenweg_19 = New Tarifrechner.genLabel
        Me.lblRechenweg_18 = New Tarifrechner.genLabel
        Me.lblRechenweg_17 = New Tarifrechner.genLabel
        Me.lblRechenweg_16 = New Tarifrechner.genLabel
        Me.lblRechenweg_15 = New Tarifrechner.genLabel
        Me.lblRechenweg_14 = New Tarifrechner.genLabel
        Me.lblRechenweg_12 = New Tarifrechner.genLabel
        Me.lblRechenweg_11 = New Tarifrechner.genLabel
        Me.lblRechenweg_8 = New Tarifrechner.genLabel
        Me.lblRechenweg_7 = New Tarifrechner.genLabel
        Me.lblRechenweg_6 = New Tarifrechner.genLabel
        Me.lblRechenweg_5 = New Tarifrechner.genLabel
        Me.lblRechenweg_4 = New Tarifrechner.genLabel
        Me.lblRechenweg_3 = New Tarifrechner.genLabel
        Me.lblRechenweg_2 = New Tarifrechner.genLabel
        Me.curRechenweg_BB_ST = New Tarifrechner.genNumericEdit
        Me.lblRechenweg_1 = New Tarifrechner.genLabel
        Me.curRechenweg_VS_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS6_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_324_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_ST = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS6_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS5_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_344_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_343_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_342_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_341_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS4_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_324_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS6_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS5_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_344_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_343_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_342_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_341_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS4_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_324_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg_BB_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_VS_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS8_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_NB_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_DN_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_SN_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS6_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_38_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_ZS5_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_342_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_341_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg_B_F = New Tarifrechner.genNumericEdit
        Me.grpRechenweg3 = New Tarifrechner.genGroupBox
        Me.GenLabelEUR46 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR47 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR48 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR49 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR50 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR51 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR45 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.curRechenweg3_VS_GS = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_WeTerrorBU = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_FE_WeTerrorBU = New Tarifrechner.genNumericEdit
        Me.lblRechenweg3_NB_FE_WeTerrorBU = New Tarifrechner.genLabel
        Me.curRechenweg3_NB_WeTerror = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_FE_WeTerror = New Tarifrechner.genNumericEdit
        Me.lblRechenweg3_NB_FE_WeTerror = New Tarifrechner.genLabel
        Me.LabelControl29 = New Tarifrechner.genLabel
        Me.curRechenweg3_VS_GL = New Tarifrechner.genNumericEdit
        Me.LabelControl28 = New Tarifrechner.genLabel
        Me.curRechenweg3_NB_GL_Min = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_BB_GL = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_GL = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_BU = New Tarifrechner.genNumericEdit
        Me.lblRechenweg3_BU = New Tarifrechner.genLabel
        Me.curRechenweg3_NB_ST_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_LW_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_ED_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_F_BU = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_Min = New Tarifrechner.genNumericEdit
        Me.lblRechenweg3_Min = New Tarifrechner.genLabel
        Me.curRechenweg3_NB_ST_Min = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_LW_Min = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_ED_Min = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_F_Min = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_VS_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_LW = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_BB_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_VS_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_ED = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_BB_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_VS_F = New Tarifrechner.genNumericEdit
        Me.curRechenweg3_NB_F = New Tarifrechner.genNumericEdit
        Me.pgCalcBeitragstableau = New DevExpress.XtraTab.XtraTabPage
        Me.objBeitragsberechnung = New Tarifrechner.panelBeitragstableau
        Me.grpCalcJahresbeiträge = New Tarifrechner.genGroupBox
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.suffixBruttoBeitragBHV = New Tarifrechner.genLabelEUR
        Me.lblJBB_ST = New Tarifrechner.genLabel
        Me.lblJBB_LW = New Tarifrechner.genLabel
        Me.curJBB_ED = New Tarifrechner.genNumericEdit
        Me.curJBB_ST = New Tarifrechner.genNumericEdit
        Me.lblJBB_ED = New Tarifrechner.genLabel
        Me.curJBB_LW = New Tarifrechner.genNumericEdit
        Me.lblJBB_F = New Tarifrechner.genLabel
        Me.curJBB_F = New Tarifrechner.genNumericEdit
        Me.lblJBB_GS = New Tarifrechner.genLabel
        Me.curJBB_GS = New Tarifrechner.genNumericEdit
        Me.grpTarifierungsmerkmale = New Tarifrechner.genGroupBox
        Me.txtBANR = New Tarifrechner.genTextEdit
        Me.lblBANR = New Tarifrechner.genLabel
        Me.cmbHauptwagnis = New DevExpress.XtraEditors.LookUpEdit
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.chkCalc_FE = New Tarifrechner.genCheckEdit
        Me.chkCalc_EDLWST = New Tarifrechner.genCheckEdit
        Me.lblCalcRisikoPLZ = New Tarifrechner.genLabel
        Me.cmbRKZ = New Tarifrechner.genTextEdit
        Me.txtRisikozone = New Tarifrechner.genTextEdit
        Me.lblRisikozone = New Tarifrechner.genLabel
        Me.lblSicherheitsklasse = New Tarifrechner.genLabel
        Me.lblBetriebsart = New Tarifrechner.genLabel
        Me.txtSicherheitsklasse = New Tarifrechner.genTextEdit
        Me.lblRKZ = New Tarifrechner.genLabel
        Me.lblRisikogruppe = New Tarifrechner.genLabel
        Me.txtCalcRisikoPLZ = New Tarifrechner.genTextEdit
        Me.txtRisikogruppe = New Tarifrechner.genTextEdit
        Me.pgAntragssteller = New DevExpress.XtraTab.XtraTabPage
        Me.objInteressent = New Tarifrechner.ucInteressent
        Me.pgBetrieb = New DevExpress.XtraTab.XtraTabPage
        Me.objAllgemeineFragen = New Tarifrechner.panelVersicherungsumfangBetrieb
        Me.pgVorversicherung = New DevExpress.XtraTab.XtraTabPage
        Me.objVorversicherungenVorschaeden = New Tarifrechner.ucVorversicherungenVorschaeden
        Me.pgFrageboegen = New DevExpress.XtraTab.XtraTabPage
        Me.objTabControlFragen = New DevExpress.XtraTab.XtraTabControl
        Me.pgFragenA = New DevExpress.XtraTab.XtraTabPage
        Me.objGewerbeFragebogenFE = New Tarifrechner.panelFragebogenFE
    End Sub

End Class
