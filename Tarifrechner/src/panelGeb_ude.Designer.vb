Partial Class panelGebäudeGlas
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeGlas))
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grp04Nachlass = New genGroupBox
        Me.chkNachlass624 = New genCheckEdit
        Me.GenLabelEUR1 = New genLabelEUR
        Me.GenLabel3 = New genLabel
        Me.perNL624 = New genNumericEdit
        Me.curNL624 = New genNumericEdit
        Me.GenLabel4 = New genLabel
        Me.GenLabel5 = New genLabel
        Me.lblNachlass624 = New genLabel
        Me.grp07Beitragsermittlung = New genGroupBox
        Me.lblRisikozuschlag = New genLabel
        Me.curZwischensumme0a = New genNumericEdit
        Me.perRisikozuschlag = New genNumericEdit
        Me.GenLabel2 = New genLabel
        Me.GenLabelEUR42 = New genLabelEUR
        Me.GenLabelEUR44 = New genLabelEUR
        Me.GenLabelEUR43 = New genLabelEUR
        Me.GenLabelEUR36 = New genLabelEUR
        Me.GenLabelEUR39 = New genLabelEUR
        Me.GenLabelEUR38 = New genLabelEUR
        Me.GenLabelEUR37 = New genLabelEUR
        Me.lblSondernachlass = New genLabel
        Me.LabelControl4 = New genLabel
        Me.curZwischensumme0b = New genNumericEdit
        Me.LabelControl1 = New genLabel
        Me.curBündelnachlass = New genNumericEdit
        Me.LabelControl2 = New genLabel
        Me.lblGesamtnachlass = New genLabel
        Me.perBündelnachlass = New genNumericEdit
        Me.perSondernachlass = New genNumericEdit
        Me.LabelControl3 = New genLabel
        Me.unitSondernachlass = New genLabel
        Me.curNettobeitrag = New genNumericEdit
        Me.curSondernachlass = New genNumericEdit
        Me.curDauernachlass = New genNumericEdit
        Me.lblBruttobeitrag = New genLabel
        Me.unitDauernachlass = New genLabel
        Me.perDauernachlass = New genNumericEdit
        Me.curBruttobeitrag = New genNumericEdit
        Me.lblNettobeitrag = New genLabel
        Me.lblDauernachlass = New genLabel
        Me.grp06Selbstbehalt = New genGroupBox
        Me.lblGlasSBBetrag = New genLabel
        Me.GenLabelEUR35 = New genLabelEUR
        Me.perGlasSB = New genNumericEdit
        Me.cmbGlasSB = New genComboBox
        Me.curGlasSBBetrag = New genNumericEdit
        Me.unitGlasSB = New genLabel
        Me.lblGlasSB = New genLabel
        Me.lblGlasSelbstbehalt = New genLabel
        Me.grp05Werbeanlagen = New genGroupBox
        Me.infoGlasWerbeanlagen = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR33 = New genLabelEUR
        Me.GenLabelEUR34 = New genLabelEUR
        Me.GenLabelEUR31 = New genLabelEUR
        Me.GenLabelEUR32 = New genLabelEUR
        Me.chkGlasWerbeanlagen = New genCheckEdit
        Me.bsEinschlussWerbeanlagen = New genNumericEdit
        Me.curErhoehungWerbeanlagen = New genNumericEdit
        Me.curEinschlussWerbeanlagen = New genNumericEdit
        Me.lblGlasSonderkosten = New genLabel
        Me.unitEinschlussWerbeanlagen = New genLabel
        Me.lblGlasSonderkostenBeitrag = New genLabel
        Me.lblErhoehungWerbeanlagen = New genLabel
        Me.lblGlasSonderkostenErhoehung = New genLabel
        Me.lblEinschlussWerbeanlagenBeitrag = New genLabel
        Me.lblEinschlussWerbeanlagen = New genLabel
        Me.curGlasSonderkostenBeitrag = New genNumericEdit
        Me.unitGlasSonderkosten = New genLabel
        Me.bsGlasSonderkosten = New genNumericEdit
        Me.curGlasSonderkostenErhoehung = New genNumericEdit
        Me.chkGlasSonderkosten = New genCheckEdit
        Me.grp03BesEinschluesse = New genGroupBox
        Me.GenLabelEUR30 = New genLabelEUR
        Me.GenLabelEUR29 = New genLabelEUR
        Me.chkGlasSonnenkollektoren = New genCheckEdit
        Me.bsEinschlussSonnenkollektoren = New genNumericEdit
        Me.curErhoehungSonnenkollektoren = New genNumericEdit
        Me.curEinschlussSonnenkollektoren = New genNumericEdit
        Me.unitEinschlussSonnenkollektoren = New genLabel
        Me.lblEntschaediungsgrenze = New genLabel
        Me.lblGlasEinschlussBeitrag2 = New genLabel
        Me.lblGlasEinschlussBS2 = New genLabel
        Me.grp02ZusEinschluesse = New genGroupBox
        Me.info02ZusEinschluesse = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR23 = New genLabelEUR
        Me.GenLabelEUR22 = New genLabelEUR
        Me.GenLabelEUR21 = New genLabelEUR
        Me.GenLabelEUR20 = New genLabelEUR
        Me.GenLabelEUR14 = New genLabelEUR
        Me.GenLabelEUR13 = New genLabelEUR
        Me.GenLabelEUR12 = New genLabelEUR
        Me.GenLabelEUR11 = New genLabelEUR
        Me.lblGlasEinschlussGrenze = New genLabel
        Me.lblGlasEinschlussBeitrag = New genLabel
        Me.lblGlasEinschlussBS = New genLabel
        Me.curErhoehung1 = New genNumericEdit
        Me.curEinschluss1 = New genNumericEdit
        Me.bsEinschluss1 = New genNumericEdit
        Me.curErhoehung2 = New genNumericEdit
        Me.unitEinschluss1 = New genLabel
        Me.curEinschluss2 = New genNumericEdit
        Me.bsEinschluss2 = New genNumericEdit
        Me.curErhoehung3 = New genNumericEdit
        Me.unitEinschluss2 = New genLabel
        Me.curEinschluss3 = New genNumericEdit
        Me.bsEinschluss3 = New genNumericEdit
        Me.curErhoehung4 = New genNumericEdit
        Me.unitEinschluss3 = New genLabel
        Me.curEinschluss4 = New genNumericEdit
        Me.bsEinschluss4 = New genNumericEdit
        Me.unitEinschluss4 = New genLabel
        Me.chkEinschluss4 = New genCheckEdit
        Me.chkEinschluss3 = New genCheckEdit
        Me.chkEinschluss2 = New genCheckEdit
        Me.chkEinschluss1 = New genCheckEdit
        Me.grpGlas1 = New genGroupBox
        Me.infoGlas1 = New System.Windows.Forms.PictureBox
        Me.sufCalc_GG_VSU1 = New genLabelEUR
        Me.lblCalc_GG_VSU1 = New genLabel
        Me.curCalc_GG_VSU1 = New genNumericEdit
        Me.chkGlasI = New genCheckEdit
        Me.GenLabelEUR10 = New genLabelEUR
        Me.GenLabelEUR7 = New genLabelEUR
        Me.GenLabelEUR3 = New genLabelEUR
        Me.GenLabelEUR2 = New genLabelEUR
        Me.GenLabelEUR5 = New genLabelEUR
        Me.unitBeitragsatzIII = New genLabel
        Me.curBeitragsatzI = New genNumericEdit
        Me.curBeitragI = New genNumericEdit
        Me.lblBeitragI = New genLabel
        Me.lblBeitragsatzI = New genLabel
        Me.chkGlasIII = New genCheckEdit
        Me.curBeitragIII = New genNumericEdit
        Me.bsBeitragsatzIII = New genNumericEdit
        Me.chkGlasIV = New genCheckEdit
        Me.intFlaecheIV = New genNumericEdit
        Me.curBeitragsatzIV = New genNumericEdit
        Me.lblFlaecheIV = New genLabel
        Me.curBeitragIV = New genNumericEdit
        Me.unitFlaecheIV = New genLabel
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04Nachlass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Nachlass.SuspendLayout()
        CType(Me.chkNachlass624.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perNL624.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNL624.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07Beitragsermittlung.SuspendLayout()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp06Selbstbehalt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06Selbstbehalt.SuspendLayout()
        CType(Me.perGlasSB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGlasSB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSBBetrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05Werbeanlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05Werbeanlagen.SuspendLayout()
        CType(Me.infoGlasWerbeanlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehungWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSonderkostenBeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSonderkostenErhoehung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03BesEinschluesse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03BesEinschluesse.SuspendLayout()
        CType(Me.chkGlasSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehungSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02ZusEinschluesse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02ZusEinschluesse.SuspendLayout()
        CType(Me.info02ZusEinschluesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlas1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlas1.SuspendLayout()
        CType(Me.infoGlas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_GG_VSU1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragsatzI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBeitragsatzIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intFlaecheIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragsatzIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grp04Nachlass
        '
        Me.grp04Nachlass.AktivesPanel = False
        Me.grp04Nachlass.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Nachlass.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Nachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Nachlass.Appearance.Options.UseBackColor = True
        Me.grp04Nachlass.Appearance.Options.UseBorderColor = True
        Me.grp04Nachlass.Appearance.Options.UseFont = True
        Me.grp04Nachlass.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp04Nachlass.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Nachlass.AppearanceCaption.Options.UseFont = True
        Me.grp04Nachlass.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Nachlass.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Nachlass.Controls.Add(Me.chkNachlass624)
        Me.grp04Nachlass.Controls.Add(Me.GenLabelEUR1)
        Me.grp04Nachlass.Controls.Add(Me.GenLabel3)
        Me.grp04Nachlass.Controls.Add(Me.perNL624)
        Me.grp04Nachlass.Controls.Add(Me.curNL624)
        Me.grp04Nachlass.Controls.Add(Me.GenLabel4)
        Me.grp04Nachlass.Controls.Add(Me.GenLabel5)
        Me.grp04Nachlass.Controls.Add(Me.lblNachlass624)
        Me.grp04Nachlass.FireScrollEventOnMouseWheel = True
        Me.grp04Nachlass.Label = "Nachlass (gemäß Ziffer 6.4)"
        Me.grp04Nachlass.Location = New System.Drawing.Point(0, 524)
        Me.grp04Nachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Nachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Nachlass.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Nachlass.Name = "grp04Nachlass"
        Me.grp04Nachlass.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Nachlass.Size = New System.Drawing.Size(910, 106)
        Me.grp04Nachlass.TabIndex = 3
        '
        'chkNachlass624
        '
        Me.chkNachlass624.Fehlermeldung = Nothing
        Me.chkNachlass624.IsError = False
        Me.chkNachlass624.IsPflichtfeld = False
        Me.chkNachlass624.KillCheckByDisabling = False
        Me.chkNachlass624.Location = New System.Drawing.Point(7, 60)
        Me.chkNachlass624.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNachlass624.Name = "chkNachlass624"
        Me.chkNachlass624.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkNachlass624.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkNachlass624.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkNachlass624.Properties.Appearance.Options.UseBackColor = True
        Me.chkNachlass624.Properties.Appearance.Options.UseFont = True
        Me.chkNachlass624.Properties.Appearance.Options.UseForeColor = True
        Me.chkNachlass624.Properties.Appearance.Options.UseTextOptions = True
        Me.chkNachlass624.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkNachlass624.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkNachlass624.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkNachlass624.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkNachlass624.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkNachlass624.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkNachlass624.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkNachlass624.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkNachlass624.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkNachlass624.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkNachlass624.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkNachlass624.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkNachlass624.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkNachlass624.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkNachlass624.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkNachlass624.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkNachlass624.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkNachlass624.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkNachlass624.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkNachlass624.Properties.Caption = ""
        Me.chkNachlass624.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNachlass624.Size = New System.Drawing.Size(20, 19)
        Me.chkNachlass624.TabIndex = 8
        Me.chkNachlass624.Tag = "Save"
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR1.Location = New System.Drawing.Point(877, 62)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR1.TabIndex = 7
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabel3
        '
        Me.GenLabel3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel3.Location = New System.Drawing.Point(793, 37)
        Me.GenLabel3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel3.Name = "GenLabel3"
        Me.GenLabel3.Size = New System.Drawing.Size(103, 14)
        Me.GenLabel3.TabIndex = 5
        Me.GenLabel3.Text = "Nachlass-Betrag"
        '
        'perNL624
        '
        Me.perNL624.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perNL624.EditValue = ""
        Me.perNL624.Fehlermeldung = Nothing
        Me.perNL624.HideValueByDisabling = False
        Me.perNL624.IsError = False
        Me.perNL624.IsPflichtfeld = False
        Me.perNL624.IsReadOnly = True
        Me.perNL624.KillValueByDisabling = True
        Me.perNL624.Location = New System.Drawing.Point(550, 57)
        Me.perNL624.Margin = New System.Windows.Forms.Padding(4)
        Me.perNL624.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perNL624.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perNL624.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perNL624.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perNL624.Name = "perNL624"
        Me.perNL624.NullByDisabled = True
        Me.perNL624.NumericFormat = "n0"
        Me.perNL624.Precision = 0
        Me.perNL624.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perNL624.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perNL624.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNL624.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perNL624.Properties.Appearance.Options.UseBackColor = True
        Me.perNL624.Properties.Appearance.Options.UseFont = True
        Me.perNL624.Properties.Appearance.Options.UseForeColor = True
        Me.perNL624.Properties.Appearance.Options.UseTextOptions = True
        Me.perNL624.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perNL624.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perNL624.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNL624.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perNL624.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perNL624.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perNL624.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perNL624.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perNL624.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perNL624.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNL624.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perNL624.Properties.AppearanceFocused.Options.UseFont = True
        Me.perNL624.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perNL624.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perNL624.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perNL624.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perNL624.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perNL624.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perNL624.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perNL624.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perNL624.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perNL624.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perNL624.Properties.AutoHeight = False
        Me.perNL624.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perNL624.Properties.DisplayFormat.FormatString = "n2"
        Me.perNL624.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perNL624.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perNL624.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perNL624.Properties.ReadOnly = True
        Me.perNL624.Round1000 = False
        Me.perNL624.ShowErrorMsg = True
        Me.perNL624.ShowZeroValue = False
        Me.perNL624.Size = New System.Drawing.Size(80, 25)
        Me.perNL624.TabIndex = 3
        Me.perNL624.TabStop = False
        '
        'curNL624
        '
        Me.curNL624.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNL624.EditValue = ""
        Me.curNL624.Fehlermeldung = Nothing
        Me.curNL624.HideValueByDisabling = False
        Me.curNL624.IsError = False
        Me.curNL624.IsPflichtfeld = False
        Me.curNL624.IsReadOnly = True
        Me.curNL624.KillValueByDisabling = True
        Me.curNL624.Location = New System.Drawing.Point(793, 57)
        Me.curNL624.Margin = New System.Windows.Forms.Padding(4)
        Me.curNL624.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNL624.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNL624.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNL624.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNL624.Name = "curNL624"
        Me.curNL624.NullByDisabled = True
        Me.curNL624.NumericFormat = "c2"
        Me.curNL624.Precision = 2
        Me.curNL624.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNL624.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curNL624.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNL624.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNL624.Properties.Appearance.Options.UseBackColor = True
        Me.curNL624.Properties.Appearance.Options.UseFont = True
        Me.curNL624.Properties.Appearance.Options.UseForeColor = True
        Me.curNL624.Properties.Appearance.Options.UseTextOptions = True
        Me.curNL624.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNL624.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNL624.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNL624.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNL624.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNL624.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNL624.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNL624.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNL624.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNL624.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNL624.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNL624.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNL624.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNL624.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNL624.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNL624.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNL624.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNL624.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNL624.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNL624.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNL624.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNL624.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNL624.Properties.AutoHeight = False
        Me.curNL624.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNL624.Properties.DisplayFormat.FormatString = "c2"
        Me.curNL624.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNL624.Properties.EditFormat.FormatString = "c2"
        Me.curNL624.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNL624.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNL624.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNL624.Properties.ReadOnly = True
        Me.curNL624.Round1000 = False
        Me.curNL624.ShowErrorMsg = True
        Me.curNL624.ShowZeroValue = False
        Me.curNL624.Size = New System.Drawing.Size(80, 25)
        Me.curNL624.TabIndex = 6
        Me.curNL624.TabStop = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(634, 62)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel4.TabIndex = 4
        Me.GenLabel4.Text = "%"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(550, 37)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(69, 14)
        Me.GenLabel5.TabIndex = 2
        Me.GenLabel5.Text = "Nachlass"
        '
        'lblNachlass624
        '
        Me.lblNachlass624.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNachlass624.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblNachlass624.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblNachlass624.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblNachlass624.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNachlass624.Location = New System.Drawing.Point(28, 63)
        Me.lblNachlass624.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblNachlass624.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblNachlass624.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNachlass624.Name = "lblNachlass624"
        Me.lblNachlass624.Size = New System.Drawing.Size(271, 28)
        Me.lblNachlass624.TabIndex = 0
        Me.lblNachlass624.Text = "Büro-, Verwaltungs-, kommunale Gebäude," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gebäude karita" & _
            "tiver Institutionen, Kirchen"
        '
        'grp07Beitragsermittlung
        '
        Me.grp07Beitragsermittlung.AktivesPanel = False
        Me.grp07Beitragsermittlung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp07Beitragsermittlung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp07Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp07Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp07Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp07Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07Beitragsermittlung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp07Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp07Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp07Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblRisikozuschlag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curZwischensumme0a)
        Me.grp07Beitragsermittlung.Controls.Add(Me.perRisikozuschlag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabel2)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR42)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR44)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR43)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR36)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR39)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR38)
        Me.grp07Beitragsermittlung.Controls.Add(Me.GenLabelEUR37)
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblSondernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.LabelControl4)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curZwischensumme0b)
        Me.grp07Beitragsermittlung.Controls.Add(Me.LabelControl1)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curBündelnachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.LabelControl2)
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblGesamtnachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.perBündelnachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.perSondernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.LabelControl3)
        Me.grp07Beitragsermittlung.Controls.Add(Me.unitSondernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curNettobeitrag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curSondernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curDauernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblBruttobeitrag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.unitDauernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.perDauernachlass)
        Me.grp07Beitragsermittlung.Controls.Add(Me.curBruttobeitrag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblNettobeitrag)
        Me.grp07Beitragsermittlung.Controls.Add(Me.lblDauernachlass)
        Me.grp07Beitragsermittlung.FireScrollEventOnMouseWheel = True
        Me.grp07Beitragsermittlung.Label = "Beitragsermittlung"
        Me.grp07Beitragsermittlung.Location = New System.Drawing.Point(0, 912)
        Me.grp07Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp07Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp07Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp07Beitragsermittlung.Name = "grp07Beitragsermittlung"
        Me.grp07Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp07Beitragsermittlung.Size = New System.Drawing.Size(910, 104)
        Me.grp07Beitragsermittlung.TabIndex = 6
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(12, 69)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(91, 14)
        Me.lblRisikozuschlag.TabIndex = 3
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
        '
        'curZwischensumme0a
        '
        Me.curZwischensumme0a.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0a.EditValue = ""
        Me.curZwischensumme0a.Fehlermeldung = Nothing
        Me.curZwischensumme0a.HideValueByDisabling = False
        Me.curZwischensumme0a.IsError = False
        Me.curZwischensumme0a.IsPflichtfeld = False
        Me.curZwischensumme0a.IsReadOnly = True
        Me.curZwischensumme0a.KillValueByDisabling = True
        Me.curZwischensumme0a.Location = New System.Drawing.Point(318, 143)
        Me.curZwischensumme0a.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curZwischensumme0a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curZwischensumme0a.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curZwischensumme0a.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curZwischensumme0a.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curZwischensumme0a.Name = "curZwischensumme0a"
        Me.curZwischensumme0a.NullByDisabled = True
        Me.curZwischensumme0a.NumericFormat = "n2"
        Me.curZwischensumme0a.Precision = 2
        Me.curZwischensumme0a.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curZwischensumme0a.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curZwischensumme0a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.Appearance.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseFont = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.Appearance.Options.UseTextOptions = True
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
    End Sub

End Class
