Partial Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteHaftpflicht))
        Me.grp04Gesamtbeitrag = New Tarifrechner.genGroupBox()
        Me.lblRisikozuschlag = New Tarifrechner.genLabel()
        Me.perRisikozuschlag = New Tarifrechner.genNumericEdit()
        Me.GenLabel11 = New Tarifrechner.genLabel()
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR()
        Me.curZwischensumme0a = New Tarifrechner.genNumericEdit()
        Me.lblNettobeitrag = New Tarifrechner.genLabel()
        Me.perSondernachlass = New Tarifrechner.genNumericEdit()
        Me.lblSondernachlass = New Tarifrechner.genLabel()
        Me.lblZwischensumme1 = New Tarifrechner.genLabel()
        Me.curExistenzgründernachlass = New Tarifrechner.genNumericEdit()
        Me.LabelControl4 = New Tarifrechner.genLabel()
        Me.perBündelnachlass = New Tarifrechner.genNumericEdit()
        Me.unitSondernachlass = New Tarifrechner.genLabel()
        Me.curSondernachlass = New Tarifrechner.genNumericEdit()
        Me.curZwischensumme0b = New Tarifrechner.genNumericEdit()
        Me.LabelControl5 = New Tarifrechner.genLabel()
        Me.curDauernachlass = New Tarifrechner.genNumericEdit()
        Me.lblDauernachlass = New Tarifrechner.genLabel()
        Me.perDauernachlass = New Tarifrechner.genNumericEdit()
        Me.LabelControl6 = New Tarifrechner.genLabel()
        Me.perExistenzgründernachlass = New Tarifrechner.genNumericEdit()
        Me.curNettobeitrag = New Tarifrechner.genNumericEdit()
        Me.unitDauernachlass = New Tarifrechner.genLabel()
        Me.LabelControl1 = New Tarifrechner.genLabel()
        Me.curBruttobeitrag = New Tarifrechner.genNumericEdit()
        Me.curBündelnachlass = New Tarifrechner.genNumericEdit()
        Me.lblBruttobeitrag = New Tarifrechner.genLabel()
        Me.LabelControl2 = New Tarifrechner.genLabel()
        Me.lblZwischensumme2 = New Tarifrechner.genLabel()
        Me.LabelControl3 = New Tarifrechner.genLabel()
        Me.curZwischensumme2 = New Tarifrechner.genNumericEdit()
        Me.grp03Zusatzrisiken = New Tarifrechner.genGroupBox()
        Me.GenLabel13 = New Tarifrechner.genLabel()
        Me.GenLabel12 = New Tarifrechner.genLabel()
        Me.GenLabel10 = New Tarifrechner.genLabel()
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR()
        Me.GenLabel5 = New Tarifrechner.genLabel()
        Me.GenLabel6 = New Tarifrechner.genLabel()
        Me.GenLabel7 = New Tarifrechner.genLabel()
        Me.GenLabel8 = New Tarifrechner.genLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.curBeitragKfz1 = New Tarifrechner.genNumericEdit()
        Me.chkKfz1 = New Tarifrechner.genCheckEdit()
        Me.curBSKfz3 = New Tarifrechner.genNumericEdit()
        Me.intMengeKfz2 = New Tarifrechner.genNumericEdit()
        Me.curBeitragKfz3 = New Tarifrechner.genNumericEdit()
        Me.intMengeKfz3 = New Tarifrechner.genNumericEdit()
        Me.txtWagnisKfz3 = New Tarifrechner.genTextEdit()
        Me.txtWagnisKfz1 = New Tarifrechner.genTextEdit()
        Me.chkKfz3 = New Tarifrechner.genCheckEdit()
        Me.curBSKfz1 = New Tarifrechner.genNumericEdit()
        Me.intMengeKfz1 = New Tarifrechner.genNumericEdit()
        Me.curBSKfz2 = New Tarifrechner.genNumericEdit()
        Me.chkKfz2 = New Tarifrechner.genCheckEdit()
        Me.curBeitragKfz2 = New Tarifrechner.genNumericEdit()
        Me.txtWagnisKfz2 = New Tarifrechner.genTextEdit()
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR()
        Me.chkFilialen = New Tarifrechner.genCheckEdit()
        Me.LabelControl7 = New Tarifrechner.genLabel()
        Me.intAnzFilialen = New Tarifrechner.genNumericEdit()
        Me.grp02PrivateRisiken = New Tarifrechner.genGroupBox()
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR()
        Me.GenLabel1 = New Tarifrechner.genLabel()
        Me.GenLabel2 = New Tarifrechner.genLabel()
        Me.GenLabel3 = New Tarifrechner.genLabel()
        Me.GenLabel4 = New Tarifrechner.genLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtWagnisPHV = New Tarifrechner.genTextEdit()
        Me.chkPHV = New Tarifrechner.genCheckEdit()
        Me.txtHaftPrivatVN = New Tarifrechner.genTextEdit()
        Me.curBeitragPHV = New Tarifrechner.genNumericEdit()
        Me.lblHaftPrivatVN = New Tarifrechner.genLabel()
        Me.intMengePHV = New Tarifrechner.genNumericEdit()
        Me.curBSPHV = New Tarifrechner.genNumericEdit()
        Me.curBSPferdeHV = New Tarifrechner.genNumericEdit()
        Me.chkHundeHV = New Tarifrechner.genCheckEdit()
        Me.curBeitragHundeHV = New Tarifrechner.genNumericEdit()
        Me.txtWagnisHundeHV = New Tarifrechner.genTextEdit()
        Me.intMengeHundeHV = New Tarifrechner.genNumericEdit()
        Me.curBSHundeHV = New Tarifrechner.genNumericEdit()
        Me.chkPferdeHV = New Tarifrechner.genCheckEdit()
        Me.curBeitragPferdeHV = New Tarifrechner.genNumericEdit()
        Me.txtWagnisPferdeHV = New Tarifrechner.genTextEdit()
        Me.intMengePferdeHV = New Tarifrechner.genNumericEdit()
        Me.grp01Versicherungsumfang = New Tarifrechner.genGroupBox()
        Me.cmbVSU = New Tarifrechner.genComboBox()
        Me.GenLabel9 = New Tarifrechner.genLabel()
        Me.lblTransport = New Tarifrechner.genLabel()
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR()
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR()
        Me.infoUSV04Umweltschadensversicherung = New System.Windows.Forms.PictureBox()
        Me.optUmweltrisiken = New Tarifrechner.genOptionBox()
        Me.lblFussnote = New Tarifrechner.genLabel()
        Me.lblWagnis1 = New Tarifrechner.genLabel()
        Me.lblWagnis = New Tarifrechner.genLabel()
        Me.lblWagnis3 = New Tarifrechner.genLabel()
        Me.lblWagnis4 = New Tarifrechner.genLabel()
        Me.intMenge3 = New Tarifrechner.genNumericEdit()
        Me.txtWagnis1 = New Tarifrechner.genTextEdit()
        Me.txtWagnis3 = New Tarifrechner.genTextEdit()
        Me.txtWagnis4 = New Tarifrechner.genTextEdit()
        Me.txtWagnis5 = New Tarifrechner.genTextEdit()
        Me.curMenge1 = New Tarifrechner.genNumericEdit()
        Me.curMenge4 = New Tarifrechner.genNumericEdit()
        Me.curMenge5 = New Tarifrechner.genNumericEdit()
        Me.bsHaft1 = New Tarifrechner.genNumericEdit()
        Me.lblMenge = New Tarifrechner.genLabel()
        Me.bsHaft3 = New Tarifrechner.genNumericEdit()
        Me.bsHaft4 = New Tarifrechner.genNumericEdit()
        Me.bsHaft5 = New Tarifrechner.genNumericEdit()
        Me.lblBeitragssatz = New Tarifrechner.genLabel()
        Me.curMindestbeitrag1 = New Tarifrechner.genNumericEdit()
        Me.curMindestbeitrag3 = New Tarifrechner.genNumericEdit()
        Me.curMindestbeitrag4 = New Tarifrechner.genNumericEdit()
        Me.curMindestbeitrag5 = New Tarifrechner.genNumericEdit()
        Me.lblMindestbeitrag = New Tarifrechner.genLabel()
        Me.curBeitrag1 = New Tarifrechner.genNumericEdit()
        Me.curBeitrag3 = New Tarifrechner.genNumericEdit()
        Me.curBeitrag4 = New Tarifrechner.genNumericEdit()
        Me.curBeitrag5 = New Tarifrechner.genNumericEdit()
        Me.lblBeitrag = New Tarifrechner.genLabel()
        Me.lblWagnis5 = New Tarifrechner.genLabel()
        Me.unitHaft1 = New Tarifrechner.genLabel()
        Me.unitHaft4 = New Tarifrechner.genLabel()
        Me.unitHaft5 = New Tarifrechner.genLabel()
        Me.lblHinweisHaftBüro = New Tarifrechner.genLabel()
        Me.lblHinweisMBLGS = New Tarifrechner.genLabel()
        Me.optHaftpflichtVSU = New Tarifrechner.genOptionBox()
        Me.curHaftJahresbeitrag = New Tarifrechner.genNumericEdit()
        Me.perHaftSondernachlass = New Tarifrechner.genNumericEdit()
        Me.perHaftDauernachlass = New Tarifrechner.genNumericEdit()
        Me.objErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.grp04Gesamtbeitrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04Gesamtbeitrag.SuspendLayout()
        CType(Me.perRisikozuschlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme0a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme0b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perExistenzgründernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curNettobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBruttobeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBündelnachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curZwischensumme2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp03Zusatzrisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03Zusatzrisiken.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragKfz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKfz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSKfz3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengeKfz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragKfz3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengeKfz3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisKfz3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisKfz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKfz3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSKfz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengeKfz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSKfz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKfz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragKfz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisKfz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFilialen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnzFilialen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02PrivateRisiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02PrivateRisiken.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisPHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaftPrivatVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragPHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengePHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSPHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSPferdeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHundeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragHundeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisHundeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengeHundeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBSHundeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPferdeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitragPferdeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnisPferdeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMengePferdeHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01Versicherungsumfang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01Versicherungsumfang.SuspendLayout()
        CType(Me.cmbVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoUSV04Umweltschadensversicherung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optUmweltrisiken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intMenge3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnis1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnis3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnis4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWagnis5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMenge1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMenge4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMenge5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHaft1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHaft3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHaft4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHaft5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curMindestbeitrag5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBeitrag5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optHaftpflichtVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curHaftJahresbeitrag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perHaftSondernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perHaftDauernachlass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grp04Gesamtbeitrag
        '
        Me.grp04Gesamtbeitrag.AktivesPanel = True
        Me.grp04Gesamtbeitrag.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp04Gesamtbeitrag.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp04Gesamtbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Gesamtbeitrag.Appearance.Options.UseBackColor = True
        Me.grp04Gesamtbeitrag.Appearance.Options.UseBorderColor = True
        Me.grp04Gesamtbeitrag.Appearance.Options.UseFont = True
        Me.grp04Gesamtbeitrag.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp04Gesamtbeitrag.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp04Gesamtbeitrag.AppearanceCaption.Options.UseFont = True
        Me.grp04Gesamtbeitrag.AppearanceCaption.Options.UseForeColor = True
        Me.grp04Gesamtbeitrag.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblRisikozuschlag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perRisikozuschlag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabel11)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR39)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR41)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR38)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR40)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR37)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR36)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR35)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR34)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.PictureBox4)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.GenLabelEUR33)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curZwischensumme0a)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblNettobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblZwischensumme1)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curExistenzgründernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl4)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perBündelnachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.unitSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curSondernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curZwischensumme0b)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl5)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl6)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.perExistenzgründernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curNettobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.unitDauernachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl1)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curBruttobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curBündelnachlass)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblBruttobeitrag)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl2)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.lblZwischensumme2)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.LabelControl3)
        Me.grp04Gesamtbeitrag.Controls.Add(Me.curZwischensumme2)
        Me.grp04Gesamtbeitrag.Enabled = False
        Me.grp04Gesamtbeitrag.FireScrollEventOnMouseWheel = True
        Me.grp04Gesamtbeitrag.Label = "Beitragsermittlung"
        Me.grp04Gesamtbeitrag.Location = New System.Drawing.Point(0, 757)
        Me.grp04Gesamtbeitrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp04Gesamtbeitrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp04Gesamtbeitrag.Margin = New System.Windows.Forms.Padding(5)
        Me.grp04Gesamtbeitrag.Name = "grp04Gesamtbeitrag"
        Me.grp04Gesamtbeitrag.Padding = New System.Windows.Forms.Padding(5)
        Me.grp04Gesamtbeitrag.Size = New System.Drawing.Size(944, 204)
        Me.grp04Gesamtbeitrag.TabIndex = 3
        Me.grp04Gesamtbeitrag.UseDisabledStatePainter = False
        '
        'lblRisikozuschlag
        '
        Me.lblRisikozuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozuschlag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozuschlag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozuschlag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikozuschlag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRisikozuschlag.Location = New System.Drawing.Point(12, 70)
        Me.lblRisikozuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozuschlag.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.lblRisikozuschlag.Name = "lblRisikozuschlag"
        Me.lblRisikozuschlag.Size = New System.Drawing.Size(91, 14)
        Me.lblRisikozuschlag.TabIndex = 3
        Me.lblRisikozuschlag.Text = "Risikozuschlag"
        '
        'perRisikozuschlag
        '
        Me.perRisikozuschlag.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.EditValue = ""
        Me.perRisikozuschlag.Fehlermeldung = Nothing
        Me.perRisikozuschlag.HideValueByDisabling = False
        Me.perRisikozuschlag.IsError = False
        Me.perRisikozuschlag.IsPflichtfeld = False
        Me.perRisikozuschlag.IsReadOnly = False
        Me.perRisikozuschlag.KillValueByDisabling = False
        Me.perRisikozuschlag.Location = New System.Drawing.Point(345, 65)
        Me.perRisikozuschlag.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perRisikozuschlag.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perRisikozuschlag.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perRisikozuschlag.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perRisikozuschlag.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perRisikozuschlag.Name = "perRisikozuschlag"
        Me.perRisikozuschlag.NullByDisabled = True
        Me.perRisikozuschlag.NumericFormat = "n1"
        Me.perRisikozuschlag.Precision = 1
        Me.perRisikozuschlag.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perRisikozuschlag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.Appearance.Options.UseFont = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.Appearance.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perRisikozuschlag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perRisikozuschlag.Properties.AutoHeight = False
        Me.perRisikozuschlag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perRisikozuschlag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perRisikozuschlag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perRisikozuschlag.Round1000 = False
        Me.perRisikozuschlag.ShowErrorMsg = True
        Me.perRisikozuschlag.ShowZeroValue = False
        Me.perRisikozuschlag.Size = New System.Drawing.Size(50, 25)
        Me.perRisikozuschlag.TabIndex = 4
        Me.perRisikozuschlag.Tag = "Save"
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel11.Location = New System.Drawing.Point(399, 70)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel11.TabIndex = 5
        Me.GenLabel11.Text = "%"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(563, 171)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR39.TabIndex = 32
        Me.GenLabelEUR39.Text = "€"
        Me.GenLabelEUR39.Visible = False
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR41.Location = New System.Drawing.Point(909, 169)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR41.TabIndex = 38
        Me.GenLabelEUR41.Text = "€"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR38.Location = New System.Drawing.Point(420, 302)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR38.TabIndex = 27
        Me.GenLabelEUR38.Text = "€"
        Me.GenLabelEUR38.Visible = False
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(909, 137)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR40.TabIndex = 35
        Me.GenLabelEUR40.Text = "€"
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR37.Location = New System.Drawing.Point(563, 135)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR37.TabIndex = 24
        Me.GenLabelEUR37.Text = "€"
        Me.GenLabelEUR37.Visible = False
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR36.Location = New System.Drawing.Point(420, 270)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR36.TabIndex = 19
        Me.GenLabelEUR36.Text = "€"
        Me.GenLabelEUR36.Visible = False
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR35.Location = New System.Drawing.Point(563, 103)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR35.TabIndex = 16
        Me.GenLabelEUR35.Text = "€"
        Me.GenLabelEUR35.Visible = False
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(420, 238)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR34.TabIndex = 11
        Me.GenLabelEUR34.Text = "€"
        Me.GenLabelEUR34.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(400, 205)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR33.TabIndex = 8
        Me.GenLabelEUR33.Text = "€"
        Me.GenLabelEUR33.Visible = False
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
        Me.curZwischensumme0a.Location = New System.Drawing.Point(296, 233)
        Me.curZwischensumme0a.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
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
        Me.curZwischensumme0a.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0a.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curZwischensumme0a.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0a.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceFocused.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curZwischensumme0a.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curZwischensumme0a.Properties.AutoHeight = False
        Me.curZwischensumme0a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curZwischensumme0a.Properties.DisplayFormat.FormatString = "c2"
        Me.curZwischensumme0a.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0a.Properties.EditFormat.FormatString = "c2"
        Me.curZwischensumme0a.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curZwischensumme0a.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curZwischensumme0a.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curZwischensumme0a.Properties.ReadOnly = True
        Me.curZwischensumme0a.Round1000 = False
        Me.curZwischensumme0a.ShowErrorMsg = True
        Me.curZwischensumme0a.ShowZeroValue = False
        Me.curZwischensumme0a.Size = New System.Drawing.Size(120, 25)
        Me.curZwischensumme0a.TabIndex = 10
        Me.curZwischensumme0a.TabStop = False
        Me.curZwischensumme0a.Visible = False
        '
        'lblNettobeitrag
        '
        Me.lblNettobeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblNettobeitrag.Appearance.ForeColor = System.Drawing.Color.Black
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
    End Sub

End Class
