Partial Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.unitEinschluss8 = New Tarifrechner.genLabel
        Me.bsEinschluss8 = New Tarifrechner.genNumericEdit
        Me.curEinschluss8 = New Tarifrechner.genNumericEdit
        Me.curErhoehung8 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss7 = New Tarifrechner.genLabel
        Me.bsEinschluss7 = New Tarifrechner.genNumericEdit
        Me.curEinschluss7 = New Tarifrechner.genNumericEdit
        Me.curErhoehung7 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss6 = New Tarifrechner.genLabel
        Me.bsEinschluss6 = New Tarifrechner.genNumericEdit
        Me.curEinschluss6 = New Tarifrechner.genNumericEdit
        Me.curErhoehung6 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss5 = New Tarifrechner.genLabel
        Me.bsEinschluss5 = New Tarifrechner.genNumericEdit
        Me.curEinschluss5 = New Tarifrechner.genNumericEdit
        Me.curErhoehung5 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss4 = New Tarifrechner.genLabel
        Me.bsEinschluss4 = New Tarifrechner.genNumericEdit
        Me.curEinschluss4 = New Tarifrechner.genNumericEdit
        Me.curErhoehung4 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss3 = New Tarifrechner.genLabel
        Me.bsEinschluss3 = New Tarifrechner.genNumericEdit
        Me.curEinschluss3 = New Tarifrechner.genNumericEdit
        Me.curErhoehung3 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss2 = New Tarifrechner.genLabel
        Me.bsEinschluss2 = New Tarifrechner.genNumericEdit
        Me.curEinschluss2 = New Tarifrechner.genNumericEdit
        Me.curErhoehung2 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss1 = New Tarifrechner.genLabel
        Me.bsEinschluss1 = New Tarifrechner.genNumericEdit
        Me.curEinschluss1 = New Tarifrechner.genNumericEdit
        Me.curErhoehung1 = New Tarifrechner.genNumericEdit
        Me.lblEntschaediungsgrenze = New Tarifrechner.genLabel
        Me.unitEinschlussSonnenkollektoren = New Tarifrechner.genLabel
        Me.curEinschlussSonnenkollektoren = New Tarifrechner.genNumericEdit
        Me.curErhoehungSonnenkollektoren = New Tarifrechner.genNumericEdit
        Me.bsEinschlussSonnenkollektoren = New Tarifrechner.genNumericEdit
        Me.chkGlasSonnenkollektoren = New Tarifrechner.genCheckEdit
        Me.lblGlasIV = New Tarifrechner.genLabel
        Me.lblGlasI = New Tarifrechner.genLabel
        Me.lblZwischensumme2 = New Tarifrechner.genLabel
        Me.curZwischensumme2 = New Tarifrechner.genNumericEdit
        Me.lblBruttobeitrag = New Tarifrechner.genLabel
        Me.lblNettobeitrag = New Tarifrechner.genLabel
        Me.unitDauernachlass = New Tarifrechner.genLabel
        Me.perDauernachlass = New Tarifrechner.genNumericEdit
        Me.lblDauernachlass = New Tarifrechner.genLabel
        Me.curBruttobeitrag = New Tarifrechner.genNumericEdit
        Me.curNettobeitrag = New Tarifrechner.genNumericEdit
        Me.curDauernachlass = New Tarifrechner.genNumericEdit
        Me.curSondernachlass = New Tarifrechner.genNumericEdit
        Me.unitSondernachlass = New Tarifrechner.genLabel
        Me.perSondernachlass = New Tarifrechner.genNumericEdit
        Me.lblSondernachlass = New Tarifrechner.genLabel
        Me.unitEinschlussWerbeanlagen = New Tarifrechner.genLabel
        Me.lblGlasEinschlussBS = New Tarifrechner.genLabel
        Me.unitBeitragsatzIII = New Tarifrechner.genLabel
        Me.lblGesamtnachlass = New Tarifrechner.genLabel
        Me.curEinschlussWerbeanlagen = New Tarifrechner.genNumericEdit
        Me.curErhoehungWerbeanlagen = New Tarifrechner.genNumericEdit
        Me.bsEinschlussWerbeanlagen = New Tarifrechner.genNumericEdit
        Me.chkGlasWerbeanlagen = New Tarifrechner.genCheckEdit
        Me.lblGlasEinschlussBeitrag = New Tarifrechner.genLabel
        Me.lblGlasEinschlussGrenze = New Tarifrechner.genLabel
        Me.lblBeitragIV = New Tarifrechner.genLabel
        Me.unitFlaecheIV = New Tarifrechner.genLabel
        Me.lblBeitragsatzIV = New Tarifrechner.genLabel
        Me.lblFlaecheIV = New Tarifrechner.genLabel
        Me.curBeitragIV = New Tarifrechner.genNumericEdit
        Me.intFlaecheIV = New Tarifrechner.genNumericEdit
        Me.curBeitragsatzIV = New Tarifrechner.genNumericEdit
        Me.chkGlasIV = New Tarifrechner.genCheckEdit
        Me.lblGlasIII = New Tarifrechner.genLabel
        Me.lblBeitragIII = New Tarifrechner.genLabel
        Me.lblBeitragsatzIII = New Tarifrechner.genLabel
        Me.lblVSUIII = New Tarifrechner.genLabel
        Me.curBeitragIII = New Tarifrechner.genNumericEdit
        Me.curVSUIII = New Tarifrechner.genNumericEdit
        Me.bsBeitragsatzIII = New Tarifrechner.genNumericEdit
        Me.chkGlasIII = New Tarifrechner.genCheckEdit
        Me.lblGlasII = New Tarifrechner.genLabel
        Me.lblBeitragII = New Tarifrechner.genLabel
        Me.unitFlaecheII = New Tarifrechner.genLabel
        Me.lblBeitragsatzII = New Tarifrechner.genLabel
        Me.lblFlaecheII = New Tarifrechner.genLabel
        Me.curBeitragII = New Tarifrechner.genNumericEdit
        Me.intFlaecheII = New Tarifrechner.genNumericEdit
        Me.curBeitragsatzII = New Tarifrechner.genNumericEdit
        Me.chkGlasII = New Tarifrechner.genCheckEdit
        Me.lblBeitragI = New Tarifrechner.genLabel
        Me.unitFlaecheI = New Tarifrechner.genLabel
        Me.lblBeitragsatzI = New Tarifrechner.genLabel
        Me.lblFlaecheI = New Tarifrechner.genLabel
        Me.curBeitragI = New Tarifrechner.genNumericEdit
        Me.intFlaecheI = New Tarifrechner.genNumericEdit
        Me.curBeitragsatzI = New Tarifrechner.genNumericEdit
        Me.chkGlasI = New Tarifrechner.genCheckEdit
        Me.perGlasDauernachlass = New Tarifrechner.genNumericEdit
        Me.chkEinschluss1 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss2 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss3 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss4 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss5 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss6 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss7 = New Tarifrechner.genCheckEdit
        Me.chkEinschluss8 = New Tarifrechner.genCheckEdit
        Me.lblEinschluss1_8 = New Tarifrechner.genLabel
        Me.lblGlasEinschlussBS2 = New Tarifrechner.genLabel
        Me.lblGlasEinschlussBeitrag2 = New Tarifrechner.genLabel
        Me.lblEinschlussWerbeanlagen = New Tarifrechner.genLabel
        Me.lblEinschlussWerbeanlagenBeitrag = New Tarifrechner.genLabel
        Me.lblErhoehungWerbeanlagen = New Tarifrechner.genLabel
        Me.unitGlasSonderkosten = New Tarifrechner.genLabel
        Me.curGlasSonderkostenBeitrag = New Tarifrechner.genNumericEdit
        Me.curGlasSonderkostenErhoehung = New Tarifrechner.genNumericEdit
        Me.bsGlasSonderkosten = New Tarifrechner.genNumericEdit
        Me.chkGlasSonderkosten = New Tarifrechner.genCheckEdit
        Me.lblGlasSonderkosten = New Tarifrechner.genLabel
        Me.lblGlasSonderkostenBeitrag = New Tarifrechner.genLabel
        Me.lblGlasSonderkostenErhoehung = New Tarifrechner.genLabel
        Me.grpGlas1 = New Tarifrechner.genGroupBox
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.curMindestbeitragIII = New Tarifrechner.genNumericEdit
        Me.lblMindestbeitragIII = New Tarifrechner.genLabel
        Me.curMindestbeitragII = New Tarifrechner.genNumericEdit
        Me.lblMindestbeitragII = New Tarifrechner.genLabel
        Me.grpGlasII = New Tarifrechner.genGroupBox
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.chkEinschluss9 = New Tarifrechner.genCheckEdit
        Me.curErhoehung9 = New Tarifrechner.genNumericEdit
        Me.curEinschluss9 = New Tarifrechner.genNumericEdit
        Me.bsEinschluss9 = New Tarifrechner.genNumericEdit
        Me.unitEinschluss9 = New Tarifrechner.genLabel
        Me.grpGlasIII = New Tarifrechner.genGroupBox
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.grpGlasIV = New Tarifrechner.genGroupBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR
        Me.grpGlasV = New Tarifrechner.genGroupBox
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.lblGlasSBBetrag = New Tarifrechner.genLabel
        Me.cmbGlasSB = New Tarifrechner.genComboBox
        Me.perGlasSB = New Tarifrechner.genNumericEdit
        Me.curGlasSBBetrag = New Tarifrechner.genNumericEdit
        Me.unitGlasSB = New Tarifrechner.genLabel
        Me.lblGlasSB = New Tarifrechner.genLabel
        Me.lblGlasSelbstbehalt = New Tarifrechner.genLabel
        Me.grpGlasVI = New Tarifrechner.genGroupBox
        Me.lblRisikozuschlag = New Tarifrechner.genLabel
        Me.perRisikozuschlag = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.curExistenzgründernachlass = New Tarifrechner.genNumericEdit
        Me.LabelControl5 = New Tarifrechner.genLabel
        Me.LabelControl4 = New Tarifrechner.genLabel
        Me.curZwischensumme0b = New Tarifrechner.genNumericEdit
        Me.LabelControl1 = New Tarifrechner.genLabel
        Me.perExistenzgründernachlass = New Tarifrechner.genNumericEdit
        Me.LabelControl6 = New Tarifrechner.genLabel
        Me.curBündelnachlass = New Tarifrechner.genNumericEdit
        Me.perBündelnachlass = New Tarifrechner.genNumericEdit
        Me.curZwischensumme0a = New Tarifrechner.genNumericEdit
        Me.LabelControl2 = New Tarifrechner.genLabel
        Me.LabelControl3 = New Tarifrechner.genLabel
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.bsEinschluss8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehungSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschlussSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasSonnenkollektoren.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehungWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschlussWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasWerbeanlagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intFlaecheIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragsatzIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBeitragsatzIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intFlaecheII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragsatzII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intFlaecheI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragsatzI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perGlasDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEinschluss8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSonderkostenBeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSonderkostenErhoehung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGlasSonderkosten.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlas1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlas1.SuspendLayout()
        CType(Me.curMindestbeitragIII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitragII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlasII, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlasII.SuspendLayout()
        CType(Me.chkEinschluss9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curErhoehung9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curEinschluss9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEinschluss9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlasIII, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlasIII.SuspendLayout()
        CType(Me.grpGlasIV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlasIV.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlasV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlasV.SuspendLayout()
        CType(Me.cmbGlasSB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perGlasSB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curGlasSBBetrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGlasVI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlasVI.SuspendLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'unitEinschluss8
        '
        Me.unitEinschluss8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschluss8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschluss8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschluss8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitEinschluss8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschluss8.Location = New System.Drawing.Point(774, 290)
        Me.unitEinschluss8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschluss8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschluss8.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschluss8.Name = "unitEinschluss8"
        Me.unitEinschluss8.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschluss8.TabIndex = 42
        Me.unitEinschluss8.Text = "%"
        '
        'bsEinschluss8
        '
        Me.bsEinschluss8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss8.EditValue = ""
        Me.bsEinschluss8.Fehlermeldung = Nothing
        Me.bsEinschluss8.HideValueByDisabling = False
        Me.bsEinschluss8.IsError = False
        Me.bsEinschluss8.IsPflichtfeld = False
        Me.bsEinschluss8.IsReadOnly = True
        Me.bsEinschluss8.KillValueByDisabling = True
        Me.bsEinschluss8.Location = New System.Drawing.Point(690, 285)
        Me.bsEinschluss8.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschluss8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschluss8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschluss8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschluss8.Name = "bsEinschluss8"
        Me.bsEinschluss8.NullByDisabled = True
        Me.bsEinschluss8.NumericFormat = "n2"
        Me.bsEinschluss8.Precision = 2
        Me.bsEinschluss8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschluss8.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschluss8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss8.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschluss8.Properties.Appearance.Options.UseFont = True
        Me.bsEinschluss8.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschluss8.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschluss8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschluss8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschluss8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschluss8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschluss8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss8.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschluss8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschluss8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschluss8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschluss8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschluss8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschluss8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss8.Properties.AutoHeight = False
        Me.bsEinschluss8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschluss8.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschluss8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss8.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschluss8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschluss8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschluss8.Properties.ReadOnly = True
        Me.bsEinschluss8.Round1000 = False
        Me.bsEinschluss8.ShowErrorMsg = True
        Me.bsEinschluss8.ShowZeroValue = False
        Me.bsEinschluss8.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschluss8.TabIndex = 41
        Me.bsEinschluss8.TabStop = False
        '
        'curEinschluss8
        '
        Me.curEinschluss8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss8.EditValue = ""
        Me.curEinschluss8.Fehlermeldung = Nothing
        Me.curEinschluss8.HideValueByDisabling = False
        Me.curEinschluss8.IsError = False
        Me.curEinschluss8.IsPflichtfeld = False
        Me.curEinschluss8.IsReadOnly = True
        Me.curEinschluss8.KillValueByDisabling = True
        Me.curEinschluss8.Location = New System.Drawing.Point(815, 285)
        Me.curEinschluss8.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschluss8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschluss8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschluss8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschluss8.Name = "curEinschluss8"
        Me.curEinschluss8.NullByDisabled = True
        Me.curEinschluss8.NumericFormat = "n2"
        Me.curEinschluss8.Precision = 2
        Me.curEinschluss8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschluss8.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschluss8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss8.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschluss8.Properties.Appearance.Options.UseFont = True
        Me.curEinschluss8.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschluss8.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschluss8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curEinschluss8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschluss8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschluss8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschluss8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschluss8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss8.Properties.AppearanceFocused.Options.UseFont = True
        Me.curEinschluss8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curEinschluss8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curEinschluss8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curEinschluss8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curEinschluss8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curEinschluss8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curEinschluss8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss8.Properties.AutoHeight = False
        Me.curEinschluss8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curEinschluss8.Properties.DisplayFormat.FormatString = "c2"
        Me.curEinschluss8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss8.Properties.EditFormat.FormatString = "c2"
        Me.curEinschluss8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curEinschluss8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curEinschluss8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curEinschluss8.Properties.ReadOnly = True
        Me.curEinschluss8.Round1000 = False
        Me.curEinschluss8.ShowErrorMsg = True
        Me.curEinschluss8.ShowZeroValue = False
        Me.curEinschluss8.Size = New System.Drawing.Size(90, 25)
        Me.curEinschluss8.TabIndex = 43
        Me.curEinschluss8.TabStop = False
        '
        'curErhoehung8
        '
        Me.curErhoehung8.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung8.EditValue = ""
        Me.curErhoehung8.Enabled = False
        Me.curErhoehung8.Fehlermeldung = Nothing
        Me.curErhoehung8.HideValueByDisabling = True
        Me.curErhoehung8.IsError = False
        Me.curErhoehung8.IsPflichtfeld = False
        Me.curErhoehung8.IsReadOnly = False
        Me.curErhoehung8.KillValueByDisabling = False
        Me.curErhoehung8.Location = New System.Drawing.Point(565, 285)
        Me.curErhoehung8.Margin = New System.Windows.Forms.Padding(4)
        Me.curErhoehung8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curErhoehung8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curErhoehung8.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curErhoehung8.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curErhoehung8.Name = "curErhoehung8"
        Me.curErhoehung8.NullByDisabled = True
        Me.curErhoehung8.NumericFormat = "n0"
        Me.curErhoehung8.Precision = 0
        Me.curErhoehung8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curErhoehung8.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung8.Properties.Appearance.Options.UseFont = True
        Me.curErhoehung8.Properties.Appearance.Options.UseForeColor = True
        Me.curErhoehung8.Properties.Appearance.Options.UseTextOptions = True
        Me.curErhoehung8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.curErhoehung8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehung8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curErhoehung8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curErhoehung8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curErhoehung8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curErhoehung8.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung8.Properties.AppearanceFocused.Options.UseFont = True
        Me.curErhoehung8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curErhoehung8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curErhoehung8.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curErhoehung8.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curErhoehung8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curErhoehung8.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curErhoehung8.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curErhoehung8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curErhoehung8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curErhoehung8.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curErhoehung8.Properties.AutoHeight = False
        Me.curErhoehung8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.curErhoehung8.Properties.DisplayFormat.FormatString = "c2"
        Me.curErhoehung8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung8.Properties.EditFormat.FormatString = "c2"
        Me.curErhoehung8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curErhoehung8.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curErhoehung8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curErhoehung8.Round1000 = False
        Me.curErhoehung8.ShowErrorMsg = True
        Me.curErhoehung8.ShowZeroValue = False
        Me.curErhoehung8.Size = New System.Drawing.Size(80, 25)
        Me.curErhoehung8.TabIndex = 40
        Me.curErhoehung8.Tag = "Save"
        '
        'unitEinschluss7
        '
        Me.unitEinschluss7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitEinschluss7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitEinschluss7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitEinschluss7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitEinschluss7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitEinschluss7.Location = New System.Drawing.Point(774, 258)
        Me.unitEinschluss7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitEinschluss7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitEinschluss7.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.unitEinschluss7.Name = "unitEinschluss7"
        Me.unitEinschluss7.Size = New System.Drawing.Size(13, 14)
        Me.unitEinschluss7.TabIndex = 37
        Me.unitEinschluss7.Text = "%"
        '
        'bsEinschluss7
        '
        Me.bsEinschluss7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss7.EditValue = ""
        Me.bsEinschluss7.Fehlermeldung = Nothing
        Me.bsEinschluss7.HideValueByDisabling = False
        Me.bsEinschluss7.IsError = False
        Me.bsEinschluss7.IsPflichtfeld = False
        Me.bsEinschluss7.IsReadOnly = True
        Me.bsEinschluss7.KillValueByDisabling = True
        Me.bsEinschluss7.Location = New System.Drawing.Point(690, 253)
        Me.bsEinschluss7.Margin = New System.Windows.Forms.Padding(4)
        Me.bsEinschluss7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsEinschluss7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsEinschluss7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsEinschluss7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsEinschluss7.Name = "bsEinschluss7"
        Me.bsEinschluss7.NullByDisabled = True
        Me.bsEinschluss7.NumericFormat = "n2"
        Me.bsEinschluss7.Precision = 2
        Me.bsEinschluss7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsEinschluss7.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.bsEinschluss7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss7.Properties.Appearance.Options.UseBackColor = True
        Me.bsEinschluss7.Properties.Appearance.Options.UseFont = True
        Me.bsEinschluss7.Properties.Appearance.Options.UseForeColor = True
        Me.bsEinschluss7.Properties.Appearance.Options.UseTextOptions = True
        Me.bsEinschluss7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.bsEinschluss7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.bsEinschluss7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.bsEinschluss7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.bsEinschluss7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss7.Properties.AppearanceFocused.Options.UseFont = True
        Me.bsEinschluss7.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.bsEinschluss7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.bsEinschluss7.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bsEinschluss7.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.bsEinschluss7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.bsEinschluss7.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.bsEinschluss7.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.bsEinschluss7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.bsEinschluss7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.bsEinschluss7.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.bsEinschluss7.Properties.AutoHeight = False
        Me.bsEinschluss7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.bsEinschluss7.Properties.DisplayFormat.FormatString = "c2"
        Me.bsEinschluss7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss7.Properties.EditFormat.FormatString = "c2"
        Me.bsEinschluss7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bsEinschluss7.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.bsEinschluss7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsEinschluss7.Properties.ReadOnly = True
        Me.bsEinschluss7.Round1000 = False
        Me.bsEinschluss7.ShowErrorMsg = True
        Me.bsEinschluss7.ShowZeroValue = False
        Me.bsEinschluss7.Size = New System.Drawing.Size(80, 25)
        Me.bsEinschluss7.TabIndex = 36
        Me.bsEinschluss7.TabStop = False
        '
        'curEinschluss7
        '
        Me.curEinschluss7.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss7.EditValue = ""
        Me.curEinschluss7.Fehlermeldung = Nothing
        Me.curEinschluss7.HideValueByDisabling = False
        Me.curEinschluss7.IsError = False
        Me.curEinschluss7.IsPflichtfeld = False
        Me.curEinschluss7.IsReadOnly = True
        Me.curEinschluss7.KillValueByDisabling = True
        Me.curEinschluss7.Location = New System.Drawing.Point(815, 253)
        Me.curEinschluss7.Margin = New System.Windows.Forms.Padding(4)
        Me.curEinschluss7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curEinschluss7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curEinschluss7.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curEinschluss7.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curEinschluss7.Name = "curEinschluss7"
        Me.curEinschluss7.NullByDisabled = True
        Me.curEinschluss7.NumericFormat = "n2"
        Me.curEinschluss7.Precision = 2
        Me.curEinschluss7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curEinschluss7.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curEinschluss7.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss7.Properties.Appearance.Options.UseBackColor = True
        Me.curEinschluss7.Properties.Appearance.Options.UseFont = True
        Me.curEinschluss7.Properties.Appearance.Options.UseForeColor = True
        Me.curEinschluss7.Properties.Appearance.Options.UseTextOptions = True
        Me.curEinschluss7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curEinschluss7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curEinschluss7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curEinschluss7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curEinschluss7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curEinschluss7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curEinschluss7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curEinschluss7.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curEinschluss7.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curEinschluss7.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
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

    End Sub

End Class
