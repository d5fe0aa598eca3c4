Partial Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftFE))
        Me.grp03_Terror = New Tarifrechner.genGroupBox
        Me.chkVSeKlauselTerror = New Tarifrechner.genCheckEdit
        Me.infoVSeKlauselTerror = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.grp09_Beitragsermittlung = New Tarifrechner.genGroupBox
        Me.GenLabel4 = New Tarifrechner.genLabel
        Me.curJNB_FE = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.curJBB_FE = New Tarifrechner.genNumericEdit
        Me.GenLabel10 = New Tarifrechner.genLabel()
        Me.GenLabel5 = New Tarifrechner.genLabel()
        Me.GenLabel11 = New Tarifrechner.genLabel()
        Me.lblDauernachlass = New Tarifrechner.genLabel()
        Me.perCalc_RiZ_F = New Tarifrechner.genNumericEdit()
        Me.unitTerrorWEBU = New Tarifrechner.genLabel()
        Me.unitTerrorWE = New Tarifrechner.genLabel()
        Me.bsTerrorWEBU = New Tarifrechner.genNumericEdit()
        Me.lblTerrorWE = New Tarifrechner.genLabel()
        Me.lblTerrorWEBU = New Tarifrechner.genLabel()
        Me.bsTerrorWE = New Tarifrechner.genNumericEdit()
        Me.LabelControl24 = New Tarifrechner.genLabel()
        Me.LabelControl25 = New Tarifrechner.genLabel()
        Me.unitCalc_DN_F = New Tarifrechner.genLabel()
        Me.perCalc_DN_F = New Tarifrechner.genNumericEdit()
        Me.unitCalc_SN_F = New Tarifrechner.genLabel()
        Me.perCalc_SN_F = New Tarifrechner.genNumericEdit()
        Me.grp06_BesGefahrenFeuer = New Tarifrechner.genGroupBox
        Me.cmdAddBetriebsartUmgebung = New DevExpress.XtraEditors.SimpleButton
        Me.objListeBetriebsartUmgebung = New Tarifrechner.ucBetriebsart
        Me.GenLabel15 = New Tarifrechner.genLabel
        Me.optBetriebUmgebung = New Tarifrechner.genOptionBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.GenLabel34 = New Tarifrechner.genLabel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.grp07_Ertragsausfall = New Tarifrechner.genGroupBox
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.GenLabel3 = New Tarifrechner.genLabel
        Me.curVSUEA = New Tarifrechner.genNumericEdit
        Me.optFeuerEA = New Tarifrechner.genOptionBox
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.grp05_Tierhaltung = New Tarifrechner.genGroupBox
        Me.objDetailTierhaltung = New Tarifrechner.ucDetailTierhaltung
        Me.cmdAddTierbestand = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grp02_Maschinen = New Tarifrechner.genGroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.curVSUMaschinen = New Tarifrechner.genNumericEdit
        Me.grp04_ZuschlagGefahren = New Tarifrechner.genGroupBox
        Me.optCalcGefahren_Zuschlag4 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel29 = New Tarifrechner.genLabel
        Me.optCalcGefahren_Zuschlag1 = New DevExpress.XtraEditors.RadioGroup
        Me.GenLabel27 = New Tarifrechner.genLabel
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.unitCalc_Zuschlag4_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag4_F = New Tarifrechner.genNumericEdit
        Me.unitCalc_Zuschlag1_F = New Tarifrechner.genLabel
        Me.perCalc_Zuschlag1_F = New Tarifrechner.genNumericEdit
        Me.chkCalcGefahren_Zuschlag4 = New Tarifrechner.genCheckEdit
        Me.chkCalcGefahren_Zuschlag1 = New Tarifrechner.genCheckEdit
        Me.grp01_VSU = New Tarifrechner.genGroupBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.optProduktvariante = New Tarifrechner.genOptionBox
        Me.infoFeuerBetrieb = New System.Windows.Forms.PictureBox
        Me.lblFeuerBetrieb = New Tarifrechner.genLabel
        Me.infoCalc_GG_VSU1 = New System.Windows.Forms.PictureBox
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.lblCalc_GG_VSU1 = New Tarifrechner.genLabel
        Me.lblCalc_GG_VSU2 = New Tarifrechner.genLabel
        Me.intFläche_ha = New Tarifrechner.genNumericEdit
        Me.curVSUabweichend = New Tarifrechner.genNumericEdit
        Me.lblCalc_GG_VSU = New Tarifrechner.genLabel
        Me.curVSU = New Tarifrechner.genNumericEdit
        Me.grp08_Pauschaldeklaration = New Tarifrechner.genGroupBox
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.chkPauschaldeklaration = New Tarifrechner.genCheckEdit
        Me.LabelControl4 = New Tarifrechner.genLabel
        Me.curCalc_EE_BU_FE = New Tarifrechner.genNumericEdit
        Me.lblCalc_EE_FE = New Tarifrechner.genLabel
        Me.lblBeitragsfreieEinschlüsse = New Tarifrechner.genLabel
        Me.curCalc_EE_FE = New Tarifrechner.genNumericEdit
        Me.objToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.msgHinweis2 = New Tarifrechner.genLabel
        Me.lblHinweis2 = New Tarifrechner.genLabel
        CType(Me.grp03_Terror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp03_Terror.SuspendLayout()
        CType(Me.chkVSeKlauselTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoVSeKlauselTerror, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp09_Beitragsermittlung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp09_Beitragsermittlung.SuspendLayout()
        CType(Me.curJNB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_RiZ_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTerrorWEBU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTerrorWE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_DN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_SN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp06_BesGefahrenFeuer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp06_BesGefahrenFeuer.SuspendLayout()
        CType(Me.optBetriebUmgebung.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp07_Ertragsausfall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp07_Ertragsausfall.SuspendLayout()
        CType(Me.curVSUEA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFeuerEA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp05_Tierhaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp05_Tierhaltung.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp02_Maschinen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp02_Maschinen.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUMaschinen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp04_ZuschlagGefahren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp04_ZuschlagGefahren.SuspendLayout()
        CType(Me.optCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag4_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perCalc_Zuschlag1_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGefahren_Zuschlag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp01_VSU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp01_VSU.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optProduktvariante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoFeuerBetrieb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoCalc_GG_VSU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intFläche_ha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSUabweichend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curVSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp08_Pauschaldeklaration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp08_Pauschaldeklaration.SuspendLayout()
        CType(Me.chkPauschaldeklaration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_BU_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curCalc_EE_FE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grp03_Terror
        '
        Me.grp03_Terror.AktivesPanel = False
        Me.grp03_Terror.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp03_Terror.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp03_Terror.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03_Terror.Appearance.Options.UseBackColor = True
        Me.grp03_Terror.Appearance.Options.UseBorderColor = True
        Me.grp03_Terror.Appearance.Options.UseFont = True
        Me.grp03_Terror.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp03_Terror.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp03_Terror.AppearanceCaption.Options.UseFont = True
        Me.grp03_Terror.AppearanceCaption.Options.UseForeColor = True
        Me.grp03_Terror.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp03_Terror.Controls.Add(Me.chkVSeKlauselTerror)
        Me.grp03_Terror.Controls.Add(Me.infoVSeKlauselTerror)
        Me.grp03_Terror.Controls.Add(Me.PictureBox3)
        Me.grp03_Terror.FireScrollEventOnMouseWheel = True
        Me.grp03_Terror.Label = "Schäden durch Terrorakte"
        Me.grp03_Terror.Location = New System.Drawing.Point(0, 352)
        Me.grp03_Terror.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp03_Terror.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp03_Terror.Margin = New System.Windows.Forms.Padding(5)
        Me.grp03_Terror.Name = "grp03_Terror"
        Me.grp03_Terror.Padding = New System.Windows.Forms.Padding(5)
        Me.grp03_Terror.Size = New System.Drawing.Size(944, 64)
        Me.grp03_Terror.TabIndex = 2
        Me.grp03_Terror.UseDisabledStatePainter = False
        '
        'chkVSeKlauselTerror
        '
        Me.chkVSeKlauselTerror.EditValue = True
        Me.chkVSeKlauselTerror.Enabled = False
        Me.chkVSeKlauselTerror.Fehlermeldung = Nothing
        Me.chkVSeKlauselTerror.IsError = False
        Me.chkVSeKlauselTerror.IsPflichtfeld = False
        Me.chkVSeKlauselTerror.KillCheckByDisabling = False
        Me.chkVSeKlauselTerror.Location = New System.Drawing.Point(9, 29)
        Me.chkVSeKlauselTerror.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeKlauselTerror.Name = "chkVSeKlauselTerror"
        Me.chkVSeKlauselTerror.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkVSeKlauselTerror.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseBackColor = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.Appearance.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkVSeKlauselTerror.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlauselTerror.Properties.AutoWidth = True
        Me.chkVSeKlauselTerror.Properties.Caption = "Mitversicherung von Schäden durch Terrorakte"
        Me.chkVSeKlauselTerror.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkVSeKlauselTerror.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeKlauselTerror.Size = New System.Drawing.Size(316, 19)
        Me.chkVSeKlauselTerror.TabIndex = 462
        Me.chkVSeKlauselTerror.Tag = "Save"
        '
        'infoVSeKlauselTerror
        '
        Me.infoVSeKlauselTerror.Image = CType(resources.GetObject("infoVSeKlauselTerror.Image"), System.Drawing.Image)
        Me.infoVSeKlauselTerror.Location = New System.Drawing.Point(330, 31)
        Me.infoVSeKlauselTerror.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeKlauselTerror.Name = "infoVSeKlauselTerror"
        Me.infoVSeKlauselTerror.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeKlauselTerror.TabIndex = 463
        Me.infoVSeKlauselTerror.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 455
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'grp09_Beitragsermittlung
        '
        Me.grp09_Beitragsermittlung.AktivesPanel = False
        Me.grp09_Beitragsermittlung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp09_Beitragsermittlung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp09_Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp09_Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp09_Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp09_Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp09_Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp09_Beitragsermittlung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp09_Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp09_Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp09_Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabel4)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.curJNB_FE)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabelEUR36)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabelEUR37)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.curJBB_FE)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabel10)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabel5)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.GenLabel11)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.lblDauernachlass)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.perCalc_RiZ_F)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.unitTerrorWEBU)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.unitTerrorWE)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.bsTerrorWEBU)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.lblTerrorWE)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.lblTerrorWEBU)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.bsTerrorWE)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.LabelControl24)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.LabelControl25)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.unitCalc_DN_F)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.perCalc_DN_F)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.unitCalc_SN_F)
        Me.grp09_Beitragsermittlung.Controls.Add(Me.perCalc_SN_F)
        Me.grp09_Beitragsermittlung.Enabled = False
        Me.grp09_Beitragsermittlung.Label = "Beitragsermittlung"
        Me.grp09_Beitragsermittlung.Location = New System.Drawing.Point(0, 990)
        Me.grp09_Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp09_Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp09_Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp09_Beitragsermittlung.Name = "grp09_Beitragsermittlung"
        Me.grp09_Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp09_Beitragsermittlung.Size = New System.Drawing.Size(944, 287)
        Me.grp09_Beitragsermittlung.TabIndex = 8
        Me.grp09_Beitragsermittlung.UseDisabledStatePainter = False
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel4.Location = New System.Drawing.Point(12, 87)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(91, 14)
        Me.GenLabel4.TabIndex = 13
        Me.GenLabel4.Text = "Risikozuschlag"
        '
        'curJNB_FE
        '
        Me.curJNB_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_FE.EditValue = ""
        Me.curJNB_FE.Fehlermeldung = Nothing
        Me.curJNB_FE.HideValueByDisabling = False
        Me.curJNB_FE.IsError = False
        Me.curJNB_FE.IsPflichtfeld = False
        Me.curJNB_FE.IsReadOnly = True
        Me.curJNB_FE.KillValueByDisabling = True
        Me.curJNB_FE.Location = New System.Drawing.Point(400, 214)
        Me.curJNB_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJNB_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJNB_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJNB_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJNB_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJNB_FE.Name = "curJNB_FE"
        Me.curJNB_FE.NullByDisabled = True
        Me.curJNB_FE.NumericFormat = "n2"
        Me.curJNB_FE.Precision = 2
        Me.curJNB_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJNB_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJNB_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curJNB_FE.Properties.Appearance.Options.UseFont = True
        Me.curJNB_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curJNB_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJNB_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJNB_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJNB_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJNB_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJNB_FE.Properties.AutoHeight = False
        Me.curJNB_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJNB_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curJNB_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_FE.Properties.EditFormat.FormatString = "c2"
        Me.curJNB_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJNB_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJNB_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJNB_FE.Properties.ReadOnly = True
        Me.curJNB_FE.Round1000 = False
        Me.curJNB_FE.ShowErrorMsg = True
        Me.curJNB_FE.ShowZeroValue = False
        Me.curJNB_FE.Size = New System.Drawing.Size(90, 25)
        Me.curJNB_FE.TabIndex = 56
        Me.curJNB_FE.TabStop = False
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR36.Location = New System.Drawing.Point(495, 252)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR36.TabIndex = 66
        Me.GenLabelEUR36.Text = "€"
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR37.Location = New System.Drawing.Point(495, 219)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR37.TabIndex = 57
        Me.GenLabelEUR37.Text = "€"
        '
        'curJBB_FE
        '
        Me.curJBB_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_FE.EditValue = ""
        Me.curJBB_FE.Fehlermeldung = Nothing
        Me.curJBB_FE.HideValueByDisabling = False
        Me.curJBB_FE.IsError = False
        Me.curJBB_FE.IsPflichtfeld = False
        Me.curJBB_FE.IsReadOnly = True
        Me.curJBB_FE.KillValueByDisabling = True
        Me.curJBB_FE.Location = New System.Drawing.Point(400, 247)
        Me.curJBB_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.curJBB_FE.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_FE.Name = "curJBB_FE"
        Me.curJBB_FE.NullByDisabled = True
        Me.curJBB_FE.NumericFormat = "n2"
        Me.curJBB_FE.Precision = 2
        Me.curJBB_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_FE.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_FE.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_FE.Properties.Appearance.Options.UseFont = True
        Me.curJBB_FE.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.curJBB_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_FE.Properties.AutoHeight = False
        Me.curJBB_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_FE.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_FE.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_FE.Properties.ReadOnly = True
        Me.curJBB_FE.Round1000 = False
        Me.curJBB_FE.ShowErrorMsg = True
        Me.curJBB_FE.ShowZeroValue = False
        Me.curJBB_FE.Size = New System.Drawing.Size(90, 25)
        Me.curJBB_FE.TabIndex = 65
        Me.curJBB_FE.TabStop = False
        '
        'GenLabel10
        '
        Me.GenLabel10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel10.Location = New System.Drawing.Point(12, 252)
        Me.GenLabel10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel10.Name = "GenLabel10"
        Me.GenLabel10.Size = New System.Drawing.Size(131, 14)
        Me.GenLabel10.TabIndex = 64
        Me.GenLabel10.Text = "Jahresbruttobeitrag"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel5.Location = New System.Drawing.Point(464, 87)
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel5.TabIndex = 15
        Me.GenLabel5.Text = "%"
        '
        'GenLabel11
        '
        Me.GenLabel11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel11.Location = New System.Drawing.Point(12, 219)
        Me.GenLabel11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel11.Name = "GenLabel11"
        Me.GenLabel11.Size = New System.Drawing.Size(226, 14)
        Me.GenLabel11.TabIndex = 55
        Me.GenLabel11.Text = "Jahresnettobeitrag"
        '
        'lblDauernachlass
        '
        Me.lblDauernachlass.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblDauernachlass.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDauernachlass.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDauernachlass.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblDauernachlass.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDauernachlass.Location = New System.Drawing.Point(12, 120)
        Me.lblDauernachlass.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblDauernachlass.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDauernachlass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblDauernachlass.Name = "lblDauernachlass"
        Me.lblDauernachlass.Size = New System.Drawing.Size(294, 14)
        Me.lblDauernachlass.TabIndex = 40
        Me.lblDauernachlass.Text = "Dauernachlass (bei einer Laufzeit ab 3 Jahren)"
        '
        'perCalc_RiZ_F
        '
        Me.perCalc_RiZ_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_F.EditValue = ""
        Me.perCalc_RiZ_F.Fehlermeldung = Nothing
        Me.perCalc_RiZ_F.HideValueByDisabling = True
        Me.perCalc_RiZ_F.IsError = False
        Me.perCalc_RiZ_F.IsPflichtfeld = False
        Me.perCalc_RiZ_F.IsReadOnly = False
        Me.perCalc_RiZ_F.KillValueByDisabling = False
        Me.perCalc_RiZ_F.Location = New System.Drawing.Point(400, 82)
        Me.perCalc_RiZ_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_RiZ_F.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perCalc_RiZ_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_RiZ_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_RiZ_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_RiZ_F.Name = "perCalc_RiZ_F"
        Me.perCalc_RiZ_F.NullByDisabled = True
        Me.perCalc_RiZ_F.NumericFormat = "n2"
        Me.perCalc_RiZ_F.Precision = 2
        Me.perCalc_RiZ_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_RiZ_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_RiZ_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_RiZ_F.Properties.AppearanceReadOnly.Options.UseForeColor = True

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

End Class
