Partial Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht zulässig.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelFragebogenED))
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.grpFragebogenB_ED = New genGroupBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.info01Versicherungsumfang = New System.Windows.Forms.PictureBox
        Me.GenLabel6 = New genLabel
        Me.GenLabel5 = New genLabel
        Me.GenLabel4 = New genLabel
        Me.GenLabel3 = New genLabel
        Me.GenLabel2 = New genLabel
        Me.GenLabel1 = New genLabel
        Me.sufVertragsbeginn = New genLabel
        Me.lblEMA_A = New genLabel
        Me.lblEMAnichtvorhanden = New genLabel
        Me.txtFB_FrageB1_1 = New genComboBox
        Me.lblEMAerforderlich = New genLabel
        Me.txtFB_FrageB4 = New genTextEdit
        Me.lblFB_FrageB4 = New genLabel
        Me.txtFB_FrageB7 = New genTextEdit
        Me.lblFB_FrageB7 = New genLabel
        Me.txtFB_FrageB6 = New genTextEdit
        Me.lblFB_FrageB6 = New genLabel
        Me.txtFB_FrageB5 = New genTextEdit
        Me.lblFB_FrageB5 = New genLabel
        Me.txtFB_FrageB13_1 = New genTextEdit
        Me.lblFB_FrageB13_1 = New genLabel
        Me.optFB_FrageB13 = New genOptionBox
        Me.lblFB_FrageB13 = New genLabel
        Me.txtFB_FrageB12_3 = New genTextEdit
        Me.lblFB_FrageB12_3 = New genLabel
        Me.txtFB_FrageB12_2 = New genTextEdit
        Me.lblFB_FrageB12_2 = New genLabel
        Me.txtFB_FrageB12_1 = New genTextEdit
        Me.lblFB_FrageB12_1 = New genLabel
        Me.lblFB_FrageB12 = New genLabel
        Me.txtFB_FrageB11_1 = New genTextEdit
        Me.lblFB_FrageB11_1 = New genLabel
        Me.optFB_FrageB11 = New genOptionBox
        Me.lblFB_FrageB11 = New genLabel
        Me.txtFB_FrageB10_1 = New genTextEdit
        Me.lblFB_FrageB10_1 = New genLabel
        Me.optFB_FrageB10 = New genOptionBox
        Me.lblFB_FrageB10 = New genLabel
        Me.txtFB_FrageB9 = New genTextEdit
        Me.lblFB_FrageB9 = New genLabel
        Me.txtFB_FrageB8 = New genTextEdit
        Me.lblFB_FrageB8 = New genLabel
        Me.txtFB_FrageB2_1 = New genTextEdit
        Me.lblFB_FrageB2_1 = New genLabel
        Me.txtFB_FrageB3_2_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB3_2_1 = New genLabel
        Me.lblFB_FrageB3_2 = New genLabel
        Me.optFB_FrageB3_2 = New genOptionBox
        Me.txtFB_FrageB3_1_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB3_1_1 = New genLabel
        Me.lblFB_FrageB3_1 = New genLabel
        Me.optFB_FrageB3_1 = New genOptionBox
        Me.optFB_FrageB3 = New genOptionBox
        Me.lblFB_FrageB3 = New genLabel
        Me.txtFB_FrageB2_3_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB2_3_1 = New genLabel
        Me.lblFB_FrageB2_3 = New genLabel
        Me.optFB_FrageB2_3 = New genOptionBox
        Me.txtFB_FrageB2_2_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB2_2_1 = New genLabel
        Me.lblFB_FrageB2_2 = New genLabel
        Me.optFB_FrageB2_2 = New genOptionBox
        Me.optFB_FrageB2 = New genOptionBox
        Me.lblFB_FrageB2 = New genLabel
        Me.txtFB_FrageB1_4_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB1_4_1 = New genLabel
        Me.lblFB_FrageB1_4 = New genLabel
        Me.optFB_FrageB1_4 = New genOptionBox
        Me.txtFB_FrageB1_3_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB1_3_1 = New genLabel
        Me.lblFB_FrageB1_3 = New genLabel
        Me.optFB_FrageB1_3 = New genOptionBox
        Me.txtFB_FrageB1_2_1 = New DevExpress.XtraEditors.DateEdit
        Me.lblFB_FrageB1_2_1 = New genLabel
        Me.lblFB_FrageB1_2 = New genLabel
        Me.optFB_FrageB1_2 = New genOptionBox
        Me.lblFB_FrageB1_1 = New genLabel
        Me.optFB_FrageB1 = New genOptionBox
        Me.lblFB_FrageB1 = New genLabel
        Me.grpED_Kellerfenster = New genGroupBox
        Me.lblED4_2_1 = New genLabel
        Me.lblED4_2_2 = New genLabel
        Me.optED4_2_SK = New genOptionBox
        Me.txtED4_2_Lage = New genTextEdit
        Me.txtED4_2_Anz = New genTextEdit
        Me.lblED4_1_2 = New genLabel
        Me.lblED4_1_1 = New genLabel
        Me.optED4_1_SK = New genOptionBox
        Me.txtED4_1_Lage = New genTextEdit
        Me.txtED4_1_Anz = New genTextEdit
        Me.lblED4BezeichnungLageplan = New genLabel
        Me.lblED4Anzahl = New genLabel
        Me.lblED4SKerfuellt = New genLabel
        Me.lblED4Lageplan = New genLabel
        Me.lblED4Anforderungen = New genLabel
        Me.lblED4Sicherungsobjekt = New genLabel
        Me.txtED4AnzahlGesamt = New genTextEdit
        Me.lblED4AnzahlGesamt = New genLabel
        Me.grpED_Dachfenster = New genGroupBox
        Me.lblED5_2_1 = New genLabel
        Me.lblED5_2_2 = New genLabel
        Me.optED5_2_SK = New genOptionBox
        Me.txtED5_2_Lage = New genTextEdit
        Me.txtED5_2_Anz = New genTextEdit
        Me.lblED5_1_2 = New genLabel
        Me.lblED5_1_1 = New genLabel
        Me.optED5_1_SK = New genOptionBox
        Me.txtED5_1_Lage = New genTextEdit
        Me.txtED5_1_Anz = New genTextEdit
        Me.lblED5BezeichnungLageplan = New genLabel
        Me.lblED5Anzahl = New genLabel
        Me.lblED5SKerfuellt = New genLabel
        Me.lblED5Lageplan = New genLabel
        Me.lblED5Anforderungen = New genLabel
        Me.lblED5Sicherungsobjekt = New genLabel
        Me.txtED5AnzahlGesamt = New genTextEdit
        Me.lblED5AnzahlGesamt = New genLabel
        Me.grpED_Tueren = New genGroupBox
        Me.lblED1_2_2 = New genLabel
        Me.lblED1_4_2 = New genLabel
        Me.lblED1_10_2 = New genLabel
        Me.optED1_10_SK = New genOptionBox
        Me.txtED1_10_Lage = New genTextEdit
        Me.txtED1_10_Anz = New genTextEdit
        Me.optED1_4_SK = New genOptionBox
        Me.txtED1_4_Lage = New genTextEdit
        Me.txtED1_4_Anz = New genTextEdit
        Me.lblED1_1_2 = New genLabel
        Me.optED1_2_SK = New genOptionBox
        Me.txtED1_2_Lage = New genTextEdit
        Me.txtED1_2_Anz = New genTextEdit
        Me.optED1_1_SK = New genOptionBox
        Me.txtED1_1_Lage = New genTextEdit
        Me.lblED1_1_1 = New genLabel
        Me.txtED1_1_Anz = New genTextEdit
        Me.lblED1_11_1 = New genLabel
        Me.lblED1_12_1 = New genLabel
        Me.lblED1_12_2 = New genLabel
        Me.optED1_12_SK = New genOptionBox
        Me.txtED1_12_Lage = New genTextEdit
        Me.txtED1_12_Anz = New genTextEdit
        Me.lblED1_8_2 = New genLabel
        Me.lblED1_11_2 = New genLabel
        Me.optED1_11_SK = New genOptionBox
        Me.txtED1_11_Lage = New genTextEdit
        Me.txtED1_11_Anz = New genTextEdit
        Me.lblED1_9_1 = New genLabel
        Me.lblED1_9_2 = New genLabel
        Me.optED1_9_SK = New genOptionBox
        Me.txtED1_9_Lage = New genTextEdit
        Me.txtED1_9_Anz = New genTextEdit
        Me.lblED1_8_1 = New genLabel
        Me.lblED1_7_1 = New genLabel
        Me.optED1_8_SK = New genOptionBox
        Me.txtED1_8_Lage = New genTextEdit
        Me.txtED1_8_Anz = New genTextEdit
        Me.lblED1_7_2 = New genLabel
        Me.optED1_7_SK = New genOptionBox
        Me.txtED1_7_Lage = New genTextEdit
        Me.txtED1_7_Anz = New genTextEdit
        Me.lblED1_6_1 = New genLabel
        Me.lblED1_6_2 = New genLabel
        Me.optED1_6_SK = New genOptionBox
        Me.txtED1_6_Lage = New genTextEdit
        Me.txtED1_6_Anz = New genTextEdit
        Me.lblED1_5_2 = New genLabel
        Me.optED1_5_SK = New genOptionBox
        Me.txtED1_5_Lage = New genTextEdit
        Me.txtED1_5_Anz = New genTextEdit
        Me.optED1_3_SK = New genOptionBox
        Me.lblED1_3_2 = New genLabel
        Me.lblED1BezeichnungLageplan = New genLabel
        Me.txtED1_3_Lage = New genTextEdit
        Me.txtED1_3_Anz = New genTextEdit
        Me.lblED1SKerfuellt = New genLabel
        Me.lblED1Anzahl = New genLabel
        Me.lblED1Lageplan = New genLabel
        Me.lblED1Sicherungsobjekt = New genLabel
        Me.txtED1AnzahlGesamt = New genTextEdit
        Me.lblED1Anforderungen = New genLabel
        Me.lblED1AnzahlGesamt = New genLabel
        Me.grpED_Tore = New genGroupBox
        Me.lblED2_3_2 = New genLabel
        Me.lblED2_3_1 = New genLabel
        Me.lblED2_2_2 = New genLabel
        Me.optED2_3_SK = New genOptionBox
        Me.txtED2_3_Lage = New genTextEdit
        Me.txtED2_3_Anz = New genTextEdit
        Me.optED2_2_SK = New genOptionBox
        Me.txtED2_2_Lage = New genTextEdit
        Me.txtED2_2_Anz = New genTextEdit
        Me.lblED2_4_1 = New genLabel
        Me.lblED2_7_1 = New genLabel
        Me.lblED2_6_1 = New genLabel
        Me.lblED2_7_2 = New genLabel
        Me.optED2_7_SK = New genOptionBox
        Me.txtED2_7_Lage = New genTextEdit
        Me.txtED2_7_Anz = New genTextEdit
        Me.lblED2_5_1 = New genLabel
        Me.lblED2_6_2 = New genLabel
        Me.optED2_6_SK = New genOptionBox
        Me.txtED2_6_Lage = New genTextEdit
        Me.txtED2_6_Anz = New genTextEdit
        Me.lblED2_1_2 = New genLabel
        Me.lblED2_5_2 = New genLabel
        Me.optED2_5_SK = New genOptionBox
        Me.txtED2_5_Lage = New genTextEdit
        Me.txtED2_5_Anz = New genTextEdit
        Me.lblED2_4_2 = New genLabel
        Me.optED2_4_SK = New genOptionBox
        Me.txtED2_4_Lage = New genTextEdit
        Me.txtED2_4_Anz = New genTextEdit
        Me.lblED2_1_1 = New genLabel
        Me.optED2_1_SK = New genOptionBox
        Me.txtED2_1_Lage = New genTextEdit
        Me.txtED2_1_Anz = New genTextEdit
        Me.lblED2BezeichnungLageplan = New genLabel
        Me.lblED2Anzahl = New genLabel
        Me.lblED2SKerfuellt = New genLabel
        Me.lblED2Lageplan = New genLabel
        Me.lblED2Anforderungen = New genLabel
        Me.lblED2Sicherungsobjekt = New genLabel
        Me.txtED2AnzahlGesamt = New genTextEdit
        Me.lblED2AnzahlGesamt = New genLabel
        Me.grpED_Schaufenster = New genGroupBox
        Me.lblED3_5_1 = New genLabel
        Me.lblED3_5_2 = New genLabel
        Me.optED3_5_SK = New genOptionBox
        Me.txtED3_5_Lage = New genTextEdit
        Me.txtED3_5_Anz = New genTextEdit
        Me.lblED3_2_2 = New genLabel
        Me.optED3_2_SK = New genOptionBox
        Me.txtED3_2_Lage = New genTextEdit
        Me.txtED3_2_Anz = New genTextEdit
        Me.lblED3_3_1 = New genLabel
        Me.lblED3_4_1 = New genLabel
        Me.lblED3_4_2 = New genLabel
        Me.optED3_4_SK = New genOptionBox
        Me.txtED3_4_Lage = New genTextEdit
        Me.txtED3_4_Anz = New genTextEdit
        Me.lblED3_3_2 = New genLabel
        Me.optED3_3_SK = New genOptionBox
        Me.txtED3_3_Lage = New genTextEdit
        Me.txtED3_3_Anz = New genTextEdit
        Me.lblED3_1_2 = New genLabel
        Me.lblED3_1_1 = New genLabel
        Me.optED3_1_SK = New genOptionBox
        Me.txtED3_1_Lage = New genTextEdit
        Me.txtED3_1_Anz = New genTextEdit
        Me.lblED3BezeichnungLageplan = New genLabel
        Me.lblED3Anzahl = New genLabel
        Me.lblED3SKerfuellt = New genLabel
        Me.lblED3Lageplan = New genLabel
        Me.lblED3Anforderungen = New genLabel
        Me.lblED3Sicherungsobjekt = New genLabel
        Me.txtED3AnzahlGesamt = New genTextEdit
        Me.lblED3AnzahlGesamt = New genLabel
        Me.grpED_Anderefenster = New genGroupBox
        Me.lblED6_5_1 = New genLabel
        Me.lblED6_5_2 = New genLabel
        Me.optED6_5_SK = New genOptionBox
        Me.txtED6_5_Lage = New genTextEdit
        Me.txtED6_5_Anz = New genTextEdit
        Me.lblED6_2_2 = New genLabel
        Me.optED6_2_SK = New genOptionBox
        Me.txtED6_2_Lage = New genTextEdit
        Me.txtED6_2_Anz = New genTextEdit
        Me.lblED6_3_1 = New genLabel
        Me.lblED6_4_1 = New genLabel
        Me.lblED6_4_2 = New genLabel
        Me.optED6_4_SK = New genOptionBox
        Me.txtED6_4_Lage = New genTextEdit
        Me.txtED6_4_Anz = New genTextEdit
        Me.lblED6_3_2 = New genLabel
        Me.optED6_3_SK = New genOptionBox
        Me.txtED6_3_Lage = New genTextEdit
        Me.txtED6_3_Anz = New genTextEdit
        Me.lblED6_1_2 = New genLabel
        Me.lblED6_1_1 = New genLabel
        Me.optED6_1_SK = New genOptionBox
        Me.txtED6_1_Lage = New genTextEdit
        Me.txtED6_1_Anz = New genTextEdit
        Me.lblED6BezeichnungLageplan = New genLabel
        Me.lblED6Anzahl = New genLabel
        Me.lblED6SKerfuellt = New genLabel
        Me.lblED6Lageplan = New genLabel
        Me.lblED6Anforderungen = New genLabel
        Me.lblED6Sicherungsobjekt = New genLabel
        Me.txtED6AnzahlGesamt = New genTextEdit
        Me.lblED6AnzahlGesamt = New genLabel
        Me.grpED_Lichtkuppeln = New genGroupBox
        Me.lblED7_1_2 = New genLabel
        Me.optED7_1_SK = New genOptionBox
        Me.txtED7_1_Lage = New genTextEdit
        Me.txtED7_1_Anz = New genTextEdit
        Me.lblED7BezeichnungLageplan = New genLabel
        Me.lblED7Anzahl = New genLabel
        Me.lblED7SKerfuellt = New genLabel
        Me.lblED7Lageplan = New genLabel
        Me.lblED7Anforderungen = New genLabel
        Me.lblED7Sicherungsobjekt = New genLabel
        Me.txtED7AnzahlGesamt = New genTextEdit
        Me.lblED7AnzahlGesamt = New genLabel
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grpFragebogenB_ED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFragebogenB_ED.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB13_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB12_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB12_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB12_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB11_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB10_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB3_2_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB3_2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB3_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB3_1_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB3_1_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB2_3_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB2_3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB2_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB2_2_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB2_2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB2_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_4_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_4_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB1_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_3_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_3_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB1_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_2_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFB_FrageB1_2_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB1_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFB_FrageB1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Kellerfenster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Kellerfenster.SuspendLayout()
        CType(Me.optED4_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED4_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED4_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED4_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED4_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED4_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED4AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Dachfenster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Dachfenster.SuspendLayout()
        CType(Me.optED5_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED5_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED5_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED5_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED5_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED5_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED5AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Tueren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Tueren.SuspendLayout()
        CType(Me.optED1_10_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_10_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_10_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_4_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_4_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_4_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_12_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_12_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_12_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_11_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_11_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_11_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_9_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_9_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_9_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_8_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_8_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_8_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_7_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_7_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_7_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_6_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_6_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_6_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_5_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_5_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_5_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED1_3_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_3_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1_3_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED1AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Tore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Tore.SuspendLayout()
        CType(Me.optED2_3_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_3_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_3_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_7_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_7_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_7_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_6_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_6_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_6_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_5_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_5_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_5_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_4_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_4_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_4_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED2_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED2AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Schaufenster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Schaufenster.SuspendLayout()
        CType(Me.optED3_5_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_5_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_5_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED3_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED3_4_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_4_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_4_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED3_3_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_3_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_3_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED3_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED3AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Anderefenster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Anderefenster.SuspendLayout()
        CType(Me.optED6_5_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_5_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_5_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED6_2_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_2_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_2_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED6_4_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_4_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_4_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED6_3_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_3_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_3_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optED6_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED6AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpED_Lichtkuppeln, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpED_Lichtkuppeln.SuspendLayout()
        CType(Me.optED7_1_SK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED7_1_Lage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED7_1_Anz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtED7AnzahlGesamt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFragebogenB_ED
        '
        Me.grpFragebogenB_ED.AktivesPanel = False
        Me.grpFragebogenB_ED.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpFragebogenB_ED.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpFragebogenB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenB_ED.Appearance.Options.UseBackColor = True
        Me.grpFragebogenB_ED.Appearance.Options.UseBorderColor = True
        Me.grpFragebogenB_ED.Appearance.Options.UseFont = True
        Me.grpFragebogenB_ED.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFragebogenB_ED.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpFragebogenB_ED.AppearanceCaption.Options.UseFont = True
        Me.grpFragebogenB_ED.AppearanceCaption.Options.UseForeColor = True
        Me.grpFragebogenB_ED.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFragebogenB_ED.Controls.Add(Me.PictureBox8)
        Me.grpFragebogenB_ED.Controls.Add(Me.PictureBox7)
        Me.grpFragebogenB_ED.Controls.Add(Me.PictureBox6)
        Me.grpFragebogenB_ED.Controls.Add(Me.PictureBox5)
        Me.grpFragebogenB_ED.Controls.Add(Me.info01Versicherungsumfang)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel6)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel5)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel4)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel3)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel2)
        Me.grpFragebogenB_ED.Controls.Add(Me.GenLabel1)
        Me.grpFragebogenB_ED.Controls.Add(Me.sufVertragsbeginn)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblEMA_A)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblEMAnichtvorhanden)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB1_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblEMAerforderlich)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB4)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB4)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB7)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB7)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB6)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB6)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB5)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB5)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB13_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB13_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB13)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB13)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB12_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB12_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB12_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB12_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB12_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB12_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB12)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB11_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB11_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB11)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB11)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB10_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB10_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB10)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB10)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB9)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB9)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB8)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB8)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB3_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB3_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB3_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB3_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB3_1_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB3_1_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB3)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB3)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB2_3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2_3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB2_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB2_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB2_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB2)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB2)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB1_4_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_4_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_4)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB1_4)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB1_3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_3_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB1_3)
        Me.grpFragebogenB_ED.Controls.Add(Me.txtFB_FrageB1_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_2_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB1_2)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1_1)
        Me.grpFragebogenB_ED.Controls.Add(Me.optFB_FrageB1)
        Me.grpFragebogenB_ED.Controls.Add(Me.lblFB_FrageB1)
        Me.grpFragebogenB_ED.Label = "Fragen zur Einbruchdiebstahlversicherung"
        Me.grpFragebogenB_ED.Location = New System.Drawing.Point(0, 0)
        Me.grpFragebogenB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFragebogenB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFragebogenB_ED.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFragebogenB_ED.Name = "grpFragebogenB_ED"
        Me.grpFragebogenB_ED.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFragebogenB_ED.Size = New System.Drawing.Size(944, 1217)
        Me.grpFragebogenB_ED.TabIndex = 0
        Me.grpFragebogenB_ED.UseDisabledStatePainter = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(443, 543)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        SuperToolTip26.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem31.Text = "VdS 261"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Ergänzende Angaben zur Einbruchdiebstahl-Versicherung, Sicherheitsgrad von Wertsc" & _
            "hutzschränken"
        SuperToolTip26.Items.Add(ToolTipTitleItem31)
        SuperToolTip26.Items.Add(ToolTipItem32)
        Me.objToolTipController.SetSuperTip(Me.PictureBox8, SuperToolTip26)
        Me.PictureBox8.TabIndex = 119
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(432, 161)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        SuperToolTip27.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem33.Text = "Alarmdienst- und Interventionsattest VdS 2529"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip27.Items.Add(ToolTipTitleItem33)
        SuperToolTip27.Items.Add(ToolTipItem34)
        Me.objToolTipController.SetSuperTip(Me.PictureBox7, SuperToolTip27)
        Me.PictureBox7.TabIndex = 118
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(348, 95)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 14)
        SuperToolTip28.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem35.Text = "VdS-Installationsattest (Form VdS 2170) - Voraussetzungen für die Anerkennung der" & _
            " EMA durch den Versicherer"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = resources.GetString("ToolTipItem3.Text")
        SuperToolTip28.Items.Add(ToolTipTitleItem35)
        SuperToolTip28.Items.Add(ToolTipItem36)
        Me.objToolTipController.SetSuperTip(Me.PictureBox6, SuperToolTip28)
        Me.PictureBox6.TabIndex = 117
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(194, 63)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        SuperToolTip29.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem37.Text = "Klassifizierung von VdS-Einbruchmeldeanlagen"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = resources.GetString("ToolTipItem4.Text")
        SuperToolTip29.Items.Add(ToolTipTitleItem37)
        SuperToolTip29.Items.Add(ToolTipItem38)
        Me.objToolTipController.SetSuperTip(Me.PictureBox5, SuperToolTip29)
        Me.PictureBox5.TabIndex = 116
        Me.PictureBox5.TabStop = False
        '
        'info01Versicherungsumfang
        '
        Me.info01Versicherungsumfang.Image = CType(resources.GetObject("info01Versicherungsumfang.Image"), System.Drawing.Image)
        Me.info01Versicherungsumfang.Location = New System.Drawing.Point(407, 31)
        Me.info01Versicherungsumfang.Margin = New System.Windows.Forms.Padding(0)
        Me.info01Versicherungsumfang.Name = "info01Versicherungsumfang"
        Me.info01Versicherungsumfang.Size = New System.Drawing.Size(14, 14)
        SuperToolTip30.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem39.Text = "VdS-anerkannte Einbruchmeldeanlagen"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = resources.GetString("ToolTipItem5.Text")
        SuperToolTip30.Items.Add(ToolTipTitleItem39)
        SuperToolTip30.Items.Add(ToolTipItem40)
        Me.objToolTipController.SetSuperTip(Me.info01Versicherungsumfang, SuperToolTip30)
        Me.info01Versicherungsumfang.TabIndex = 115
        Me.info01Versicherungsumfang.TabStop = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(573, 647)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel6.TabIndex = 114
        Me.GenLabel6.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(574, 575)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel5.TabIndex = 113
        Me.GenLabel5.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(574, 480)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(72, 16)
        Me.GenLabel4.TabIndex = 112
        Me.GenLabel4.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(574, 416)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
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
    End Sub
End Class
