Partial Class panelGebäudePauschaldeklaration
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudePauschaldeklaration))
        Me.grp04ZusGefahren = New genGroupBox
        Me.infoCalc_Opt3_Elementar = New System.Windows.Forms.PictureBox
        Me.infoCalc_Opt2_Fahrzeuganprall = New System.Windows.Forms.PictureBox
        Me.lblCalcGefahren_Zuschlag6 = New genLabel
        Me.GenLabel7 = New genLabel
        Me.infoCalc_Opt1_Unruhen = New System.Windows.Forms.PictureBox
        Me.GenLabel8 = New genLabel
        Me.unitCalc_Elementar_F = New genLabel
        Me.bsCalc_Elementar_ST = New genNumericEdit
        Me.unitCalc_Fahrzeuganprall_F = New genLabel
        Me.bsCalc_Fahrzeuganprall_F = New genNumericEdit
        Me.chkCalc_Opt3_Elementar = New genCheckEdit
        Me.unitCalc_Unruhen_F = New genLabel
        Me.bsCalc_Unruhen_F = New genNumericEdit
        Me.chkCalc_Opt2_Fahrzeuganprall = New genCheckEdit
        Me.chkCalc_Opt1_Unruhen = New genCheckEdit
        Me.grp01Silo = New genGroupBox
        Me.GenLabel6 = New genLabel
        Me.GenLabel10 = New genLabel
        Me.bsSiloLW = New genNumericEdit
        Me.GenLabel2 = New genLabel
        Me.GenLabel3 = New genLabel
        Me.GenLabel4 = New genLabel
        Me.GenLabel5 = New genLabel
        Me.bsSiloST = New genNumericEdit
        Me.GenLabel9 = New genLabel
        Me.bsSiloFE = New genNumericEdit
        Me.chkSiloPD = New genCheckEdit
        Me.grp07BesEinschlüsse = New genGroupBox
        Me.GenLabel1 = New genLabel
        Me.GenLabelEUR30 = New genLabelEUR
        Me.GenLabelEUR29 = New genLabelEUR
        Me.infoCalc344 = New System.Windows.Forms.PictureBox
        Me.lblCalc344_VSU = New genLabel
        Me.lblCalc344 = New genLabel
        Me.infoCalc343 = New System.Windows.Forms.PictureBox
        Me.curCalc344_VSU = New genNumericEdit
        Me.unitCalc344_LW = New genLabel
        Me.lblCalc343_VSU = New genLabel
        Me.lblCalc343 = New genLabel
        Me.bsCalc344_LW = New genNumericEdit
        Me.chkCalc344_LW = New genCheckEdit
        Me.bsCalc343_LW = New genNumericEdit
        Me.curCalc343_VSU = New genNumericEdit
        Me.chkCalc343_LW = New genCheckEdit
        Me.unitCalc343_LW = New genLabel
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmdPDDel1 = New DevExpress.XtraEditors.SimpleButton
        Me.tabPD = New DevExpress.XtraTab.XtraTabControl
        Me.objTabPD_F = New DevExpress.XtraTab.XtraTabPage
        Me.objGridControlPD_F = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_F = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objTabPD_LW = New DevExpress.XtraTab.XtraTabPage
        Me.objGridControlPD_LW = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_LW = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.objTabPD_ST = New DevExpress.XtraTab.XtraTabPage
        Me.objGridControlPD_ST = New DevExpress.XtraGrid.GridControl
        Me.objGridViewPD_ST = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmdPDAdd1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPDReset1 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04ZusGefahren.SuspendLayout()
        CType(Me.infoCalc_Opt3_Elementar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_Opt2_Fahrzeuganprall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_Opt1_Unruhen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Silo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Silo.SuspendLayout()
        CType(Me.bsSiloLW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSiloST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSiloFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSiloPD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07BesEinschlüsse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07BesEinschlüsse.SuspendLayout()
        CType(Me.infoCalc344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabPD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPD.SuspendLayout()
        Me.objTabPD_F.SuspendLayout()
        CType(Me.objGridControlPD_F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objGridViewPD_F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabPD_LW.SuspendLayout()
        CType(Me.objGridControlPD_LW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objGridViewPD_LW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabPD_ST.SuspendLayout()
        CType(Me.objGridControlPD_ST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objGridViewPD_ST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grp04ZusGefahren
        '
        Me.grp04ZusGefahren.AktivesPanel = False
        Me.grp04ZusGefahren.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp04ZusGefahren.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp04ZusGefahren.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.Appearance.Options.UseBackColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseBorderColor = True
        Me.grp04ZusGefahren.Appearance.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04ZusGefahren.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseFont = True
        Me.grp04ZusGefahren.AppearanceCaption.Options.UseForeColor = True
        Me.grp04ZusGefahren.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04ZusGefahren.Controls.Add(Me.infoCalc_Opt3_Elementar)
        Me.grp04ZusGefahren.Controls.Add(Me.infoCalc_Opt2_Fahrzeuganprall)
        Me.grp04ZusGefahren.Controls.Add(Me.lblCalcGefahren_Zuschlag6)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel7)
        Me.grp04ZusGefahren.Controls.Add(Me.infoCalc_Opt1_Unruhen)
        Me.grp04ZusGefahren.Controls.Add(Me.GenLabel8)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Elementar_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Elementar_ST)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Fahrzeuganprall_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt3_Elementar)
        Me.grp04ZusGefahren.Controls.Add(Me.unitCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.bsCalc_Unruhen_F)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt2_Fahrzeuganprall)
        Me.grp04ZusGefahren.Controls.Add(Me.chkCalc_Opt1_Unruhen)
        Me.grp04ZusGefahren.FireScrollEventOnMouseWheel = True
        Me.grp04ZusGefahren.Label = "Zusätzlich versicherbare Gefahren (gemäß Ziffer 4.3)"
        Me.grp04ZusGefahren.Location = New System.Drawing.Point(0, 0)
        Me.grp04ZusGefahren.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04ZusGefahren.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04ZusGefahren.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Name = "grp04ZusGefahren"
        Me.grp04ZusGefahren.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04ZusGefahren.Size = New System.Drawing.Size(910, 160)
        Me.grp04ZusGefahren.TabIndex = 4
        Me.grp04ZusGefahren.UseDisabledStatePainter = False
        '
        'infoCalc_Opt3_Elementar
        '
        Me.infoCalc_Opt3_Elementar.Image = CType(resources.GetObject("infoCalc_Opt3_Elementar.Image"), System.Drawing.Image)
        Me.infoCalc_Opt3_Elementar.Location = New System.Drawing.Point(307, 121)
        Me.infoCalc_Opt3_Elementar.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_Opt3_Elementar.Name = "infoCalc_Opt3_Elementar"
        Me.infoCalc_Opt3_Elementar.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_Opt3_Elementar.TabIndex = 467
        Me.infoCalc_Opt3_Elementar.TabStop = False
        '
        'infoCalc_Opt2_Fahrzeuganprall
        '
        Me.infoCalc_Opt2_Fahrzeuganprall.Image = CType(resources.GetObject("infoCalc_Opt2_Fahrzeuganprall.Image"), System.Drawing.Image)
        Me.infoCalc_Opt2_Fahrzeuganprall.Location = New System.Drawing.Point(307, 89)
        Me.infoCalc_Opt2_Fahrzeuganprall.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_Opt2_Fahrzeuganprall.Name = "infoCalc_Opt2_Fahrzeuganprall"
        Me.infoCalc_Opt2_Fahrzeuganprall.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_Opt2_Fahrzeuganprall.TabIndex = 466
        Me.infoCalc_Opt2_Fahrzeuganprall.TabStop = False
        '
        'lblCalcGefahren_Zuschlag6
        '
        Me.lblCalcGefahren_Zuschlag6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGefahren_Zuschlag6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalcGefahren_Zuschlag6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(28, 53)
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGefahren_Zuschlag6.Name = "lblCalcGefahren_Zuschlag6"
        Me.lblCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(274, 28)
        Me.lblCalcGefahren_Zuschlag6.TabIndex = 465
        Me.lblCalcGefahren_Zuschlag6.Text = "Innere Unruhen, Streik und Aussperrung, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "böswi" & _
            "llige Beschädigung "
        '
        'GenLabel7
        '
        Me.GenLabel7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel7.Location = New System.Drawing.Point(740, 27)
        Me.GenLabel7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel7.Name = "GenLabel7"
        Me.GenLabel7.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel7.TabIndex = 463
        Me.GenLabel7.Text = "ST"
        Me.GenLabel7.ToolTip = "Sturm"
        Me.GenLabel7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'infoCalc_Opt1_Unruhen
        '
        Me.infoCalc_Opt1_Unruhen.Image = CType(resources.GetObject("infoCalc_Opt1_Unruhen.Image"), System.Drawing.Image)
        Me.infoCalc_Opt1_Unruhen.Location = New System.Drawing.Point(307, 53)
        Me.infoCalc_Opt1_Unruhen.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_Opt1_Unruhen.Name = "infoCalc_Opt1_Unruhen"
        Me.infoCalc_Opt1_Unruhen.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_Opt1_Unruhen.TabIndex = 464
        Me.infoCalc_Opt1_Unruhen.TabStop = False
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel8.Location = New System.Drawing.Point(500, 27)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel8.TabIndex = 461
        Me.GenLabel8.Text = "FE"
        Me.GenLabel8.ToolTip = "Feuer"
        Me.GenLabel8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'unitCalc_Elementar_F
        '
        Me.unitCalc_Elementar_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Elementar_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Elementar_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Elementar_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Elementar_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Elementar_F.Location = New System.Drawing.Point(804, 122)
        Me.unitCalc_Elementar_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Elementar_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Elementar_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Elementar_F.Name = "unitCalc_Elementar_F"
        Me.unitCalc_Elementar_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Elementar_F.TabIndex = 32
        Me.unitCalc_Elementar_F.Text = "‰"
        '
        'bsCalc_Elementar_ST
        '
        Me.bsCalc_Elementar_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.EditValue = ""
        Me.bsCalc_Elementar_ST.Fehlermeldung = Nothing
        Me.bsCalc_Elementar_ST.HideValueByDisabling = False
        Me.bsCalc_Elementar_ST.IsError = False
        Me.bsCalc_Elementar_ST.IsPflichtfeld = False
        Me.bsCalc_Elementar_ST.IsReadOnly = True
        Me.bsCalc_Elementar_ST.KillValueByDisabling = True
        Me.bsCalc_Elementar_ST.Location = New System.Drawing.Point(740, 117)
        Me.bsCalc_Elementar_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Elementar_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Elementar_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Elementar_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Elementar_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Elementar_ST.Name = "bsCalc_Elementar_ST"
        Me.bsCalc_Elementar_ST.NullByDisabled = True
        Me.bsCalc_Elementar_ST.NumericFormat = "n5"
        Me.bsCalc_Elementar_ST.Precision = 5
        Me.bsCalc_Elementar_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Elementar_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Elementar_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Elementar_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Elementar_ST.Properties.AutoHeight = False
        Me.bsCalc_Elementar_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Elementar_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Elementar_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Elementar_ST.Properties.ReadOnly = True
        Me.bsCalc_Elementar_ST.Round1000 = False
        Me.bsCalc_Elementar_ST.ShowErrorMsg = True
        Me.bsCalc_Elementar_ST.ShowZeroValue = False
        Me.bsCalc_Elementar_ST.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Elementar_ST.TabIndex = 31
        Me.bsCalc_Elementar_ST.TabStop = False
        '
        'unitCalc_Fahrzeuganprall_F
        '
        Me.unitCalc_Fahrzeuganprall_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Fahrzeuganprall_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Fahrzeuganprall_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Fahrzeuganprall_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(564, 90)
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Fahrzeuganprall_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Fahrzeuganprall_F.Name = "unitCalc_Fahrzeuganprall_F"
        Me.unitCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Fahrzeuganprall_F.TabIndex = 29
        Me.unitCalc_Fahrzeuganprall_F.Text = "‰"
        '
        'bsCalc_Fahrzeuganprall_F
        '
        Me.bsCalc_Fahrzeuganprall_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.EditValue = ""
        Me.bsCalc_Fahrzeuganprall_F.Fehlermeldung = Nothing
        Me.bsCalc_Fahrzeuganprall_F.HideValueByDisabling = False
        Me.bsCalc_Fahrzeuganprall_F.IsError = False
        Me.bsCalc_Fahrzeuganprall_F.IsPflichtfeld = False
        Me.bsCalc_Fahrzeuganprall_F.IsReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.KillValueByDisabling = True
        Me.bsCalc_Fahrzeuganprall_F.Location = New System.Drawing.Point(500, 85)
        Me.bsCalc_Fahrzeuganprall_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Fahrzeuganprall_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Fahrzeuganprall_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Fahrzeuganprall_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Fahrzeuganprall_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Fahrzeuganprall_F.Name = "bsCalc_Fahrzeuganprall_F"
        Me.bsCalc_Fahrzeuganprall_F.NullByDisabled = True
        Me.bsCalc_Fahrzeuganprall_F.NumericFormat = "n5"
        Me.bsCalc_Fahrzeuganprall_F.Precision = 5
        Me.bsCalc_Fahrzeuganprall_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Fahrzeuganprall_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Fahrzeuganprall_F.Properties.AutoHeight = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Fahrzeuganprall_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Fahrzeuganprall_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Fahrzeuganprall_F.Properties.ReadOnly = True
        Me.bsCalc_Fahrzeuganprall_F.Round1000 = False
        Me.bsCalc_Fahrzeuganprall_F.ShowErrorMsg = True
        Me.bsCalc_Fahrzeuganprall_F.ShowZeroValue = False
        Me.bsCalc_Fahrzeuganprall_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Fahrzeuganprall_F.TabIndex = 28
        Me.bsCalc_Fahrzeuganprall_F.TabStop = False
        '
        'chkCalc_Opt3_Elementar
        '
        Me.chkCalc_Opt3_Elementar.Fehlermeldung = Nothing
        Me.chkCalc_Opt3_Elementar.IsError = False
        Me.chkCalc_Opt3_Elementar.IsPflichtfeld = False
        Me.chkCalc_Opt3_Elementar.KillCheckByDisabling = False
        Me.chkCalc_Opt3_Elementar.Location = New System.Drawing.Point(9, 119)
        Me.chkCalc_Opt3_Elementar.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt3_Elementar.Name = "chkCalc_Opt3_Elementar"
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt3_Elementar.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt3_Elementar.Properties.Caption = "Weitere Elementarschäden"
        Me.chkCalc_Opt3_Elementar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt3_Elementar.Size = New System.Drawing.Size(293, 19)
        Me.chkCalc_Opt3_Elementar.TabIndex = 30
        Me.chkCalc_Opt3_Elementar.Tag = "Save"
        '
        'unitCalc_Unruhen_F
        '
        Me.unitCalc_Unruhen_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Unruhen_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Unruhen_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc_Unruhen_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc_Unruhen_F.Location = New System.Drawing.Point(564, 52)
        Me.unitCalc_Unruhen_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Unruhen_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.unitCalc_Unruhen_F.Name = "unitCalc_Unruhen_F"
        Me.unitCalc_Unruhen_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Unruhen_F.TabIndex = 26
        Me.unitCalc_Unruhen_F.Text = "‰"
        '
        'bsCalc_Unruhen_F
        '
        Me.bsCalc_Unruhen_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.EditValue = ""
        Me.bsCalc_Unruhen_F.Fehlermeldung = Nothing
        Me.bsCalc_Unruhen_F.HideValueByDisabling = False
        Me.bsCalc_Unruhen_F.IsError = False
        Me.bsCalc_Unruhen_F.IsPflichtfeld = False
        Me.bsCalc_Unruhen_F.IsReadOnly = True
        Me.bsCalc_Unruhen_F.KillValueByDisabling = True
        Me.bsCalc_Unruhen_F.Location = New System.Drawing.Point(500, 49)
        Me.bsCalc_Unruhen_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_Unruhen_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_Unruhen_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_Unruhen_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_Unruhen_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_Unruhen_F.Name = "bsCalc_Unruhen_F"
        Me.bsCalc_Unruhen_F.NullByDisabled = True
        Me.bsCalc_Unruhen_F.NumericFormat = "n5"
        Me.bsCalc_Unruhen_F.Precision = 5
        Me.bsCalc_Unruhen_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc_Unruhen_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc_Unruhen_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc_Unruhen_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc_Unruhen_F.Properties.AutoHeight = False
        Me.bsCalc_Unruhen_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc_Unruhen_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc_Unruhen_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_Unruhen_F.Properties.ReadOnly = True
        Me.bsCalc_Unruhen_F.Round1000 = False
        Me.bsCalc_Unruhen_F.ShowErrorMsg = True
        Me.bsCalc_Unruhen_F.ShowZeroValue = False
        Me.bsCalc_Unruhen_F.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_Unruhen_F.TabIndex = 25
        Me.bsCalc_Unruhen_F.TabStop = False
        '
        'chkCalc_Opt2_Fahrzeuganprall
        '
        Me.chkCalc_Opt2_Fahrzeuganprall.Fehlermeldung = Nothing
        Me.chkCalc_Opt2_Fahrzeuganprall.IsError = False
        Me.chkCalc_Opt2_Fahrzeuganprall.IsPflichtfeld = False
        Me.chkCalc_Opt2_Fahrzeuganprall.KillCheckByDisabling = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Location = New System.Drawing.Point(9, 87)
        Me.chkCalc_Opt2_Fahrzeuganprall.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt2_Fahrzeuganprall.Name = "chkCalc_Opt2_Fahrzeuganprall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.Caption = "Fahrzeuganprall, Rauch, Überschallknall"
        Me.chkCalc_Opt2_Fahrzeuganprall.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt2_Fahrzeuganprall.Size = New System.Drawing.Size(293, 19)
        Me.chkCalc_Opt2_Fahrzeuganprall.TabIndex = 27
        Me.chkCalc_Opt2_Fahrzeuganprall.Tag = "Save"
        '
        'chkCalc_Opt1_Unruhen
        '
        Me.chkCalc_Opt1_Unruhen.Fehlermeldung = Nothing
        Me.chkCalc_Opt1_Unruhen.IsError = False
        Me.chkCalc_Opt1_Unruhen.IsPflichtfeld = False
        Me.chkCalc_Opt1_Unruhen.KillCheckByDisabling = False
        Me.chkCalc_Opt1_Unruhen.Location = New System.Drawing.Point(9, 51)
        Me.chkCalc_Opt1_Unruhen.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc_Opt1_Unruhen.Name = "chkCalc_Opt1_Unruhen"
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_Opt1_Unruhen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_Opt1_Unruhen.Properties.Caption = ""
        Me.chkCalc_Opt1_Unruhen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_Opt1_Unruhen.Size = New System.Drawing.Size(293, 19)
        Me.chkCalc_Opt1_Unruhen.TabIndex = 24
        Me.chkCalc_Opt1_Unruhen.Tag = "Save"
        '
        'grp01Silo
        '
        Me.grp01Silo.AktivesPanel = False
        Me.grp01Silo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp01Silo.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp01Silo.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Silo.Appearance.Options.UseBackColor = True
        Me.grp01Silo.Appearance.Options.UseBorderColor = True
        Me.grp01Silo.Appearance.Options.UseFont = True
        Me.grp01Silo.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01Silo.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp01Silo.AppearanceCaption.Options.UseFont = True
        Me.grp01Silo.AppearanceCaption.Options.UseForeColor = True
        Me.grp01Silo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01Silo.Controls.Add(Me.GenLabel6)
        Me.grp01Silo.Controls.Add(Me.GenLabel10)
        Me.grp01Silo.Controls.Add(Me.bsSiloLW)
        Me.grp01Silo.Controls.Add(Me.GenLabel2)
        Me.grp01Silo.Controls.Add(Me.GenLabel3)
        Me.grp01Silo.Controls.Add(Me.GenLabel4)
        Me.grp01Silo.Controls.Add(Me.GenLabel5)
        Me.grp01Silo.Controls.Add(Me.bsSiloST)
        Me.grp01Silo.Controls.Add(Me.GenLabel9)
        Me.grp01Silo.Controls.Add(Me.bsSiloFE)
        Me.grp01Silo.Controls.Add(Me.chkSiloPD)
        Me.grp01Silo.FireScrollEventOnMouseWheel = True
        Me.grp01Silo.Label = "Zusätzlich versicherbare Gefahren (gemäß Ziffer 4.3)"
        Me.grp01Silo.Location = New System.Drawing.Point(0, 0)
        Me.grp01Silo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01Silo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01Silo.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01Silo.Name = "grp01Silo"
        Me.grp01Silo.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01Silo.Size = New System.Drawing.Size(910, 109)
        Me.grp01Silo.TabIndex = 22
        Me.grp01Silo.UseDisabledStatePainter = False
        Me.grp01Silo.Visible = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(620, 27)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel6.TabIndex = 468
        Me.GenLabel6.Text = "LW"
        Me.GenLabel6.ToolTip = "Leitungswasser"
        Me.GenLabel6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel10.Location = New System.Drawing.Point(684, 52)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel10.TabIndex = 467
        Me.GenLabel10.Text = "‰"
        '
        'bsSiloLW
        '
        Me.bsSiloLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloLW.EditValue = ""
        Me.bsSiloLW.Fehlermeldung = Nothing
        Me.bsSiloLW.HideValueByDisabling = False
        Me.bsSiloLW.IsError = False
        Me.bsSiloLW.IsPflichtfeld = False
        Me.bsSiloLW.IsReadOnly = True
        Me.bsSiloLW.KillValueByDisabling = False
        Me.bsSiloLW.Location = New System.Drawing.Point(620, 49)
        Me.bsSiloLW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsSiloLW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsSiloLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsSiloLW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsSiloLW.Name = "bsSiloLW"
        Me.bsSiloLW.NullByDisabled = True
        Me.bsSiloLW.NumericFormat = "n5"
        Me.bsSiloLW.Precision = 5
        Me.bsSiloLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsSiloLW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsSiloLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsSiloLW.Properties.Appearance.Options.UseBackColor = True
        Me.bsSiloLW.Properties.Appearance.Options.UseFont = True
        Me.bsSiloLW.Properties.Appearance.Options.UseForeColor = True
        Me.bsSiloLW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsSiloLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloLW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsSiloLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsSiloLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsSiloLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsSiloLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsSiloLW.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsSiloLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsSiloLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsSiloLW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsSiloLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsSiloLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsSiloLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsSiloLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsSiloLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloLW.Properties.AutoHeight = False
        Me.bsSiloLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsSiloLW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsSiloLW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloLW.Properties.EditFormat.FormatString = "c2"
        Me.bsSiloLW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsSiloLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsSiloLW.Properties.ReadOnly = True
        Me.bsSiloLW.Round1000 = False
        Me.bsSiloLW.ShowErrorMsg = True
        Me.bsSiloLW.ShowZeroValue = False
        Me.bsSiloLW.Size = New System.Drawing.Size(60, 25)
        Me.bsSiloLW.TabIndex = 466
        Me.bsSiloLW.TabStop = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(28, 53)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(274, 28)
        Me.GenLabel2.TabIndex = 465
        Me.GenLabel2.Text = "Erweiterung der Pauschaldeklaration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für Außensilo"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(740, 27)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel3.TabIndex = 463
        Me.GenLabel3.Text = "ST"
        Me.GenLabel3.ToolTip = "Sturm"
        Me.GenLabel3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(500, 27)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel4.TabIndex = 461
        Me.GenLabel4.Text = "FE"
        Me.GenLabel4.ToolTip = "Feuer"
        Me.GenLabel4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(804, 54)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel5.TabIndex = 32
        Me.GenLabel5.Text = "‰"
        '
        'bsSiloST
        '
        Me.bsSiloST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloST.EditValue = ""
        Me.bsSiloST.Fehlermeldung = Nothing
        Me.bsSiloST.HideValueByDisabling = False
        Me.bsSiloST.IsError = False
        Me.bsSiloST.IsPflichtfeld = False
        Me.bsSiloST.IsReadOnly = True
        Me.bsSiloST.KillValueByDisabling = False
        Me.bsSiloST.Location = New System.Drawing.Point(740, 49)
        Me.bsSiloST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsSiloST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsSiloST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsSiloST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsSiloST.Name = "bsSiloST"
        Me.bsSiloST.NullByDisabled = True
        Me.bsSiloST.NumericFormat = "n5"
        Me.bsSiloST.Precision = 5
        Me.bsSiloST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsSiloST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsSiloST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsSiloST.Properties.Appearance.Options.UseBackColor = True
        Me.bsSiloST.Properties.Appearance.Options.UseFont = True
        Me.bsSiloST.Properties.Appearance.Options.UseForeColor = True
        Me.bsSiloST.Properties.Appearance.Options.UseTextOptions = True
        Me.bsSiloST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsSiloST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsSiloST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsSiloST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsSiloST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsSiloST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsSiloST.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsSiloST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsSiloST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsSiloST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsSiloST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsSiloST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsSiloST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsSiloST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloST.Properties.AutoHeight = False
        Me.bsSiloST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsSiloST.Properties.DisplayFormat.FormatString = "c2"
        Me.bsSiloST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloST.Properties.EditFormat.FormatString = "c2"
        Me.bsSiloST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsSiloST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsSiloST.Properties.ReadOnly = True
        Me.bsSiloST.Round1000 = False
        Me.bsSiloST.ShowErrorMsg = True
        Me.bsSiloST.ShowZeroValue = False
        Me.bsSiloST.Size = New System.Drawing.Size(60, 25)
        Me.bsSiloST.TabIndex = 31
        Me.bsSiloST.TabStop = False
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel9.Location = New System.Drawing.Point(564, 52)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(19, 17)
        Me.GenLabel9.TabIndex = 26
        Me.GenLabel9.Text = "‰"
        '
        'bsSiloFE
        '
        Me.bsSiloFE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloFE.EditValue = ""
        Me.bsSiloFE.Fehlermeldung = Nothing
        Me.bsSiloFE.HideValueByDisabling = False
        Me.bsSiloFE.IsError = False
        Me.bsSiloFE.IsPflichtfeld = False
        Me.bsSiloFE.IsReadOnly = True
        Me.bsSiloFE.KillValueByDisabling = False
        Me.bsSiloFE.Location = New System.Drawing.Point(500, 49)
        Me.bsSiloFE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsSiloFE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsSiloFE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsSiloFE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsSiloFE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsSiloFE.Name = "bsSiloFE"
        Me.bsSiloFE.NullByDisabled = True
        Me.bsSiloFE.NumericFormat = "n5"
        Me.bsSiloFE.Precision = 5
        Me.bsSiloFE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsSiloFE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsSiloFE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloFE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsSiloFE.Properties.Appearance.Options.UseBackColor = True
        Me.bsSiloFE.Properties.Appearance.Options.UseFont = True
        Me.bsSiloFE.Properties.Appearance.Options.UseForeColor = True
        Me.bsSiloFE.Properties.Appearance.Options.UseTextOptions = True
        Me.bsSiloFE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloFE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloFE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloFE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsSiloFE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsSiloFE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsSiloFE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsSiloFE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsSiloFE.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloFE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloFE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloFE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsSiloFE.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsSiloFE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsSiloFE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsSiloFE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsSiloFE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsSiloFE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsSiloFE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsSiloFE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsSiloFE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsSiloFE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsSiloFE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsSiloFE.Properties.AutoHeight = False
        Me.bsSiloFE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsSiloFE.Properties.DisplayFormat.FormatString = "c2"
        Me.bsSiloFE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloFE.Properties.EditFormat.FormatString = "c2"
        Me.bsSiloFE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsSiloFE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsSiloFE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsSiloFE.Properties.ReadOnly = True
        Me.bsSiloFE.Round1000 = False
        Me.bsSiloFE.ShowErrorMsg = True
        Me.bsSiloFE.ShowZeroValue = False
        Me.bsSiloFE.Size = New System.Drawing.Size(60, 25)
        Me.bsSiloFE.TabIndex = 25
        Me.bsSiloFE.TabStop = False
        '
        'chkSiloPD
        '
        Me.chkSiloPD.Fehlermeldung = Nothing
        Me.chkSiloPD.IsError = False
        Me.chkSiloPD.IsPflichtfeld = False
        Me.chkSiloPD.KillCheckByDisabling = False
        Me.chkSiloPD.Location = New System.Drawing.Point(9, 51)
        Me.chkSiloPD.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkSiloPD.Name = "chkSiloPD"
        Me.chkSiloPD.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSiloPD.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSiloPD.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSiloPD.Properties.Appearance.Options.UseBackColor = True
        Me.chkSiloPD.Properties.Appearance.Options.UseFont = True
        Me.chkSiloPD.Properties.Appearance.Options.UseForeColor = True
        Me.chkSiloPD.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSiloPD.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSiloPD.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSiloPD.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSiloPD.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSiloPD.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSiloPD.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSiloPD.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSiloPD.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSiloPD.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSiloPD.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSiloPD.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSiloPD.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSiloPD.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSiloPD.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkSiloPD.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSiloPD.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSiloPD.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSiloPD.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSiloPD.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSiloPD.Properties.Caption = ""
        Me.chkSiloPD.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSiloPD.Size = New System.Drawing.Size(293, 19)
        Me.chkSiloPD.TabIndex = 24
        Me.chkSiloPD.Tag = "Save"
        '
        'grp07BesEinschlüsse
        '
        Me.grp07BesEinschlüsse.AktivesPanel = False
        Me.grp07BesEinschlüsse.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp07BesEinschlüsse.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grp07BesEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07BesEinschlüsse.Appearance.Options.UseBackColor = True
        Me.grp07BesEinschlüsse.Appearance.Options.UseBorderColor = True
        Me.grp07BesEinschlüsse.Appearance.Options.UseFont = True
        Me.grp07BesEinschlüsse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07BesEinschlüsse.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grp07BesEinschlüsse.AppearanceCaption.Options.UseFont = True
        Me.grp07BesEinschlüsse.AppearanceCaption.Options.UseForeColor = True
        Me.grp07BesEinschlüsse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp07BesEinschlüsse.Controls.Add(Me.GenLabel1)
        Me.grp07BesEinschlüsse.Controls.Add(Me.GenLabelEUR30)
        Me.grp07BesEinschlüsse.Controls.Add(Me.GenLabelEUR29)
        Me.grp07BesEinschlüsse.Controls.Add(Me.infoCalc344)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc344_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc344)
        Me.grp07BesEinschlüsse.Controls.Add(Me.infoCalc343)
        Me.grp07BesEinschlüsse.Controls.Add(Me.curCalc344_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.unitCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc343_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc343)
        Me.grp07BesEinschlüsse.Controls.Add(Me.bsCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.chkCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.bsCalc343_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.curCalc343_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.chkCalc343_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.unitCalc343_LW)
        Me.grp07BesEinschlüsse.FireScrollEventOnMouseWheel = True
        Me.grp07BesEinschlüsse.Label = "Beitragssätze für besondere Einschlüsse (gemäß Ziffer 4.4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp07BesEinschlüsse.Location = New System.Drawing.Point(0, 170)
        Me.grp07BesEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp07BesEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp07BesEinschlüsse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp07BesEinschlüsse.Name = "grp07BesEinschlüsse"
        Me.grp07BesEinschlüsse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp07BesEinschlüsse.Size = New System.Drawing.Size(910, 135)
        Me.grp07BesEinschlüsse.TabIndex = 7
        Me.grp07BesEinschlüsse.UseDisabledStatePainter = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(620, 27)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(20, 14)
        Me.GenLabel1.TabIndex = 5
        Me.GenLabel1.Text = "LW"
        Me.GenLabel1.ToolTip = "Leitungswasser"
        Me.GenLabel1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(479, 90)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 12
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(479, 54)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 4
        Me.GenLabelEUR29.Text = "€"
        '
        'infoCalc344
        '
        Me.infoCalc344.Image = CType(resources.GetObject("infoCalc344.Image"), System.Drawing.Image)
        Me.infoCalc344.Location = New System.Drawing.Point(322, 88)
        Me.infoCalc344.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc344.Name = "infoCalc344"
        Me.infoCalc344.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc344.TabIndex = 473
        Me.infoCalc344.TabStop = False
        '
        'lblCalc344_VSU
        '
        Me.lblCalc344_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc344_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc344_VSU.Location = New System.Drawing.Point(360, 88)
        Me.lblCalc344_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc344_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc344_VSU.Name = "lblCalc344_VSU"
        Me.lblCalc344_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc344_VSU.TabIndex = 10
        Me.lblCalc344_VSU.Text = "VSe"
        Me.lblCalc344_VSU.ToolTip = "Versicherungssumme"
        '
        'lblCalc344
        '
        Me.lblCalc344.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc344.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc344.Location = New System.Drawing.Point(28, 90)
        Me.lblCalc344.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc344.Name = "lblCalc344"
        Me.lblCalc344.Size = New System.Drawing.Size(289, 28)
        Me.lblCalc344.TabIndex = 9
        Me.lblCalc344.Text = "Frost- und Bruchschäden an Ableitungsrohren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "au" & _
            "ßerhalb des Versicherungsgrundstück"
        '
        'infoCalc343
        '
        Me.infoCalc343.Image = CType(resources.GetObject("infoCalc343.Image"), System.Drawing.Image)
        Me.infoCalc343.Location = New System.Drawing.Point(322, 52)
        Me.infoCalc343.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc343.Name = "infoCalc343"
        Me.infoCalc343.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc343.TabIndex = 472
        Me.infoCalc343.TabStop = False
        '
        'curCalc344_VSU
        '
        Me.curCalc344_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.EditValue = ""
        Me.curCalc344_VSU.Enabled = False
        Me.curCalc344_VSU.Fehlermeldung = Nothing
        Me.curCalc344_VSU.HideValueByDisabling = True
        Me.curCalc344_VSU.IsError = False
        Me.curCalc344_VSU.IsPflichtfeld = False
        Me.curCalc344_VSU.IsReadOnly = False
        Me.curCalc344_VSU.KillValueByDisabling = False
        Me.curCalc344_VSU.Location = New System.Drawing.Point(394, 86)
        Me.curCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc344_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc344_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc344_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc344_VSU.Name = "curCalc344_VSU"
        Me.curCalc344_VSU.NullByDisabled = True
        Me.curCalc344_VSU.NumericFormat = "n0"
        Me.curCalc344_VSU.Precision = 0
        Me.curCalc344_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc344_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc344_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc344_VSU.Properties.AutoHeight = False
        Me.curCalc344_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc344_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc344_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc344_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc344_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc344_VSU.Round1000 = False
        Me.curCalc344_VSU.ShowErrorMsg = True
        Me.curCalc344_VSU.ShowZeroValue = False
        Me.curCalc344_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc344_VSU.TabIndex = 11
        Me.curCalc344_VSU.Tag = "Save"
        '
        'unitCalc344_LW
        '
        Me.unitCalc344_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc344_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc344_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc344_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc344_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc344_LW.Location = New System.Drawing.Point(684, 90)
        Me.unitCalc344_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc344_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc344_LW.Name = "unitCalc344_LW"
        Me.unitCalc344_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc344_LW.TabIndex = 14
        Me.unitCalc344_LW.Text = "‰"
        '
        'lblCalc343_VSU
        '
        Me.lblCalc343_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc343_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc343_VSU.Location = New System.Drawing.Point(360, 55)
        Me.lblCalc343_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc343_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc343_VSU.Name = "lblCalc343_VSU"
        Me.lblCalc343_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc343_VSU.TabIndex = 2
        Me.lblCalc343_VSU.Text = "VSe"
        Me.lblCalc343_VSU.ToolTip = "Versicherungssumme"
        '
        'lblCalc343
        '
        Me.lblCalc343.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc343.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc343.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc343.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblCalc343.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc343.Location = New System.Drawing.Point(28, 54)
        Me.lblCalc343.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc343.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc343.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc343.Name = "lblCalc343"
        Me.lblCalc343.Size = New System.Drawing.Size(289, 28)
        Me.lblCalc343.TabIndex = 1
        Me.lblCalc343.Text = "Frost- und Bruchschäden an Ableitungsrohren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "auf dem " & _
            "Versicherungsgrundstück" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'bsCalc344_LW
        '
        Me.bsCalc344_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.EditValue = ""
        Me.bsCalc344_LW.Fehlermeldung = Nothing
        Me.bsCalc344_LW.HideValueByDisabling = False
        Me.bsCalc344_LW.IsError = False
        Me.bsCalc344_LW.IsPflichtfeld = False
        Me.bsCalc344_LW.IsReadOnly = True
        Me.bsCalc344_LW.KillValueByDisabling = True
        Me.bsCalc344_LW.Location = New System.Drawing.Point(620, 85)
        Me.bsCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc344_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc344_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc344_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc344_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc344_LW.Name = "bsCalc344_LW"
        Me.bsCalc344_LW.NullByDisabled = True
        Me.bsCalc344_LW.NumericFormat = "n1"
        Me.bsCalc344_LW.Precision = 1
        Me.bsCalc344_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc344_LW.Properties.AutoHeight = False
        Me.bsCalc344_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc344_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc344_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc344_LW.Properties.ReadOnly = True
        Me.bsCalc344_LW.Round1000 = False
        Me.bsCalc344_LW.ShowErrorMsg = True
        Me.bsCalc344_LW.ShowZeroValue = False
        Me.bsCalc344_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc344_LW.TabIndex = 13
        Me.bsCalc344_LW.TabStop = False
        '
        'chkCalc344_LW
        '
        Me.chkCalc344_LW.Fehlermeldung = Nothing
        Me.chkCalc344_LW.IsError = False
        Me.chkCalc344_LW.IsPflichtfeld = False
        Me.chkCalc344_LW.KillCheckByDisabling = False
        Me.chkCalc344_LW.Location = New System.Drawing.Point(9, 88)
        Me.chkCalc344_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc344_LW.Name = "chkCalc344_LW"
        Me.chkCalc344_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc344_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc344_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc344_LW.Properties.Caption = ""
        Me.chkCalc344_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc344_LW.Size = New System.Drawing.Size(308, 19)
        Me.chkCalc344_LW.TabIndex = 8
        Me.chkCalc344_LW.Tag = "Save"
        '
        'bsCalc343_LW
        '
        Me.bsCalc343_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc343_LW.EditValue = ""
        Me.bsCalc343_LW.Fehlermeldung = Nothing
        Me.bsCalc343_LW.HideValueByDisabling = False
        Me.bsCalc343_LW.IsError = False
        Me.bsCalc343_LW.IsPflichtfeld = False
        Me.bsCalc343_LW.IsReadOnly = True
        Me.bsCalc343_LW.KillValueByDisabling = True
        Me.bsCalc343_LW.Location = New System.Drawing.Point(620, 50)
        Me.bsCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc343_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc343_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc343_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc343_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc343_LW.Name = "bsCalc343_LW"
        Me.bsCalc343_LW.NullByDisabled = True
        Me.bsCalc343_LW.NumericFormat = "n1"
        Me.bsCalc343_LW.Precision = 1
        Me.bsCalc343_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsCalc343_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsCalc343_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.Appearance.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseFont = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc343_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc343_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsCalc343_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsCalc343_LW.Properties.AutoHeight = False
        Me.bsCalc343_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsCalc343_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.bsCalc343_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc343_LW.Properties.EditFormat.FormatString = "c2"
        Me.bsCalc343_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsCalc343_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsCalc343_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc343_LW.Properties.ReadOnly = True
        Me.bsCalc343_LW.Round1000 = False
        Me.bsCalc343_LW.ShowErrorMsg = True
        Me.bsCalc343_LW.ShowZeroValue = False
        Me.bsCalc343_LW.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc343_LW.TabIndex = 6
        Me.bsCalc343_LW.TabStop = False
        '
        'curCalc343_VSU
        '
        Me.curCalc343_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.EditValue = ""
        Me.curCalc343_VSU.Enabled = False
        Me.curCalc343_VSU.Fehlermeldung = Nothing
        Me.curCalc343_VSU.HideValueByDisabling = True
        Me.curCalc343_VSU.IsError = False
        Me.curCalc343_VSU.IsPflichtfeld = False
        Me.curCalc343_VSU.IsReadOnly = False
        Me.curCalc343_VSU.KillValueByDisabling = False
        Me.curCalc343_VSU.Location = New System.Drawing.Point(394, 50)
        Me.curCalc343_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curCalc343_VSU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curCalc343_VSU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc343_VSU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curCalc343_VSU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curCalc343_VSU.Name = "curCalc343_VSU"
        Me.curCalc343_VSU.NullByDisabled = True
        Me.curCalc343_VSU.NumericFormat = "n0"
        Me.curCalc343_VSU.Precision = 0
        Me.curCalc343_VSU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curCalc343_VSU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.Appearance.Options.UseFont = True
        Me.curCalc343_VSU.Properties.Appearance.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.Appearance.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc343_VSU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc343_VSU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curCalc343_VSU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curCalc343_VSU.Properties.AutoHeight = False
        Me.curCalc343_VSU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curCalc343_VSU.Properties.DisplayFormat.FormatString = "c2"
        Me.curCalc343_VSU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc343_VSU.Properties.EditFormat.FormatString = "c2"
        Me.curCalc343_VSU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curCalc343_VSU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curCalc343_VSU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curCalc343_VSU.Properties.ValidateOnEnterKey = True
        Me.curCalc343_VSU.Round1000 = False
        Me.curCalc343_VSU.ShowErrorMsg = True
        Me.curCalc343_VSU.ShowZeroValue = False
        Me.curCalc343_VSU.Size = New System.Drawing.Size(80, 25)
        Me.curCalc343_VSU.TabIndex = 3
        Me.curCalc343_VSU.Tag = "Save"
        '
        'chkCalc343_LW
        '
        Me.chkCalc343_LW.Fehlermeldung = Nothing
        Me.chkCalc343_LW.IsError = False
        Me.chkCalc343_LW.IsPflichtfeld = False
        Me.chkCalc343_LW.KillCheckByDisabling = False
        Me.chkCalc343_LW.Location = New System.Drawing.Point(9, 52)
        Me.chkCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalc343_LW.Name = "chkCalc343_LW"
        Me.chkCalc343_LW.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc343_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseFont = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc343_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc343_LW.Properties.Caption = ""
        Me.chkCalc343_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc343_LW.Size = New System.Drawing.Size(308, 19)
        Me.chkCalc343_LW.TabIndex = 0
        Me.chkCalc343_LW.Tag = "Save"
        '
        'unitCalc343_LW
        '
        Me.unitCalc343_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc343_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc343_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc343_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitCalc343_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitCalc343_LW.Location = New System.Drawing.Point(684, 55)
        Me.unitCalc343_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc343_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc343_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc343_LW.Name = "unitCalc343_LW"
        Me.unitCalc343_LW.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc343_LW.TabIndex = 7
        Me.unitCalc343_LW.Text = "‰"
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
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'cmdPDDel1
        '
        Me.cmdPDDel1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDDel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDDel1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDDel1.Appearance.Options.UseBackColor = True
        Me.cmdPDDel1.Appearance.Options.UseFont = True
        Me.cmdPDDel1.Appearance.Options.UseForeColor = True
        Me.cmdPDDel1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDDel1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdPDDel1.Location = New System.Drawing.Point(624, 622)
        Me.cmdPDDel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDDel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDDel1.Name = "cmdPDDel1"
        Me.cmdPDDel1.Size = New System.Drawing.Size(282, 20)
        Me.cmdPDDel1.TabIndex = 21
        Me.cmdPDDel1.TabStop = False
        Me.cmdPDDel1.Text = "Zusätzliche Pauschaldeklaration entfernen"
        '
        'tabPD
        '
        Me.tabPD.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tabPD.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.Appearance.Options.UseBackColor = True
        Me.tabPD.Appearance.Options.UseBorderColor = True
        Me.tabPD.Appearance.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabPD.AppearancePage.Header.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.tabPD.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabPD.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.tabPD.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabPD.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.tabPD.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.PageClient.Options.UseBackColor = True
        Me.tabPD.AppearancePage.PageClient.Options.UseFont = True
        Me.tabPD.Location = New System.Drawing.Point(0, 328)
        Me.tabPD.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.tabPD.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabPD.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPD.Name = "tabPD"
        Me.tabPD.SelectedTabPage = Me.objTabPD_F
        Me.tabPD.Size = New System.Drawing.Size(910, 291)
        Me.tabPD.TabIndex = 18
        Me.tabPD.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.objTabPD_F, Me.objTabPD_LW, Me.objTabPD_ST})
        '
        'objTabPD_F
        '
        Me.objTabPD_F.Controls.Add(Me.objGridControlPD_F)
        Me.objTabPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_F.Name = "objTabPD_F"
        Me.objTabPD_F.Size = New System.Drawing.Size(905, 256)
        Me.objTabPD_F.Text = "Feuer"
        '
        'objGridControlPD_F
        '
        Me.objGridControlPD_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_F.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_F.MainView = Me.objGridViewPD_F
        Me.objGridControlPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objGridControlPD_F.Name = "objGridControlPD_F"
        Me.objGridControlPD_F.Size = New System.Drawing.Size(905, 256)
        Me.objGridControlPD_F.TabIndex = 1
        Me.objGridControlPD_F.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_F})
        '
        'objGridViewPD_F
        '
        Me.objGridViewPD_F.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_F.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_F.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_F.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_F.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_F.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_F.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_F.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_F.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_F.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_F.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_F.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_F.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_F.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_F.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_F.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_F.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_F.FixedLineWidth = 1
        Me.objGridViewPD_F.GridControl = Me.objGridControlPD_F
        Me.objGridViewPD_F.Name = "objGridViewPD_F"
        Me.objGridViewPD_F.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_F.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_F.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_F.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_F.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_F.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_F.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_F.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_F.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_F.OptionsView.ShowVertLines = False
        Me.objGridViewPD_F.ViewCaption = "Feuer"
        '
        'objTabPD_LW
        '
        Me.objTabPD_LW.Controls.Add(Me.objGridControlPD_LW)
        Me.objTabPD_LW.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_LW.Name = "objTabPD_LW"
        Me.objTabPD_LW.Size = New System.Drawing.Size(905, 256)
        Me.objTabPD_LW.Text = "Leitungswasser"
        '
        'objGridControlPD_LW
        '
        Me.objGridControlPD_LW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_LW.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_LW.MainView = Me.objGridViewPD_LW
        Me.objGridControlPD_LW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_LW.Name = "objGridControlPD_LW"
        Me.objGridControlPD_LW.Size = New System.Drawing.Size(905, 256)
        Me.objGridControlPD_LW.TabIndex = 1
        Me.objGridControlPD_LW.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_LW})
        '
        'objGridViewPD_LW
        '
        Me.objGridViewPD_LW.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_LW.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_LW.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_LW.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_LW.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_LW.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_LW.FixedLineWidth = 1
        Me.objGridViewPD_LW.GridControl = Me.objGridControlPD_LW
        Me.objGridViewPD_LW.Name = "objGridViewPD_LW"
        Me.objGridViewPD_LW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_LW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_LW.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_LW.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_LW.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_LW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_LW.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_LW.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_LW.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_LW.OptionsView.ShowVertLines = False
        Me.objGridViewPD_LW.ViewCaption = "Leitungswasser"
        '
        'objTabPD_ST
        '
        Me.objTabPD_ST.Controls.Add(Me.objGridControlPD_ST)
        Me.objTabPD_ST.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_ST.Name = "objTabPD_ST"
        Me.objTabPD_ST.Size = New System.Drawing.Size(905, 256)
        Me.objTabPD_ST.Text = "Sturm"
        '
        'objGridControlPD_ST
        '
        Me.objGridControlPD_ST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_ST.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_ST.MainView = Me.objGridViewPD_ST
        Me.objGridControlPD_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_ST.Name = "objGridControlPD_ST"
        Me.objGridControlPD_ST.Size = New System.Drawing.Size(905, 256)
        Me.objGridControlPD_ST.TabIndex = 0
        Me.objGridControlPD_ST.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_ST})
        '
        'objGridViewPD_ST
        '
        Me.objGridViewPD_ST.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_ST.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_ST.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_ST.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_ST.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_ST.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_ST.FixedLineWidth = 1
        Me.objGridViewPD_ST.GridControl = Me.objGridControlPD_ST
        Me.objGridViewPD_ST.Name = "objGridViewPD_ST"
        Me.objGridViewPD_ST.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_ST.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_ST.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_ST.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_ST.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_ST.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_ST.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_ST.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_ST.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_ST.OptionsView.ShowVertLines = False
        Me.objGridViewPD_ST.ViewCaption = "Sturm/Hagel"
        '
        'cmdPDAdd1
        '
        Me.cmdPDAdd1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDAdd1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDAdd1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDAdd1.Appearance.Options.UseBackColor = True
        Me.cmdPDAdd1.Appearance.Options.UseFont = True
        Me.cmdPDAdd1.Appearance.Options.UseForeColor = True
        Me.cmdPDAdd1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDAdd1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdPDAdd1.Location = New System.Drawing.Point(336, 622)
        Me.cmdPDAdd1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDAdd1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDAdd1.Name = "cmdPDAdd1"
        Me.cmdPDAdd1.Size = New System.Drawing.Size(282, 20)
        Me.cmdPDAdd1.TabIndex = 20
        Me.cmdPDAdd1.TabStop = False
        Me.cmdPDAdd1.Text = "Zusätzliche Pauschaldeklaration erfassen"
        '
        'cmdPDReset1
        '
        Me.cmdPDReset1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdPDReset1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdPDReset1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdPDReset1.Appearance.Options.UseBackColor = True
        Me.cmdPDReset1.Appearance.Options.UseFont = True
        Me.cmdPDReset1.Appearance.Options.UseForeColor = True
        Me.cmdPDReset1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdPDReset1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdPDReset1.Location = New System.Drawing.Point(116, 622)
        Me.cmdPDReset1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdPDReset1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPDReset1.Name = "cmdPDReset1"
        Me.cmdPDReset1.Size = New System.Drawing.Size(214, 20)
        Me.cmdPDReset1.TabIndex = 19
        Me.cmdPDReset1.TabStop = False
        Me.cmdPDReset1.Text = "Alle Erhöhungswerte entfernen"
        '
        'panelGebäudePauschaldeklaration
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.cmdPDDel1)
        Me.Controls.Add(Me.grp01Silo)
        Me.Controls.Add(Me.tabPD)
        Me.Controls.Add(Me.cmdPDAdd1)
        Me.Controls.Add(Me.cmdPDReset1)
        Me.Controls.Add(Me.grp07BesEinschlüsse)
        Me.Controls.Add(Me.grp04ZusGefahren)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelGebäudePauschaldeklaration"
        Me.Size = New System.Drawing.Size(929, 650)
        CType(Me.grp04ZusGefahren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp04ZusGefahren.ResumeLayout(False)
        Me.grp04ZusGefahren.PerformLayout()
        CType(Me.infoCalc_Opt3_Elementar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_Opt2_Fahrzeuganprall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc_Opt1_Unruhen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Elementar_ST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Fahrzeuganprall_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt3_Elementar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc_Unruhen_F.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt2_Fahrzeuganprall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc_Opt1_Unruhen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp01Silo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp01Silo.ResumeLayout(False)
        Me.grp01Silo.PerformLayout()
        CType(Me.bsSiloLW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSiloST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSiloFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSiloPD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp07BesEinschlüsse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp07BesEinschlüsse.ResumeLayout(False)
        Me.grp07BesEinschlüsse.PerformLayout()
        CType(Me.infoCalc344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoCalc343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc344_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc344_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curCalc343_VSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalc343_LW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabPD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPD.ResumeLayout(False)
        Me.objTabPD_F.ResumeLayout(False)
        CType(Me.objGridControlPD_F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridViewPD_F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabPD_LW.ResumeLayout(False)
        CType(Me.objGridControlPD_LW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridViewPD_LW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabPD_ST.ResumeLayout(False)
        CType(Me.objGridControlPD_ST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridViewPD_ST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
