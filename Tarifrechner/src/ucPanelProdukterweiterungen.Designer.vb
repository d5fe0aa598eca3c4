Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPanelProdukterweiterungen))
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grpBHV54_58 = New Tarifrechner.genGroupBox
        Me.risiko306201 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko306301 = New Tarifrechner.ucHaftZusatzwagnis
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.risiko392601 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko462400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko462500 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV52_53 = New Tarifrechner.genGroupBox
        Me.risiko115101 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko115102 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV50_51 = New Tarifrechner.genGroupBox
        Me.risiko196400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko152407 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV49 = New Tarifrechner.genGroupBox
        Me.risiko495000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV47_48 = New Tarifrechner.genGroupBox
        Me.risiko136400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko136600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV46 = New Tarifrechner.genGroupBox
        Me.risiko300200 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV29_45 = New Tarifrechner.genGroupBox
        Me.risiko969000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969500 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969200 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969700 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969800 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko969900 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko947400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko947500 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko947600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko947700 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko944800 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko945000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko946300 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko945400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV25_28 = New Tarifrechner.genGroupBox
        Me.risiko466600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko466700 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko159901 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko801001 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpUHV01_04 = New Tarifrechner.genGroupBox
        Me.lblRisiko877000 = New Tarifrechner.genLabel
        Me.objDetailRisiko877000 = New Tarifrechner.ucDetailUHVUSVAbwasserrisiko
        Me.curBeitragRisiko873200 = New Tarifrechner.genNumericEdit
        Me.lblBeitragUHVOpt01 = New Tarifrechner.genLabel
        Me.cmdAddRisiko873300 = New Tarifrechner.genCommandPrioA
        Me.cmdAddRisiko877000 = New Tarifrechner.genCommandPrioA
        Me.suffixBeitragUHVOpt01 = New Tarifrechner.genLabelEUR
        Me.optRisiko873200 = New DevExpress.XtraEditors.RadioGroup
        Me.curBeitragRisiko877000 = New Tarifrechner.genNumericEdit
        Me.curBeitragRisiko873300 = New Tarifrechner.genNumericEdit
        Me.lblBeitragUHVOpt04 = New Tarifrechner.genLabel
        Me.suffixBeitragUHVOpt04 = New Tarifrechner.genLabelEUR
        Me.suffixBeitragUHVOpt05 = New Tarifrechner.genLabelEUR
        Me.lblBeitragUHVOpt05 = New Tarifrechner.genLabel
        Me.infoUHVOpt04 = New System.Windows.Forms.PictureBox
        Me.lblRisiko873200 = New Tarifrechner.genLabel
        Me.chkRisiko873200 = New Tarifrechner.genCheckEdit
        Me.chkRisiko877000 = New Tarifrechner.genCheckEdit
        Me.chkRisiko873300 = New Tarifrechner.genCheckEdit
        Me.objDetailRisiko873300 = New Tarifrechner.ucDetailTankanlagen
        Me.grpBHV23_24 = New Tarifrechner.genGroupBox
        Me.risiko706400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko706800 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko707000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko707900 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV22 = New Tarifrechner.genGroupBox
        Me.risiko110700 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV15_21 = New Tarifrechner.genGroupBox
        Me.risiko465701 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko465702 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko496200 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko400111 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko465800 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko465801 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko464300 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV13_14 = New Tarifrechner.genGroupBox
        Me.infoHauptwagnis4 = New System.Windows.Forms.PictureBox
        Me.risiko300102 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko301006 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV03_06 = New Tarifrechner.genGroupBox
        Me.infoHauptwagnis3 = New System.Windows.Forms.PictureBox
        Me.risiko630802 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko630803 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko630900 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpGewaesserschaden = New Tarifrechner.genGroupBox
        Me.cmdAddRisiko021000 = New Tarifrechner.genCommandPrioA
        Me.objDetailRisiko021000 = New Tarifrechner.ucDetailTankanlagen
        Me.curBeitragRisiko021000 = New Tarifrechner.genNumericEdit
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.chkRisiko021000 = New Tarifrechner.genCheckEdit
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grpBHV01_02 = New Tarifrechner.genGroupBox
        Me.infoHauptwagnis1 = New System.Windows.Forms.PictureBox
        Me.risiko002400 = New Tarifrechner.ucHaftZusatzwagnis
        Me.chkErweiterteProdukthaftpflicht = New Tarifrechner.genCheckEdit
        Me.grpBHV12 = New Tarifrechner.genGroupBox
        Me.risiko661300 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV10_11 = New Tarifrechner.genGroupBox
        Me.risiko608000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko607100 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV09 = New Tarifrechner.genGroupBox
        Me.info197000 = New System.Windows.Forms.PictureBox
        Me.curBeitrag197000 = New Tarifrechner.genNumericEdit
        Me.bs197000 = New Tarifrechner.genNumericEdit
        Me.lblVSU197000Risiko = New Tarifrechner.genLabelEUR
        Me.curVSU197000 = New Tarifrechner.genNumericEdit
        Me.GenLabel87 = New Tarifrechner.genLabel
        Me.lblVSU197000 = New Tarifrechner.genLabel
        Me.curMB197000 = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.lblBS197000Suffix = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR47 = New Tarifrechner.genLabelEUR
        Me.chkRisiko197000 = New Tarifrechner.genCheckEdit
        Me.lblBS197000 = New Tarifrechner.genLabel
        Me.grpBHVLW01_17 = New Tarifrechner.genGroupBox
        Me.curLWAusschlussFlurschaeden = New Tarifrechner.genNumericEdit
        Me.praefixLWAusschlussFlurschaeden = New Tarifrechner.genLabel
        Me.sufLWAusschlussFlurschaeden = New Tarifrechner.genLabelEUR
        Me.curLWAusschlussGewahrsamsschaeden = New Tarifrechner.genNumericEdit
        Me.praefixLWAusschlussGewahrsamsschaeden = New Tarifrechner.genLabel
        Me.sufLWAusschlussGewahrsamsschaeden = New Tarifrechner.genLabelEUR
        Me.infoLWAusschlussFlurschaeden = New System.Windows.Forms.PictureBox
        Me.curLWEinschluss = New Tarifrechner.genNumericEdit
        Me.praefixLWEinschluss = New Tarifrechner.genLabel
        Me.sufLWEinschluss = New Tarifrechner.genLabelEUR
        Me.lblLWEinschluss = New Tarifrechner.genLabel
        Me.chkLWEinschluss = New Tarifrechner.genCheckEdit
        Me.infoHauptwagnis2 = New System.Windows.Forms.PictureBox
        Me.chkLWAusschlussGewahrsamsschaeden = New Tarifrechner.genCheckEdit
        Me.chkLWAusschlussFlurschaeden = New Tarifrechner.genCheckEdit
        Me.risiko300700 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302606 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302602 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302603 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302801 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302604 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko302605 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko461300 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko235800 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko238701 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko240200 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko240600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV08 = New Tarifrechner.genGroupBox
        Me.risiko419200 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpBHV07 = New Tarifrechner.genGroupBox
        Me.info423200 = New System.Windows.Forms.PictureBox
        Me.curMB423200 = New Tarifrechner.genNumericEdit
        Me.lblMB423200Suffix = New Tarifrechner.genLabelEUR
        Me.lblMB423200 = New Tarifrechner.genLabel
        Me.curBS423200 = New Tarifrechner.genNumericEdit
        Me.intMenge423200 = New Tarifrechner.genNumericEdit
        Me.curBeitrag423200 = New Tarifrechner.genNumericEdit
        Me.lblBS423200Suffix = New Tarifrechner.genLabelEUR
        Me.lblBS423200 = New Tarifrechner.genLabel
        Me.lblBHVOpt07Beitrag = New Tarifrechner.genLabel
        Me.lblBHVOpt07BeitragSuffix = New Tarifrechner.genLabelEUR
        Me.lblBHVOpt07Anzahl = New Tarifrechner.genLabel
        Me.lblVSU423200 = New Tarifrechner.genLabel
        Me.cmbStaffel423200 = New Tarifrechner.genComboBox
        Me.chkRisiko423200 = New Tarifrechner.genCheckEdit
        Me.grpBHV04_06 = New Tarifrechner.genGroupBox
        Me.risiko002600 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko441101 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko449100 = New Tarifrechner.ucHaftZusatzwagnis
        Me.grpPHV01_03 = New Tarifrechner.genGroupBox
        Me.txt901003_VN = New Tarifrechner.genTextEdit
        Me.lbl901003_VN = New Tarifrechner.genLabel
        Me.txt900100_VN = New Tarifrechner.genTextEdit
        Me.lbl900100_VN = New Tarifrechner.genLabel
        Me.risiko183000 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko900100 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko901003 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko300100 = New Tarifrechner.ucHaftZusatzwagnis
        Me.risiko301000 = New Tarifrechner.ucHaftZusatzwagnis
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV54_58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV54_58.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV52_53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV52_53.SuspendLayout()
        CType(Me.grpBHV50_51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV50_51.SuspendLayout()
        CType(Me.grpBHV49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV49.SuspendLayout()
        CType(Me.grpBHV47_48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV47_48.SuspendLayout()
        CType(Me.grpBHV46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV46.SuspendLayout()
        CType(Me.grpBHV29_45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV29_45.SuspendLayout()
        CType(Me.grpBHV25_28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV25_28.SuspendLayout()
        CType(Me.grpUHV01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUHV01_04.SuspendLayout()
        CType(Me.curBeitragRisiko873200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optRisiko873200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragRisiko877000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragRisiko873300.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUHVOpt04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko873200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko877000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko873300.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV23_24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV23_24.SuspendLayout()
        CType(Me.grpBHV22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV22.SuspendLayout()
        CType(Me.grpBHV15_21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV15_21.SuspendLayout()
        CType(Me.grpBHV13_14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV13_14.SuspendLayout()
        CType(Me.infoHauptwagnis4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV03_06.SuspendLayout()
        CType(Me.infoHauptwagnis3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGewaesserschaden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGewaesserschaden.SuspendLayout()
        CType(Me.curBeitragRisiko021000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko021000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV01_02.SuspendLayout()
        CType(Me.infoHauptwagnis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkErweiterteProdukthaftpflicht.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV12.SuspendLayout()
        CType(Me.grpBHV10_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV10_11.SuspendLayout()
        CType(Me.grpBHV09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV09.SuspendLayout()
        CType(Me.info197000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag197000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs197000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSU197000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMB197000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko197000.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHVLW01_17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHVLW01_17.SuspendLayout()
        CType(Me.curLWAusschlussFlurschaeden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curLWAusschlussGewahrsamsschaeden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoLWAusschlussFlurschaeden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curLWEinschluss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLWEinschluss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoHauptwagnis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLWAusschlussGewahrsamsschaeden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLWAusschlussFlurschaeden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV08.SuspendLayout()
        CType(Me.grpBHV07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV07.SuspendLayout()
        CType(Me.info423200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMB423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBS423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMenge423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStaffel423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisiko423200.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBHV04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBHV04_06.SuspendLayout()
        CType(Me.grpPHV01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPHV01_03.SuspendLayout()
        CType(Me.txt901003_VN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt900100_VN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.objToolTipController.AppearanceTitle.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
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
        'grpBHV54_58
        '
        Me.grpBHV54_58.AktivesPanel = True
        Me.grpBHV54_58.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV54_58.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV54_58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV54_58.Appearance.Options.UseBackColor = True
        Me.grpBHV54_58.Appearance.Options.UseBorderColor = True
        Me.grpBHV54_58.Appearance.Options.UseFont = True
        Me.grpBHV54_58.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV54_58.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV54_58.AppearanceCaption.Options.UseFont = True
        Me.grpBHV54_58.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV54_58.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV54_58.Controls.Add(Me.risiko306201)
        Me.grpBHV54_58.Controls.Add(Me.risiko306301)
        Me.grpBHV54_58.Controls.Add(Me.PictureBox2)
        Me.grpBHV54_58.Controls.Add(Me.risiko392601)
        Me.grpBHV54_58.Controls.Add(Me.risiko462400)
        Me.grpBHV54_58.Controls.Add(Me.risiko462500)
        Me.grpBHV54_58.Label = "Pferdeverleih- und -pensionsbetrieb"
        Me.grpBHV54_58.Location = New System.Drawing.Point(0, 9035)
        Me.grpBHV54_58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV54_58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV54_58.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV54_58.Name = "grpBHV54_58"
        Me.grpBHV54_58.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV54_58.Size = New System.Drawing.Size(944, 507)
        Me.grpBHV54_58.TabIndex = 11
        '
        'risiko306201
        '
        Me.risiko306201.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko306201.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko306201.EditableBeitragssatz = False
        Me.risiko306201.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko306201.Infotext = ""
        Me.risiko306201.LabelBS = "Beitragssatz"
        Me.risiko306201.LabelMenge = "Menge"
        Me.risiko306201.LabelRisiko = "Risiko"
        Me.risiko306201.Location = New System.Drawing.Point(15, 317)
        Me.risiko306201.ManuellerBS = False
        Me.risiko306201.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko306201.Name = "risiko306201"
        Me.risiko306201.ShowBeitrag = True
        Me.risiko306201.ShowControl = False
        Me.risiko306201.ShowInfo = True
        Me.risiko306201.ShowMenge = True
        Me.risiko306201.ShowMindestbeitrag = False
        Me.risiko306201.Size = New System.Drawing.Size(928, 88)
        Me.risiko306201.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko306201.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko306201.SuffixMenge = " "
        Me.risiko306201.TabIndex = 0
        Me.risiko306201.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko306201.Wagnis = Nothing
        '
        'risiko306301
        '
        Me.risiko306301.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko306301.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko306301.EditableBeitragssatz = False
        Me.risiko306301.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko306301.Infotext = ""
        Me.risiko306301.LabelBS = "Beitragssatz"
        Me.risiko306301.LabelMenge = "Menge"
        Me.risiko306301.LabelRisiko = "Risiko"
        Me.risiko306301.Location = New System.Drawing.Point(15, 223)
        Me.risiko306301.ManuellerBS = False
        Me.risiko306301.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko306301.Name = "risiko306301"
        Me.risiko306301.ShowBeitrag = True
        Me.risiko306301.ShowControl = False
        Me.risiko306301.ShowInfo = True
        Me.risiko306301.ShowMenge = True
        Me.risiko306301.ShowMindestbeitrag = False
        Me.risiko306301.Size = New System.Drawing.Size(928, 88)
        Me.risiko306301.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko306301.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko306301.SuffixMenge = " "
        Me.risiko306301.TabIndex = 1
        Me.risiko306301.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko306301.Wagnis = Nothing
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'risiko392601
        '
        Me.risiko392601.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko392601.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko392601.EditableBeitragssatz = False
        Me.risiko392601.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko392601.Infotext = ""
        Me.risiko392601.LabelBS = "Beitragssatz"
        Me.risiko392601.LabelMenge = "Menge"
        Me.risiko392601.LabelRisiko = "Risiko"
        Me.risiko392601.Location = New System.Drawing.Point(15, 112)
        Me.risiko392601.ManuellerBS = False
        Me.risiko392601.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko392601.Name = "risiko392601"
        Me.risiko392601.ShowBeitrag = True
        Me.risiko392601.ShowControl = False
        Me.risiko392601.ShowInfo = True
        Me.risiko392601.ShowMenge = True
        Me.risiko392601.ShowMindestbeitrag = False
        Me.risiko392601.Size = New System.Drawing.Size(928, 88)
        Me.risiko392601.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko392601.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko392601.SuffixMenge = " "
        Me.risiko392601.TabIndex = 2
        Me.risiko392601.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko392601.Wagnis = Nothing
        '
        'risiko462400
        '
        Me.risiko462400.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko462400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko462400.EditableBeitragssatz = False
        Me.risiko462400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko462400.Infotext = ""
        Me.risiko462400.LabelBS = "Beitragssatz"
        Me.risiko462400.LabelMenge = "Menge"
        Me.risiko462400.LabelRisiko = "Risiko"
        Me.risiko462400.Location = New System.Drawing.Point(15, 0)
        Me.risiko462400.ManuellerBS = False
        Me.risiko462400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko462400.Name = "risiko462400"
        Me.risiko462400.ShowBeitrag = True
        Me.risiko462400.ShowControl = False
        Me.risiko462400.ShowInfo = True
        Me.risiko462400.ShowMenge = True
        Me.risiko462400.ShowMindestbeitrag = False
        Me.risiko462400.Size = New System.Drawing.Size(928, 88)
        Me.risiko462400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko462400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko462400.SuffixMenge = " "
        Me.risiko462400.TabIndex = 16
        Me.risiko462400.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko462400.Wagnis = Nothing
        '
        'risiko462500
        '
        Me.risiko462500.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko462500.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko462500.EditableBeitragssatz = False
        Me.risiko462500.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko462500.Infotext = ""
        Me.risiko462500.LabelBS = "Beitragssatz"
        Me.risiko462500.LabelMenge = "Menge"
        Me.risiko462500.LabelRisiko = "Risiko"
        Me.risiko462500.Location = New System.Drawing.Point(15, 411)
        Me.risiko462500.ManuellerBS = False
        Me.risiko462500.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko462500.Name = "risiko462500"
        Me.risiko462500.ShowBeitrag = True
        Me.risiko462500.ShowControl = False
        Me.risiko462500.ShowInfo = True
        Me.risiko462500.ShowMenge = True
        Me.risiko462500.ShowMindestbeitrag = False
        Me.risiko462500.Size = New System.Drawing.Size(928, 88)
        Me.risiko462500.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko462500.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko462500.SuffixMenge = " "
        Me.risiko462500.TabIndex = 17
        Me.risiko462500.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko462500.Wagnis = Nothing
        '
        'grpBHV52_53
        '
        Me.grpBHV52_53.AktivesPanel = True
        Me.grpBHV52_53.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV52_53.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV52_53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV52_53.Appearance.Options.UseBackColor = True
        Me.grpBHV52_53.Appearance.Options.UseBorderColor = True
        Me.grpBHV52_53.Appearance.Options.UseFont = True
        Me.grpBHV52_53.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV52_53.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV52_53.AppearanceCaption.Options.UseFont = True
        Me.grpBHV52_53.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV52_53.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV52_53.Controls.Add(Me.risiko115101)
        Me.grpBHV52_53.Controls.Add(Me.risiko115102)
        Me.grpBHV52_53.Label = "Zuschläge bei Friseuerbetrieben, Schönheitspflege (Kosmetik, Maniküre, Pediküre)" & _
            ""
        Me.grpBHV52_53.Location = New System.Drawing.Point(0, 8800)
        Me.grpBHV52_53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV52_53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV52_53.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV52_53.Name = "grpBHV52_53"
        Me.grpBHV52_53.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV52_53.Size = New System.Drawing.Size(944, 225)
        Me.grpBHV52_53.TabIndex = 10
        '
        'risiko115101
        '
        Me.risiko115101.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko115101.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko115101.EditableBeitragssatz = False
        Me.risiko115101.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko115101.Infotext = ""
        Me.risiko115101.LabelBS = "Beitragssatz"
        Me.risiko115101.LabelMenge = "Menge"
        Me.risiko115101.LabelRisiko = "Risiko"
        Me.risiko115101.Location = New System.Drawing.Point(15, 30)
        Me.risiko115101.ManuellerBS = False
        Me.risiko115101.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko115101.Name = "risiko115101"
        Me.risiko115101.ShowBeitrag = True
        Me.risiko115101.ShowControl = False
        Me.risiko115101.ShowInfo = True
        Me.risiko115101.ShowMenge = False
        Me.risiko115101.ShowMindestbeitrag = False
        Me.risiko115101.Size = New System.Drawing.Size(928, 56)
        Me.risiko115101.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko115101.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko115101.SuffixMenge = " "
        Me.risiko115101.TabIndex = 0
        Me.risiko115101.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko115101.Wagnis = Nothing
        '
        'risiko115102
        '
        Me.risiko115102.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko115102.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko115102.EditableBeitragssatz = False
        Me.risiko115102.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko115102.Infotext = ""
        Me.risiko115102.LabelBS = "Beitragssatz"
        Me.risiko115102.LabelMenge = "Menge"
        Me.risiko115102.LabelRisiko = "Risiko"
        Me.risiko115102.Location = New System.Drawing.Point(15, 118)
        Me.risiko115102.ManuellerBS = False
        Me.risiko115102.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko115102.Name = "risiko115102"
        Me.risiko115102.ShowBeitrag = True
        Me.risiko115102.ShowControl = False
        Me.risiko115102.ShowInfo = True
        Me.risiko115102.ShowMenge = False
        Me.risiko115102.ShowMindestbeitrag = False
        Me.risiko115102.Size = New System.Drawing.Size(928, 56)
        Me.risiko115102.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko115102.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko115102.SuffixMenge = " "
        Me.risiko115102.TabIndex = 1
        Me.risiko115102.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko115102.Wagnis = Nothing
        '
        'grpBHV50_51
        '
        Me.grpBHV50_51.AktivesPanel = True
        Me.grpBHV50_51.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV50_51.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV50_51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV50_51.Appearance.Options.UseBackColor = True
        Me.grpBHV50_51.Appearance.Options.UseBorderColor = True
        Me.grpBHV50_51.Appearance.Options.UseFont = True
        Me.grpBHV50_51.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV50_51.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV50_51.AppearanceCaption.Options.UseFont = True
        Me.grpBHV50_51.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV50_51.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV50_51.Controls.Add(Me.risiko196400)
        Me.grpBHV50_51.Controls.Add(Me.risiko152407)
        Me.grpBHV50_51.Label = "Zeltverleih"
        Me.grpBHV50_51.Location = New System.Drawing.Point(0, 6282)
        Me.grpBHV50_51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV50_51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV50_51.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV50_51.Name = "grpBHV50_51"
        Me.grpBHV50_51.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV50_51.Size = New System.Drawing.Size(944, 225)
        Me.grpBHV50_51.TabIndex = 9
        '
        'risiko196400
        '
        Me.risiko196400.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko196400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko196400.EditableBeitragssatz = False
        Me.risiko196400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko196400.Infotext = ""
        Me.risiko196400.LabelBS = "Beitragssatz"
        Me.risiko196400.LabelMenge = "Menge"
        Me.risiko196400.LabelRisiko = "Risiko"
        Me.risiko196400.Location = New System.Drawing.Point(15, 30)
        Me.risiko196400.ManuellerBS = False
        Me.risiko196400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko196400.Name = "risiko196400"
        Me.risiko196400.ShowBeitrag = True
        Me.risiko196400.ShowControl = False
        Me.risiko196400.ShowInfo = True
        Me.risiko196400.ShowMenge = True
        Me.risiko196400.ShowMindestbeitrag = False
        Me.risiko196400.Size = New System.Drawing.Size(928, 88)
        Me.risiko196400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko196400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko196400.SuffixMenge = " "
        Me.risiko196400.TabIndex = 0
        Me.risiko196400.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko196400.Wagnis = Nothing
        '
        'risiko152407
        '
        Me.risiko152407.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko152407.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko152407.EditableBeitragssatz = False
        Me.risiko152407.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko152407.Infotext = ""
        Me.risiko152407.LabelBS = "Beitragssatz"
        Me.risiko152407.LabelMenge = "Menge"
        Me.risiko152407.LabelRisiko = "Risiko"
        Me.risiko152407.Location = New System.Drawing.Point(15, 118)
        Me.risiko152407.ManuellerBS = False
        Me.risiko152407.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko152407.Name = "risiko152407"
        Me.risiko152407.ShowBeitrag = True
        Me.risiko152407.ShowControl = False
        Me.risiko152407.ShowInfo = True
        Me.risiko152407.ShowMenge = True
        Me.risiko152407.ShowMindestbeitrag = False
        Me.risiko152407.Size = New System.Drawing.Size(928, 88)
        Me.risiko152407.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko152407.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko152407.SuffixMenge = " "
        Me.risiko152407.TabIndex = 1
        Me.risiko152407.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko152407.Wagnis = Nothing
        '
        'grpBHV49
        '
        Me.grpBHV49.AktivesPanel = True
        Me.grpBHV49.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV49.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV49.Appearance.Options.UseBackColor = True
        Me.grpBHV49.Appearance.Options.UseBorderColor = True
        Me.grpBHV49.Appearance.Options.UseFont = True
        Me.grpBHV49.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBHV49.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV49.AppearanceCaption.Options.UseFont = True
        Me.grpBHV49.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV49.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV49.Controls.Add(Me.risiko495000)
        Me.grpBHV49.Label = "Abgabe Speisen und Getränke" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpBHV49.Location = New System.Drawing.Point(0, 3694)
        Me.grpBHV49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV49.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV49.Name = "grpBHV49"
        Me.grpBHV49.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV49.Size = New System.Drawing.Size(944, 101)
        Me.grpBHV49.TabIndex = 8
        '
        'risiko495000
        '
        Me.risiko495000.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko495000.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko495000.EditableBeitragssatz = False
        Me.risiko495000.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko495000.Infotext = ""
        Me.risiko495000.LabelBS = "Beitragssatz"
        Me.risiko495000.LabelMenge = "Menge"
        Me.risiko495000.LabelRisiko = "Risiko"
        Me.risiko495000.Location = New System.Drawing.Point(15, 30)
        Me.risiko495000.ManuellerBS = False
        Me.risiko495000.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko495000.Name = "risiko495000"
        Me.risiko495000.ShowBeitrag = True
        Me.risiko495000.ShowControl = False
        Me.risiko495000.ShowInfo = True
        Me.risiko495000.ShowMenge = False
        Me.risiko495000.ShowMindestbeitrag = False
        Me.risiko495000.Size = New System.Drawing.Size(928, 56)
        Me.risiko495000.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko495000.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko495000.SuffixMenge = " "
        Me.risiko495000.TabIndex = 0
        Me.risiko495000.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko495000.Wagnis = Nothing
        '
        'grpBHV47_48
        '
        Me.grpBHV47_48.AktivesPanel = True
        Me.grpBHV47_48.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV47_48.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV47_48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV47_48.Appearance.Options.UseBackColor = True
        Me.grpBHV47_48.Appearance.Options.UseBorderColor = True
        Me.grpBHV47_48.Appearance.Options.UseFont = True
        Me.grpBHV47_48.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV47_48.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV47_48.AppearanceCaption.Options.UseFont = True
        Me.grpBHV47_48.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV47_48.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV47_48.Controls.Add(Me.risiko136400)
        Me.grpBHV47_48.Controls.Add(Me.risiko136600)
        Me.grpBHV47_48.Label = "Schädlingsbekämpfung"
        Me.grpBHV47_48.Location = New System.Drawing.Point(0, 3459)
        Me.grpBHV47_48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV47_48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV47_48.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV47_48.Name = "grpBHV47_48"
        Me.grpBHV47_48.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV47_48.Size = New System.Drawing.Size(944, 225)
        Me.grpBHV47_48.TabIndex = 7
        '
        'risiko136400
        '
        Me.risiko136400.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko136400.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko136400.EditableBeitragssatz = False
        Me.risiko136400.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko136400.Infotext = ""
        Me.risiko136400.LabelBS = "Beitragssatz"
        Me.risiko136400.LabelMenge = "Menge"
        Me.risiko136400.LabelRisiko = "Risiko"
        Me.risiko136400.Location = New System.Drawing.Point(15, 30)
        Me.risiko136400.ManuellerBS = False
        Me.risiko136400.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko136400.Name = "risiko136400"
        Me.risiko136400.ShowBeitrag = True
        Me.risiko136400.ShowControl = False
        Me.risiko136400.ShowInfo = True
        Me.risiko136400.ShowMenge = True
        Me.risiko136400.ShowMindestbeitrag = False
        Me.risiko136400.Size = New System.Drawing.Size(928, 88)
        Me.risiko136400.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko136400.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko136400.SuffixMenge = " "
        Me.risiko136400.TabIndex = 0
        Me.risiko136400.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko136400.Wagnis = Nothing
        '
        'risiko136600
        '
        Me.risiko136600.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko136600.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko136600.EditableBeitragssatz = False
        Me.risiko136600.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko136600.Infotext = ""
        Me.risiko136600.LabelBS = "Beitragssatz"
        Me.risiko136600.LabelMenge = "Menge"
        Me.risiko136600.LabelRisiko = "Risiko"
        Me.risiko136600.Location = New System.Drawing.Point(15, 118)
        Me.risiko136600.ManuellerBS = False
        Me.risiko136600.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko136600.Name = "risiko136600"
        Me.risiko136600.ShowBeitrag = True
        Me.risiko136600.ShowControl = False
        Me.risiko136600.ShowInfo = True
        Me.risiko136600.ShowMenge = True
        Me.risiko136600.ShowMindestbeitrag = False
        Me.risiko136600.Size = New System.Drawing.Size(928, 88)
        Me.risiko136600.Skalierungsfaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.risiko136600.SuffixBeitragssatz = "€ / Mengeneinheit"
        Me.risiko136600.SuffixMenge = " "
        Me.risiko136600.TabIndex = 1
        Me.risiko136600.Tarif = Tarifrechner.clsRisiko.TarifEnum.kein
        Me.risiko136600.Wagnis = Nothing
        '
        'grpBHV46
        '
        Me.grpBHV46.AktivesPanel = True
        Me.grpBHV46.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpBHV46.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpBHV46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV46.Appearance.Options.UseBackColor = True
        Me.grpBHV46.Appearance.Options.UseBorderColor = True
        Me.grpBHV46.Appearance.Options.UseFont = True
        Me.grpBHV46.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grpBHV46.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpBHV46.AppearanceCaption.Options.UseFont = True
        Me.grpBHV46.AppearanceCaption.Options.UseForeColor = True
        Me.grpBHV46.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBHV46.Controls.Add(Me.risiko300200)
        Me.grpBHV46.Label = "Wanderschäfer"
        Me.grpBHV46.Location = New System.Drawing.Point(0, 164)
        Me.grpBHV46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBHV46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBHV46.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBHV46.Name = "grpBHV46"
        Me.grpBHV46.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBHV46.Size = New System.Drawing.Size(944, 136)
        Me.grpBHV46.TabIndex = 6
        '
        'risiko300200
        '
        Me.risiko300200.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.risiko300200.BeitragsfreierBetrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300200.EditableBeitragssatz = False
        Me.risiko300200.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.risiko300200.Infotext = ""
        Me.risiko300200.LabelBS = "Beitragssatz"
        Me.risiko300200.LabelMenge = "Menge"
        Me.risiko300200.LabelRisiko = "Zeile 1"
        Me.risiko300200.Location = New System.Drawing.Point(15, 30)
        Me.risiko300200.ManuellerBS = False
        Me.risiko300200.MindestMenge = New Decimal(New Integer() {0, 0, 0, 0})
        Me.risiko300200.Name = "risiko300200"
        Me.risiko300200.ShowBeitrag = True
        Me.risiko300200.ShowControl = False
        Me.risiko300200.ShowInfo = True
        Me.risiko300200.ShowMenge = True
        Me.risiko300200.ShowMindestbeitrag = False
        Me.risiko300200.Size = New System.Drawing.Size(928, 88)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
