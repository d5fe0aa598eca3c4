Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragInhalt))
        CType(Me.curRechenweg_ZS6_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_38_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS5_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_344_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_343_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_342_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_341_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS4_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_324_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_B_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_BB_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_VS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS8_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_NB_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_DN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS9_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_SN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS7_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_EGN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_BN_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS6_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_38_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_ZS5_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_342_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_341_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg_B_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRechenweg3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRechenweg3.SuspendLayout()
        CType(Me.curRechenweg3_VS_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_WeTerrorBU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_FE_WeTerrorBU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_WeTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_FE_WeTerror.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_VS_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_GL_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_BU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ST_BU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_LW_BU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ED_BU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_F_BU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ST_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_LW_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ED_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_F_Min.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_VS_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_VS_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_VS_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_BB_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_VS_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curRechenweg3_NB_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgCalcHinweise.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.grpCalcJahresbeiträge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalcJahresbeiträge.SuspendLayout()
        CType(Me.curJBB_ED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_ST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_LW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_F.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_GS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curJBB_GG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpTarifierungsmerkmale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTarifierungsmerkmale.SuspendLayout()
        CType(Me.txtBANR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbHauptwagnis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoTarifSpezial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoTarifGewerbe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_BHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_TV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_GG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_TR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNavigator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTarifSpezial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalc_GL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRKZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisikozone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSicherheitsklasse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcRisikoPLZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTarifNormaltarif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisikogruppe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTarifGewerbe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgAntragssteller.SuspendLayout()
        Me.pgBetrieb.SuspendLayout()
        Me.pgVorversicherung.SuspendLayout()
        Me.pgFrageboegen.SuspendLayout()
        CType(Me.objTabControlFragen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabControlFragen.SuspendLayout()
        Me.pgFragenA.SuspendLayout()
        Me.pgFragenB.SuspendLayout()
        Me.pgFragenC.SuspendLayout()
        Me.pgFragenGaststaetten.SuspendLayout()
        Me.pgVertrieb.SuspendLayout()
        CType(Me.grpDruck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDruck.SuspendLayout()
        CType(Me.optDruckprozess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objTabControl
        '
        Me.objTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.objTabControl.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabControl.AppearancePage.Header.Options.UseFont = True
        Me.objTabControl.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabControl.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Transparent
        Me.objTabControl.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabControl.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabControl.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControl.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabControl.Location = New System.Drawing.Point(6, 41)
        Me.objTabControl.LookAndFeel.SkinName = "Rentador"
        Me.objTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 0)
        Me.objTabControl.Name = "objTabControl"
        Me.objTabControl.SelectedTabPage = Me.pgKalkulation
        Me.objTabControl.Size = New System.Drawing.Size(1000, 656)
        Me.objTabControl.TabIndex = 0
        Me.objTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgKalkulation, Me.pgAntragssteller, Me.pgBetrieb, Me.pgVorversicherung, Me.pgFrageboegen, Me.pgVertrieb})
        '
        'pgKalkulation
        '
        Me.pgKalkulation.Controls.Add(Me.tabKalkulation)
        Me.pgKalkulation.Controls.Add(Me.grpCalcJahresbeiträge)
        Me.pgKalkulation.Controls.Add(Me.grpTarifierungsmerkmale)
        Me.pgKalkulation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgKalkulation.Name = "pgKalkulation"
        Me.pgKalkulation.Size = New System.Drawing.Size(995, 621)
        Me.pgKalkulation.Text = "Kalkulation"
        '
        'tabKalkulation
        '
        Me.tabKalkulation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tabKalkulation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabKalkulation.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tabKalkulation.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.Appearance.Options.UseBackColor = True
        Me.tabKalkulation.Appearance.Options.UseBorderColor = True
        Me.tabKalkulation.Appearance.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tabKalkulation.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabKalkulation.AppearancePage.Header.Options.UseBackColor = True
        Me.tabKalkulation.AppearancePage.Header.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.Header.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabKalkulation.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.tabKalkulation.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.tabKalkulation.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.tabKalkulation.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.tabKalkulation.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabKalkulation.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.tabKalkulation.Location = New System.Drawing.Point(5, 175)
        Me.tabKalkulation.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.tabKalkulation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabKalkulation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabKalkulation.Name = "tabKalkulation"
        Me.tabKalkulation.SelectedTabPage = Me.pgKalkGG
        Me.tabKalkulation.Size = New System.Drawing.Size(979, 453)
        Me.tabKalkulation.TabIndex = 2
        Me.tabKalkulation.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgKalkInfo, Me.pgKalkGG, Me.pgCalcEE, Me.pgKalkGL, Me.pgCalcRechenweg, Me.pgCalcHinweise, Me.XtraTabPage1})
        Me.tabKalkulation.TabStop = False
        '
        'pgKalkGG
        '
        Me.pgKalkGG.AutoScroll = True
        Me.pgKalkGG.Controls.Add(Me.objSparteGewerbe)
        Me.pgKalkGG.FireScrollEventOnMouseWheel = True
        Me.pgKalkGG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgKalkGG.Name = "pgKalkGG"
        Me.pgKalkGG.Size = New System.Drawing.Size(974, 418)
        Me.pgKalkGG.Text = "Geschäft"
        '
        'objSparteGewerbe
        '
        Me.objSparteGewerbe.AutoSize = True
        Me.objSparteGewerbe.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objSparteGewerbe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objSparteGewerbe.BANR = CType(Nothing, String)
        Me.objSparteGewerbe.Betriebsart = CType(Nothing, String)
        Me.objSparteGewerbe.BS_ED = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGewerbe.BS_FE = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGewerbe.BS_LW = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGewerbe.BS_ST = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGewerbe.Bündel = False
        Me.objSparteGewerbe.Dauernachlass = False
        Me.objSparteGewerbe.EMA = False
        Me.objSparteGewerbe.Existenzgründer = False
        Me.objSparteGewerbe.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSparteGewerbe.GlasBeitrag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.objSparteGewerbe.IsLoading = False
        Me.objSparteGewerbe.Leichtbauweise = False
        Me.objSparteGewerbe.Location = New System.Drawing.Point(0, 5)
        Me.objSparteGewerbe.Margin = New System.Windows.Forms.Padding(5)
        Me.objSparteGewerbe.Name = "objSparteGewerbe"
        Me.objSparteGewerbe.Ratenzuschlag = False
        Me.objSparteGewerbe.RisikoGlas = False
        Me.objSparteGewerbe.SB = CType(Nothing, String)
        Me.objSparteGewerbe.Size = New System.Drawing.Size(949, 3096)
        Me.objSparteGewerbe.SK = 0
        Me.objSparteGewerbe.SparteAusgewaehlt = False
        Me.objSparteGewerbe.TabIndex = 0
        Me.objSparteGewerbe.VertragsmindestbeitragAngewendet = False
        Me.objSparteGewerbe.VertragsmindestbeitragFaktor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.objSparteGewerbe.Zahlweise = clsPraemien.enumZahlweise.jährlich
        '
        'pgKalkInfo
        '
        Me.pgKalkInfo.Controls.Add(Me.picRentador)
        Me.pgKalkInfo.Controls.Add(Me.picSparte)
        Me.pgKalkInfo.Controls.Add(Me.picTarif)
        Me.pgKalkInfo.Controls.Add(Me.picPLZ)
        Me.pgKalkInfo.Controls.Add(Me.picBetriebsart)
        Me.pgKalkInfo.Controls.Add(Me.lblInfoSparte)
        Me.pgKalkInfo.Controls.Add(Me.lblInfoTarif)
        Me.pgKalkInfo.Controls.Add(Me.lblInfoPlz)
        Me.pgKalkInfo.Controls.Add(Me.lblInfoBetriebsart)
        Me.pgKalkInfo.Controls.Add(Me.hinweisTarifierung)
        Me.pgKalkInfo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgKalkInfo.Name = "pgKalkInfo"
        Me.pgKalkInfo.PageVisible = False
        Me.pgKalkInfo.Size = New System.Drawing.Size(974, 418)
        Me.pgKalkInfo.Text = "Tarifierungshinweis"
        '
        'picRentador
        '
        Me.picRentador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picRentador.Image = My.Resources.Resources.RENTADOR_LOGO_2009_240px
        Me.picRentador.Location = New System.Drawing.Point(720, 19)
        Me.picRentador.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRentador.Name = "picRentador"
        Me.picRentador.Size = New System.Drawing.Size(247, 78)
        Me.picRentador.TabIndex = 32
        Me.picRentador.TabStop = False
        '
        'picSparte
        '
        Me.picSparte.Image = CType(resources.GetObject("picSparte.Image"), System.Drawing.Image)
        Me.picSparte.Location = New System.Drawing.Point(230, 277)
        Me.picSparte.Margin = New System.Windows.Forms.Padding(12)
        Me.picSparte.Name = "picSparte"
        Me.picSparte.Size = New System.Drawing.Size(19, 20)
        Me.picSparte.TabIndex = 31
        Me.picSparte.TabStop = False
        Me.picSparte.Visible = False
        '
        'picTarif
        '
        Me.picTarif.Image = CType(resources.GetObject("picTarif.Image"), System.Drawing.Image)
        Me.picTarif.Location = New System.Drawing.Point(230, 233)
        Me.picTarif.Margin = New System.Windows.Forms.Padding(12)
        Me.picTarif.Name = "picTarif"
        Me.picTarif.Size = New System.Drawing.Size(19, 20)
        Me.picTarif.TabIndex = 30
        Me.picTarif.TabStop = False
        Me.picTarif.Visible = False
        '
        'picPLZ
        '
        Me.picPLZ.Image = CType(resources.GetObject("picPLZ.Image"), System.Drawing.Image)
        Me.picPLZ.Location = New System.Drawing.Point(230, 188)
        Me.picPLZ.Margin = New System.Windows.Forms.Padding(12)
        Me.picPLZ.Name = "picPLZ"
        Me.picPLZ.Size = New System.Drawing.Size(19, 20)
        Me.picPLZ.TabIndex = 29
        Me.picPLZ.TabStop = False
        Me.picPLZ.Visible = False
        '
        'picBetriebsart
        '
        Me.picBetriebsart.Image = CType(resources.GetObject("picBetriebsart.Image"), System.Drawing.Image)
        Me.picBetriebsart.Location = New System.Drawing.Point(230, 144)
        Me.picBetriebsart.Margin = New System.Windows.Forms.Padding(12)
        Me.picBetriebsart.Name = "picBetriebsart"
        Me.picBetriebsart.Size = New System.Drawing.Size(19, 20)
        Me.picBetriebsart.TabIndex = 28
        Me.picBetriebsart.TabStop = False
        Me.picBetriebsart.Visible = False
        '
        'lblInfoSparte
        '
        Me.lblInfoSparte.Location = New System.Drawing.Point(273, 281)
        Me.lblInfoSparte.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblInfoSparte.Name = "lblInfoSparte"
        Me.lblInfoSparte.Size = New System.Drawing.Size(218, 13)
        Me.lblInfoSparte.TabIndex = 4
        Me.lblInfoSparte.Text = "wählen Sie die zu versichernden Sparten aus!"
        '
        'lblInfoTarif
        '
        Me.lblInfoTarif.Location = New System.Drawing.Point(273, 236)
        Me.lblInfoTarif.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblInfoTarif.Name = "lblInfoTarif"
        Me.lblInfoTarif.Size = New System.Drawing.Size(126, 13)
        Me.lblInfoTarif.TabIndex = 3
        Me.lblInfoTarif.Text = "wählen Sie einen Tarif und"
        '
        'lblInfoPlz
        '
        Me.lblInfoPlz.Location = New System.Drawing.Point(273, 192)
        Me.lblInfoPlz.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblInfoPlz.Name = "lblInfoPlz"
        Me.lblInfoPlz.Size = New System.Drawing.Size(210, 13)
        Me.lblInfoPlz.TabIndex = 2
        Me.lblInfoPlz.Text = "erfassen Sie eine Postleitzahl für das Risiko,"
        '
        'lblInfoBetriebsart
        '
        Me.lblInfoBetriebsart.Location = New System.Drawing.Point(273, 148)
        Me.lblInfoBetriebsart.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblInfoBetriebsart.Name = "lblInfoBetriebsart"
        Me.lblInfoBetriebsart.Size = New System.Drawing.Size(142, 13)
        Me.lblInfoBetriebsart.TabIndex = 1
        Me.lblInfoBetriebsart.Text = "erfassen Sie eine Betriebsart,"
        '
        'hinweisTarifierung
        '
        Me.hinweisTarifierung.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.hinweisTarifierung.Location = New System.Drawing.Point(230, 96)
        Me.hinweisTarifierung.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.hinweisTarifierung.Name = "hinweisTarifierung"
        Me.hinweisTarifierung.Size = New System.Drawing.Size(419, 13)
        Me.hinweisTarifierung.TabIndex = 0
        Me.hinweisTarifierung.Text = "Um die Tarifierung in der gewerblichen Sachversicherung zu ermöglichen..."
        '
        'pgCalcEE
        '
        Me.pgCalcEE.Controls.Add(Me.objSplitContainerControlPD)
        Me.pgCalcEE.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pgCalcEE.Name = "pgCalcEE"
        Me.pgCalcEE.PageVisible = False
        Me.pgCalcEE.Size = New System.Drawing.Size(974, 418)
        Me.pgCalcEE.Text = "Pauschaldeklaration"
        '
        'objSplitContainerControlPD
        '
        Me.objSplitContainerControlPD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objSplitContainerControlPD.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.objSplitContainerControlPD.Horizontal = False
        Me.objSplitContainerControlPD.Location = New System.Drawing.Point(0, 0)
        Me.objSplitContainerControlPD.Margin = New System.Windows.Forms.Padding(0)
        Me.objSplitContainerControlPD.Name = "objSplitContainerControlPD"
        '
        'objSplitContainerControlPD.Panel1
        '
        Me.objSplitContainerControlPD.Panel1.Controls.Add(Me.tabPD)
        Me.objSplitContainerControlPD.Panel1.Text = "Panel1"
        '
        'objSplitContainerControlPD.Panel2
        '
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDDel1)
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDAdd1)
        Me.objSplitContainerControlPD.Panel2.Controls.Add(Me.cmdPDReset1)
        Me.objSplitContainerControlPD.Panel2.Text = "Panel2"
        Me.objSplitContainerControlPD.Size = New System.Drawing.Size(974, 418)
        Me.objSplitContainerControlPD.SplitterPosition = 25
        Me.objSplitContainerControlPD.TabIndex = 2
        Me.objSplitContainerControlPD.Text = "SplitContainerControl1"
        '
        'tabPD
        '
        Me.tabPD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabPD.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.tabPD.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.Appearance.Options.UseBackColor = True
        Me.tabPD.Appearance.Options.UseBorderColor = True
        Me.tabPD.Appearance.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.tabPD.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.tabPD.AppearancePage.Header.Options.UseBackColor = True
        Me.tabPD.AppearancePage.Header.Options.UseFont = True
        Me.tabPD.AppearancePage.Header.Options.UseForeColor = True
        Me.tabPD.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabPD.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.tabPD.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.tabPD.AppearancePage.HeaderActive.Options.UseBackColor = True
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
        Me.tabPD.Location = New System.Drawing.Point(0, 13)
        Me.tabPD.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.tabPD.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabPD.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPD.Name = "tabPD"
        Me.tabPD.SelectedTabPage = Me.objTabPD_F
        Me.tabPD.Size = New System.Drawing.Size(979, 379)
        Me.tabPD.TabIndex = 0
        Me.tabPD.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.objTabPD_F, Me.objTabPD_ED, Me.objTabPD_LW, Me.objTabPD_ST})
        '
        'objTabPD_F
        '
        Me.objTabPD_F.Controls.Add(Me.objSplitContainerPD_FE)
        Me.objTabPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_F.Name = "objTabPD_F"
        Me.objTabPD_F.Size = New System.Drawing.Size(974, 344)
        Me.objTabPD_F.Text = "Feuer/FE-BU"
        '
        'objSplitContainerPD_FE
        '
        Me.objSplitContainerPD_FE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objSplitContainerPD_FE.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Horizontal = False
        Me.objSplitContainerPD_FE.Location = New System.Drawing.Point(0, 6)
        Me.objSplitContainerPD_FE.Margin = New System.Windows.Forms.Padding(0)
        Me.objSplitContainerPD_FE.Name = "objSplitContainerPD_FE"
        '
        'objSplitContainerPD_FE.Panel1
        '
        Me.objSplitContainerPD_FE.Panel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel1.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel1.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel1.Controls.Add(Me.objGridControlPD_F)
        Me.objSplitContainerPD_FE.Panel1.Text = "Panel1"
        '
        'objSplitContainerPD_FE.Panel2
        '
        Me.objSplitContainerPD_FE.Panel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel2.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_FE.Panel2.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_FE.Panel2.Controls.Add(Me.objGridControlPD_F_BU)
        Me.objSplitContainerPD_FE.Panel2.Text = "Panel2"
        Me.objSplitContainerPD_FE.Size = New System.Drawing.Size(974, 326)
        Me.objSplitContainerPD_FE.SplitterPosition = 210
        Me.objSplitContainerPD_FE.TabIndex = 2
        Me.objSplitContainerPD_FE.Text = "SplitContainerControl1"
        '
        'objGridControlPD_F
        '
        Me.objGridControlPD_F.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_F.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_F.MainView = Me.objGridViewPD_F
        Me.objGridControlPD_F.Margin = New System.Windows.Forms.Padding(0)
        Me.objGridControlPD_F.Name = "objGridControlPD_F"
        Me.objGridControlPD_F.Size = New System.Drawing.Size(974, 210)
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
        Me.objGridViewPD_F.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_F.ViewCaption = "Feuer"
        '
        'objGridControlPD_F_BU
        '
        Me.objGridControlPD_F_BU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_F_BU.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_F_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_F_BU.MainView = Me.objGridViewPD_F_BU
        Me.objGridControlPD_F_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_F_BU.Name = "objGridControlPD_F_BU"
        Me.objGridControlPD_F_BU.Size = New System.Drawing.Size(974, 111)
        Me.objGridControlPD_F_BU.TabIndex = 2
        Me.objGridControlPD_F_BU.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.objGridViewPD_F_BU})
        '
        'objGridViewPD_F_BU
        '
        Me.objGridViewPD_F_BU.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_F_BU.Appearance.FixedLine.Options.UseBorderColor = True
        Me.objGridViewPD_F_BU.Appearance.HeaderPanel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F_BU.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_F_BU.Appearance.HeaderPanel.Options.UseFont = True
        Me.objGridViewPD_F_BU.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.objGridViewPD_F_BU.Appearance.HorzLine.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_F_BU.Appearance.HorzLine.Options.UseBorderColor = True
        Me.objGridViewPD_F_BU.Appearance.Row.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F_BU.Appearance.Row.Options.UseFont = True
        Me.objGridViewPD_F_BU.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Silver
        Me.objGridViewPD_F_BU.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.objGridViewPD_F_BU.Appearance.VertLine.BorderColor = System.Drawing.Color.Transparent
        Me.objGridViewPD_F_BU.Appearance.VertLine.Options.UseBorderColor = True
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.Options.UseBackColor = True
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.Options.UseFont = True
        Me.objGridViewPD_F_BU.Appearance.ViewCaption.Options.UseForeColor = True
        Me.objGridViewPD_F_BU.FixedLineWidth = 1
        Me.objGridViewPD_F_BU.GridControl = Me.objGridControlPD_F_BU
        Me.objGridViewPD_F_BU.Name = "objGridViewPD_F_BU"
        Me.objGridViewPD_F_BU.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_F_BU.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.objGridViewPD_F_BU.OptionsCustomization.AllowFilter = False
        Me.objGridViewPD_F_BU.OptionsCustomization.AllowGroup = False
        Me.objGridViewPD_F_BU.OptionsCustomization.AllowRowSizing = True
        Me.objGridViewPD_F_BU.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.objGridViewPD_F_BU.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.objGridViewPD_F_BU.OptionsView.RowAutoHeight = True
        Me.objGridViewPD_F_BU.OptionsView.ShowGroupPanel = False
        Me.objGridViewPD_F_BU.OptionsView.ShowVertLines = False
        Me.objGridViewPD_F_BU.OptionsView.ShowViewCaption = True
        Me.objGridViewPD_F_BU.ViewCaption = "Feuer-BU"
        '
        'objTabPD_ED
        '
        Me.objTabPD_ED.Controls.Add(Me.objSplitContainerPD_ED)
        Me.objTabPD_ED.Margin = New System.Windows.Forms.Padding(0)
        Me.objTabPD_ED.Name = "objTabPD_ED"
        Me.objTabPD_ED.Size = New System.Drawing.Size(974, 344)
        Me.objTabPD_ED.Text = "Einbruchdiebstahl/ED-BU"
        '
        'objSplitContainerPD_ED
        '
        Me.objSplitContainerPD_ED.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objSplitContainerPD_ED.Horizontal = False
        Me.objSplitContainerPD_ED.Location = New System.Drawing.Point(0, 6)
        Me.objSplitContainerPD_ED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objSplitContainerPD_ED.Name = "objSplitContainerPD_ED"
        '
        'objSplitContainerPD_ED.Panel1
        '
        Me.objSplitContainerPD_ED.Panel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_ED.Panel1.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_ED.Panel1.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_ED.Panel1.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_ED.Panel1.Controls.Add(Me.objGridControlPD_ED)
        Me.objSplitContainerPD_ED.Panel1.Text = "Panel1"
        '
        'objSplitContainerPD_ED.Panel2
        '
        Me.objSplitContainerPD_ED.Panel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_ED.Panel2.Appearance.Options.UseFont = True
        Me.objSplitContainerPD_ED.Panel2.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objSplitContainerPD_ED.Panel2.AppearanceCaption.Options.UseFont = True
        Me.objSplitContainerPD_ED.Panel2.Controls.Add(Me.objGridControlPD_ED_BU)
        Me.objSplitContainerPD_ED.Panel2.Text = "Panel2"
        Me.objSplitContainerPD_ED.Size = New System.Drawing.Size(969, 310)
        Me.objSplitContainerPD_ED.SplitterPosition = 210
        Me.objSplitContainerPD_ED.TabIndex = 1
        Me.objSplitContainerPD_ED.Text = "SplitContainerControl1"
        '
        'objGridControlPD_ED
        '
        Me.objGridControlPD_ED.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objGridControlPD_ED.Location = New System.Drawing.Point(0, 0)
        Me.objGridControlPD_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objGridControlPD_ED.MainView = Me.objGridViewPD_ED
        Me.objGridControlPD_ED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objGridControlPD_ED.Name = "objGridControlPD_ED"

    End Sub

End Class
