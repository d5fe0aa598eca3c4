Imports RentadorGDV.Schnittstelle
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHaftVersicherungsumfang))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp04Saison = New Tarifrechner.genGroupBox
        Me.info04Saison = New System.Windows.Forms.PictureBox
        Me.chkSaisonbetrieb = New Tarifrechner.genCheckEdit
        Me.lblVon = New Tarifrechner.genLabel
        Me.lblFrage01_02 = New Tarifrechner.genLabel
        Me.txtBis = New Tarifrechner.genTextEdit
        Me.txtVon = New Tarifrechner.genTextEdit
        Me.suffixGeburtsdatum = New Tarifrechner.genLabel
        Me.GenLabel8 = New Tarifrechner.genLabel
        Me.GenLabel6 = New Tarifrechner.genLabel
        Me.grp03AbweichendeBeitragsermittlung = New Tarifrechner.genGroupBox
        Me.sufBeitragAlternativ = New Tarifrechner.genLabelEUR
        Me.cmdResetAAdB = New DevExpress.XtraEditors.SimpleButton
        Me.cmdUmrechnungsfaktor = New DevExpress.XtraEditors.SimpleButton
        Me.headBeitragAlternativ = New Tarifrechner.genLabel
        Me.curBeitragAlternativ = New Tarifrechner.genNumericEdit
        Me.sufMinBeitragAlternativ = New Tarifrechner.genLabelEUR
        Me.sufBSWagnisAlternativ = New Tarifrechner.genLabelEUR
        Me.curMinBeitragAlternativ = New Tarifrechner.genNumericEdit
        Me.lblMinBeitragAlternativ = New Tarifrechner.genLabel
        Me.bsWagnisAlternativ = New Tarifrechner.genNumericEdit
        Me.lblBSWagnisAlternativ = New Tarifrechner.genLabel
        Me.sufWagnisAlternativ = New Tarifrechner.genLabelEUR
        Me.curWagnisAlternativ = New Tarifrechner.genNumericEdit
        Me.lblWagnisAlternativ = New Tarifrechner.genLabel
        Me.cmbBezugsgröße = New Tarifrechner.genComboBox
        Me.lblBezugsgröße = New Tarifrechner.genLabel
        Me.grp02Beitragsermittlung = New Tarifrechner.genGroupBox
        Me.sufRisikozuschlag = New Tarifrechner.genLabelEUR
        Me.perRisikozuschlag = New Tarifrechner.genNumericEdit
        Me.chkRisikozuschlag = New Tarifrechner.genCheckEdit
        Me.info02Beitragsermittlung = New System.Windows.Forms.PictureBox
        Me.suffixSondernachlass = New Tarifrechner.genLabelEUR
        Me.perSondernachlass = New Tarifrechner.genNumericEdit
        Me.chkSondernachlass = New Tarifrechner.genCheckEdit
        Me.intAnzFilialen = New Tarifrechner.genNumericEdit
        Me.lblAnzFilialen = New Tarifrechner.genLabel
        Me.sufBeitrag2 = New Tarifrechner.genLabelEUR
        Me.sufMinBeitrag2 = New Tarifrechner.genLabelEUR
        Me.chkMitversicherungFilialen = New Tarifrechner.genCheckEdit
        Me.sufRisiko2 = New Tarifrechner.genLabelEUR
        Me.curBeitrag2 = New Tarifrechner.genNumericEdit
        Me.curMinBeitrag2 = New Tarifrechner.genNumericEdit
        Me.bsRisiko2 = New Tarifrechner.genNumericEdit
        Me.sufBeitrag1 = New Tarifrechner.genLabelEUR
        Me.sufMinBeitrag1 = New Tarifrechner.genLabelEUR
        Me.sufRisiko1 = New Tarifrechner.genLabelEUR
        Me.headBeitrag = New Tarifrechner.genLabel
        Me.curBeitrag1 = New Tarifrechner.genNumericEdit
        Me.headMinBeitrag = New Tarifrechner.genLabel
        Me.curMinBeitrag1 = New Tarifrechner.genNumericEdit
        Me.headRisiko = New Tarifrechner.genLabel
        Me.bsRisiko1 = New Tarifrechner.genNumericEdit
        Me.sufRisikosumme2 = New Tarifrechner.genLabelEUR
        Me.curRisikosumme2 = New Tarifrechner.genNumericEdit
        Me.lblRisikosumme2 = New Tarifrechner.genLabel
        Me.sufRisikosumme1 = New Tarifrechner.genLabelEUR
        Me.curRisikosumme1 = New Tarifrechner.genNumericEdit
        Me.lblRisikosumme1 = New Tarifrechner.genLabel
        Me.grp04Selbstbehalte = New Tarifrechner.genGroupBox
        Me.lblSachschadenRabattsatz = New Tarifrechner.genLabel
        Me.sufSachschadenRabattsatz = New Tarifrechner.genLabelEUR
        Me.lblSachschadenSB = New Tarifrechner.genLabel
        Me.cmbSachschadenSB = New Tarifrechner.genComboBox
        Me.perSachschadenRabattsatz = New Tarifrechner.genNumericEdit
        Me.grp01Versicherungsumfang = New Tarifrechner.genGroupBox
        Me.info01Versicherungsumfang = New System.Windows.Forms.PictureBox
        Me.cmbVersicherungssumme = New Tarifrechner.genComboBox
        Me.sufVertragsmaximierung = New Tarifrechner.genLabelEUR
        Me.cmbPauschal = New Tarifrechner.genComboBox
        Me.lblVersicherungssumme = New Tarifrechner.genLabel
        Me.lblVSUSachschäden = New Tarifrechner.genLabel
        Me.lblPauschal = New Tarifrechner.genLabel
        Me.curVSUPersonenschäden = New Tarifrechner.genNumericEdit
        Me.intVertragsmaximierung = New Tarifrechner.genNumericEdit
        Me.lblVertragsmaximierung = New Tarifrechner.genLabel
        Me.lblVSUPersonenschäden = New Tarifrechner.genLabel
        Me.sufVSUPersonenschäden = New Tarifrechner.genLabelEUR
        Me.curPersonenmaximierung = New Tarifrechner.genNumericEdit
        Me.sufVSUVermögensschäden = New Tarifrechner.genLabelEUR
        Me.sufPersonenmaximierung = New Tarifrechner.genLabelEUR
        Me.sufVSUSachschäden = New Tarifrechner.genLabelEUR
        Me.lblPersonenmaximierung = New Tarifrechner.genLabel
        Me.curVSUVermögensschäden = New Tarifrechner.genNumericEdit
        Me.lblVSUVermögensschäden = New Tarifrechner.genLabel
        Me.curVSUSachschäden = New Tarifrechner.genNumericEdit
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Saison, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Saison.SuspendLayout()
        CType(Me.info04Saison, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSaisonbetrieb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03AbweichendeBeitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03AbweichendeBeitragsermittlung.SuspendLayout()
        CType(Me.curBeitragAlternativ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMinBeitragAlternativ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWagnisAlternativ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curWagnisAlternativ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBezugsgröße.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02Beitragsermittlung.SuspendLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.info02Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnzFilialen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMitversicherungFilialen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMinBeitrag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRisiko2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMinBeitrag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRisiko1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRisikosumme2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRisikosumme1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Selbstbehalte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Selbstbehalte.SuspendLayout()
        CType(Me.cmbSachschadenSB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSachschadenRabattsatz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Versicherungsumfang.SuspendLayout()
        CType(Me.info01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVersicherungssumme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPauschal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUPersonenschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intVertragsmaximierung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curPersonenmaximierung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUVermögensschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUSachschäden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grp04Saison
        '
        Me.grp04Saison.AktivesPanel = True
        Me.grp04Saison.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Saison.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Saison.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grp04Saison.Appearance.Options.UseBackColor = True
        Me.grp04Saison.Appearance.Options.UseBorderColor = True
        Me.grp04Saison.Appearance.Options.UseFont = True
        Me.grp04Saison.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grp04Saison.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Saison.AppearanceCaption.Options.UseFont = True
        Me.grp04Saison.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Saison.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Saison.Controls.Add(Me.info04Saison)
        Me.grp04Saison.Controls.Add(Me.chkSaisonbetrieb)
        Me.grp04Saison.Controls.Add(Me.lblVon)
        Me.grp04Saison.Controls.Add(Me.lblFrage01_02)
        Me.grp04Saison.Controls.Add(Me.txtBis)
        Me.grp04Saison.Controls.Add(Me.txtVon)
        Me.grp04Saison.Controls.Add(Me.suffixGeburtsdatum)
        Me.grp04Saison.Controls.Add(Me.GenLabel8)
        Me.grp04Saison.Controls.Add(Me.GenLabel6)
        Me.grp04Saison.FireScrollEventOnMouseWheel = True
        Me.grp04Saison.Label = "Saisonbetrieb"
        Me.grp04Saison.Location = New System.Drawing.Point(0, 787)
        Me.grp04Saison.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Saison.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Saison.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Saison.Name = "grp04Saison"
        Me.grp04Saison.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Saison.Size = New System.Drawing.Size(944, 101)
        Me.grp04Saison.TabIndex = 4
        Me.grp04Saison.UseDisabledStatePainter = False
        '
        'info04Saison
        '
        Me.info04Saison.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info04Saison.Image = CType(resources.GetObject("info04Saison.Image"), System.Drawing.Image)
        Me.info04Saison.Location = New System.Drawing.Point(923, 18)
        Me.info04Saison.Margin = New System.Windows.Forms.Padding(0)
        Me.info04Saison.Name = "info04Saison"
        Me.info04Saison.Size = New System.Drawing.Size(14, 14)
        Me.info04Saison.TabIndex = 31
        Me.info04Saison.TabStop = False
        Me.info04Saison.Visible = False
        '
        'chkSaisonbetrieb
        '
        Me.chkSaisonbetrieb.Fehlermeldung = Nothing
        Me.chkSaisonbetrieb.IsError = False
        Me.chkSaisonbetrieb.IsPflichtfeld = False
        Me.chkSaisonbetrieb.KillCheckByDisabling = False
        Me.chkSaisonbetrieb.Location = New System.Drawing.Point(17, 31)
        Me.chkSaisonbetrieb.Margin = New System.Windows.Forms.Padding(10, 6, 10, 5)
        Me.chkSaisonbetrieb.Name = "chkSaisonbetrieb"
        Me.chkSaisonbetrieb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkSaisonbetrieb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSaisonbetrieb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkSaisonbetrieb.Properties.Appearance.Options.UseBackColor = True
        Me.chkSaisonbetrieb.Properties.Appearance.Options.UseFont = True
        Me.chkSaisonbetrieb.Properties.Appearance.Options.UseForeColor = True
        Me.chkSaisonbetrieb.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSaisonbetrieb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkSaisonbetrieb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkSaisonbetrieb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkSaisonbetrieb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkSaisonbetrieb.Properties.Caption = "Es handelt sich um einen Saisonbetrieb."
        Me.chkSaisonbetrieb.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkSaisonbetrieb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSaisonbetrieb.Size = New System.Drawing.Size(281, 19)
        Me.chkSaisonbetrieb.TabIndex = 0
        '
        'lblVon
        '
        Me.lblVon.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblVon.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVon.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVon.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblVon.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVon.Location = New System.Drawing.Point(337, 66)
        Me.lblVon.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblVon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblVon.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblVon.Name = "lblVon"
        Me.lblVon.Size = New System.Drawing.Size(23, 14)
        Me.lblVon.TabIndex = 2
        Me.lblVon.Text = "von"
        '
        'lblFrage01_02
        '
        Me.lblFrage01_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage01_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage01_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage01_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage01_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFrage01_02.Location = New System.Drawing.Point(37, 66)
        Me.lblFrage01_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage01_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage01_02.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage01_02.Name = "lblFrage01_02"
        Me.lblFrage01_02.Size = New System.Drawing.Size(293, 14)
        Me.lblFrage01_02.TabIndex = 1
        Me.lblFrage01_02.Text = "Das Unternehmen ist geschlossen im Zeitraum"
        '
        'txtBis
        '
        Me.txtBis.Fehlermeldung = Nothing
        Me.txtBis.HideValueByDisabling = True
        Me.txtBis.IsError = False
        Me.txtBis.IsPflichtfeld = False
        Me.txtBis.IsReadOnly = False
        Me.txtBis.KillValueByDisabling = False
        Me.txtBis.Location = New System.Drawing.Point(539, 61)
        Me.txtBis.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtBis.Name = "txtBis"
        Me.txtBis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBis.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBis.Properties.Appearance.Options.UseFont = True
        Me.txtBis.Properties.Appearance.Options.UseForeColor = True
        Me.txtBis.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBis.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBis.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBis.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBis.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBis.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBis.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBis.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtBis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtBis.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBis.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBis.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBis.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBis.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBis.Properties.AutoHeight = False
        Me.txtBis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtBis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBis.Properties.MaxLength = 6
        Me.txtBis.Size = New System.Drawing.Size(65, 25)
        Me.txtBis.TabIndex = 6
        '
        'txtVon
        '
        Me.txtVon.Fehlermeldung = Nothing
        Me.txtVon.HideValueByDisabling = True
        Me.txtVon.IsError = False
        Me.txtVon.IsPflichtfeld = False
        Me.txtVon.IsReadOnly = False
        Me.txtVon.KillValueByDisabling = False
        Me.txtVon.Location = New System.Drawing.Point(368, 61)
        Me.txtVon.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtVon.Name = "txtVon"
        Me.txtVon.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVon.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtVon.Properties.Appearance.Options.UseFont = True
        Me.txtVon.Properties.Appearance.Options.UseForeColor = True
        Me.txtVon.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVon.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVon.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtVon.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVon.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVon.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVon.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtVon.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVon.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVon.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVon.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVon.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVon.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtVon.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtVon.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtVon.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVon.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVon.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVon.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtVon.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtVon.Properties.AutoHeight = False
        Me.txtVon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtVon.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtVon.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtVon.Properties.MaxLength = 6
        Me.txtVon.Size = New System.Drawing.Size(65, 25)
        Me.txtVon.TabIndex = 3
        '
        'suffixGeburtsdatum
        '
        Me.suffixGeburtsdatum.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.suffixGeburtsdatum.Appearance.ForeColor = System.Drawing.Color.Black
        Me.suffixGeburtsdatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.suffixGeburtsdatum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.suffixGeburtsdatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.suffixGeburtsdatum.Location = New System.Drawing.Point(439, 66)
        Me.suffixGeburtsdatum.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.suffixGeburtsdatum.LookAndFeel.UseDefaultLookAndFeel = False
        Me.suffixGeburtsdatum.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.suffixGeburtsdatum.Name = "suffixGeburtsdatum"
        Me.suffixGeburtsdatum.Size = New System.Drawing.Size(52, 14)
        Me.suffixGeburtsdatum.TabIndex = 4
        Me.suffixGeburtsdatum.Text = "(TT.MM.)"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel8.Location = New System.Drawing.Point(508, 66)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(18, 14)
        Me.GenLabel8.TabIndex = 5
        Me.GenLabel8.Text = "bis"
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(610, 66)
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(52, 14)
        Me.GenLabel6.TabIndex = 7
        Me.GenLabel6.Text = "(TT.MM.)"
        '
        'grp03AbweichendeBeitragsermittlung
        '
        Me.grp03AbweichendeBeitragsermittlung.AktivesPanel = True
        Me.grp03AbweichendeBeitragsermittlung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03AbweichendeBeitragsermittlung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03AbweichendeBeitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.grp03AbweichendeBeitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp03AbweichendeBeitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp03AbweichendeBeitragsermittlung.Appearance.Options.UseFont = True
        Me.grp03AbweichendeBeitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.grp03AbweichendeBeitragsermittlung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03AbweichendeBeitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp03AbweichendeBeitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp03AbweichendeBeitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.sufBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.cmdResetAAdB)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.cmdUmrechnungsfaktor)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.headBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.curBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.sufMinBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.sufBSWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.curMinBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.lblMinBeitragAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.bsWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.lblBSWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.sufWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.curWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.lblWagnisAlternativ)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.cmbBezugsgröße)
        Me.grp03AbweichendeBeitragsermittlung.Controls.Add(Me.lblBezugsgröße)
        Me.grp03AbweichendeBeitragsermittlung.FireScrollEventOnMouseWheel = True
        Me.grp03AbweichendeBeitragsermittlung.Label = "Abweichende Art der Beitragsermittlung"
        Me.grp03AbweichendeBeitragsermittlung.Location = New System.Drawing.Point(0, 520)
        Me.grp03AbweichendeBeitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03AbweichendeBeitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03AbweichendeBeitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03AbweichendeBeitragsermittlung.Name = "grp03AbweichendeBeitragsermittlung"
        Me.grp03AbweichendeBeitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03AbweichendeBeitragsermittlung.Size = New System.Drawing.Size(944, 167)
        Me.grp03AbweichendeBeitragsermittlung.TabIndex = 2
        Me.grp03AbweichendeBeitragsermittlung.UseDisabledStatePainter = False
        '
        'sufBeitragAlternativ
        '
        Me.sufBeitragAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufBeitragAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufBeitragAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufBeitragAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufBeitragAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufBeitragAlternativ.Location = New System.Drawing.Point(896, 131)
        Me.sufBeitragAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufBeitragAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufBeitragAlternativ.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.sufBeitragAlternativ.Name = "sufBeitragAlternativ"
        Me.sufBeitragAlternativ.Size = New System.Drawing.Size(8, 16)
        Me.sufBeitragAlternativ.TabIndex = 22
        Me.sufBeitragAlternativ.Text = "€"
        '
        'cmdResetAAdB
        '
        Me.cmdResetAAdB.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdResetAAdB.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdResetAAdB.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdResetAAdB.Appearance.Options.UseBackColor = True
        Me.cmdResetAAdB.Appearance.Options.UseFont = True
        Me.cmdResetAAdB.Appearance.Options.UseForeColor = True
        Me.cmdResetAAdB.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdResetAAdB.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdResetAAdB.Location = New System.Drawing.Point(539, 132)
        Me.cmdResetAAdB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdResetAAdB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdResetAAdB.Name = "cmdResetAAdB"
        Me.cmdResetAAdB.Size = New System.Drawing.Size(173, 20)
        Me.cmdResetAAdB.TabIndex = 24
        Me.cmdResetAAdB.TabStop = False
        Me.cmdResetAAdB.Text = "Angaben zurücksetzen"
        '
        'cmdUmrechnungsfaktor
        '
        Me.cmdUmrechnungsfaktor.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdUmrechnungsfaktor.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdUmrechnungsfaktor.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdUmrechnungsfaktor.Appearance.Options.UseBackColor = True
        Me.cmdUmrechnungsfaktor.Appearance.Options.UseFont = True
        Me.cmdUmrechnungsfaktor.Appearance.Options.UseForeColor = True
        Me.cmdUmrechnungsfaktor.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdUmrechnungsfaktor.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdUmrechnungsfaktor.Location = New System.Drawing.Point(539, 95)
        Me.cmdUmrechnungsfaktor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdUmrechnungsfaktor.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdUmrechnungsfaktor.Name = "cmdUmrechnungsfaktor"
        Me.cmdUmrechnungsfaktor.Size = New System.Drawing.Size(173, 20)
        Me.cmdUmrechnungsfaktor.TabIndex = 23
        Me.cmdUmrechnungsfaktor.TabStop = False
        Me.cmdUmrechnungsfaktor.Text = "GDV-Umrechnungsfaktor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'headBeitragAlternativ
        '
        Me.headBeitragAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.headBeitragAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.headBeitragAlternativ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.headBeitragAlternativ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.headBeitragAlternativ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.headBeitragAlternativ.Location = New System.Drawing.Point(812, 107)
        Me.headBeitragAlternativ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.headBeitragAlternativ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.headBeitragAlternativ.Margin = New System.Windows.Forms.Padding(10, 8, 10, 0)
        Me.headBeitragAlternativ.Name = "headBeitragAlternativ"
        Me.headBeitragAlternativ.Size = New System.Drawing.Size(125, 16)
        Me.headBeitragAlternativ.TabIndex = 20
        Me.headBeitragAlternativ.Text = "Jahresnettobeitrag"
        '
        'curBeitragAlternativ
        '
        Me.curBeitragAlternativ.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragAlternativ.EditValue = ""
        Me.curBeitragAlternativ.Fehlermeldung = Nothing
        Me.curBeitragAlternativ.HideValueByDisabling = False
        Me.curBeitragAlternativ.IsError = False
        Me.curBeitragAlternativ.IsPflichtfeld = False
        Me.curBeitragAlternativ.IsReadOnly = True
        Me.curBeitragAlternativ.KillValueByDisabling = True
        Me.curBeitragAlternativ.Location = New System.Drawing.Point(812, 127)
        Me.curBeitragAlternativ.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curBeitragAlternativ.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBeitragAlternativ.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBeitragAlternativ.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBeitragAlternativ.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBeitragAlternativ.Name = "curBeitragAlternativ"
        Me.curBeitragAlternativ.NullByDisabled = True
        Me.curBeitragAlternativ.NumericFormat = "n2"
        Me.curBeitragAlternativ.Precision = 2
        Me.curBeitragAlternativ.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBeitragAlternativ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragAlternativ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBeitragAlternativ.Properties.Appearance.Options.UseFont = True
        Me.curBeitragAlternativ.Properties.Appearance.Options.UseForeColor = True
        Me.curBeitragAlternativ.Properties.Appearance.Options.UseTextOptions = True
        Me.curBeitragAlternativ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragAlternativ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBeitragAlternativ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragAlternativ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragAlternativ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBeitragAlternativ.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBeitragAlternativ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBeitragAlternativ.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.curBeitragAlternativ.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBeitragAlternativ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBeitragAlternativ.Properties.AutoHeight = False
        Me.curBeitragAlternativ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBeitragAlternativ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBeitragAlternativ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBeitragAlternativ.Properties.ReadOnly = True
        Me.curBeitragAlternativ.Round1000 = False
        Me.curBeitragAlternativ.ShowErrorMsg = True
        Me.curBeitragAlternativ.ShowZeroValue = False
        Me.curBeitragAlternativ.Size = New System.Drawing.Size(80, 25)
        Me.curBeitragAlternativ.TabIndex = 21
        Me.curBeitragAlternativ.TabStop = False
        '
        'sufMinBeitragAlternativ
        '
        Me.sufMinBeitragAlternativ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufMinBeitragAlternativ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()

    End Sub

End Class
