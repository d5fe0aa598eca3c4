Partial Public Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpBeitragsberechnung = New Tarifrechner.genGroupBox
        Me.GenLabelEUR41 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR42 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR43 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR44 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR53 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR54 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR55 = New Tarifrechner.genLabelEUR
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.curBB_F_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_GG_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_GL_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_TR_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_EL_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_HP_RZ = New Tarifrechner.genNumericEdit
        Me.curBB_GS_RZ = New Tarifrechner.genNumericEdit
        Me.GenLabelEUR72 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR73 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR74 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR75 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR76 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR77 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR78 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR79 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR80 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR81 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR82 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR83 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR60 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR61 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR62 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR63 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR64 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR65 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR66 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR67 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR68 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR69 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR70 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR71 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR48 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR49 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR50 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR51 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR52 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR57 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR58 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR59 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR36 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR37 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR38 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR39 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR40 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR45 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR46 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR47 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR24 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR25 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR26 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR27 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR28 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR29 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR30 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR31 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR32 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR33 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR34 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR35 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR12 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR13 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR14 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR15 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR16 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR17 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR18 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR19 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR20 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR21 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR22 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR23 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR11 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR10 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR9 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR8 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR7 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR6 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR5 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR4 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR3 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR2 = New Tarifrechner.genLabelEUR
        Me.GenLabelEUR1 = New Tarifrechner.genLabelEUR
        Me.suffixBruttoBeitragBHV = New Tarifrechner.genLabelEUR
        Me.lblBeitragsberechnungNettobeitrag = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungDauernachlass = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungZwischensumme = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungBeitrag = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungVersSteuer = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungGesamtbeitrag = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungDUMMY = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungFeuer = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungSonst = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungGlas = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungTransport = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungElektronik = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungHaftpflicht = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungGesamt = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungGebGeschäft = New Tarifrechner.genLabel
        Me.curBB_F_NB = New Tarifrechner.genNumericEdit
        Me.curBB_F_DN = New Tarifrechner.genNumericEdit
        Me.curBB_F_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_F_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_F_VS = New Tarifrechner.genNumericEdit
        Me.curBB_GG_NB = New Tarifrechner.genNumericEdit
        Me.curBB_GG_DN = New Tarifrechner.genNumericEdit
        Me.curBB_GG_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_GL_NB = New Tarifrechner.genNumericEdit
        Me.curBB_GL_DN = New Tarifrechner.genNumericEdit
        Me.curBB_GL_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_TR_NB = New Tarifrechner.genNumericEdit
        Me.curBB_TR_DN = New Tarifrechner.genNumericEdit
        Me.curBB_TR_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_EL_NB = New Tarifrechner.genNumericEdit
        Me.curBB_EL_DN = New Tarifrechner.genNumericEdit
        Me.curBB_EL_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_HP_NB = New Tarifrechner.genNumericEdit
        Me.curBB_HP_DN = New Tarifrechner.genNumericEdit
        Me.curBB_HP_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_GS_NB = New Tarifrechner.genNumericEdit
        Me.curBB_GS_DN = New Tarifrechner.genNumericEdit
        Me.curBB_GS_ZS = New Tarifrechner.genNumericEdit
        Me.curBB_GG_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_GL_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_TR_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_EL_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_HP_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_GS_ZW = New Tarifrechner.genNumericEdit
        Me.curBB_GG_VS = New Tarifrechner.genNumericEdit
        Me.curBB_GL_VS = New Tarifrechner.genNumericEdit
        Me.curBB_TR_VS = New Tarifrechner.genNumericEdit
        Me.curBB_EL_VS = New Tarifrechner.genNumericEdit
        Me.curBB_HP_VS = New Tarifrechner.genNumericEdit
        Me.curBB_GS_VS = New Tarifrechner.genNumericEdit
        Me.curBB_F_GB = New Tarifrechner.genNumericEdit
        Me.curBB_TR_GB = New Tarifrechner.genNumericEdit
        Me.curBB_EL_GB = New Tarifrechner.genNumericEdit
        Me.curBB_HP_GB = New Tarifrechner.genNumericEdit
        Me.curBB_GS_GB = New Tarifrechner.genNumericEdit
        Me.curBB_GL_GB = New Tarifrechner.genNumericEdit
        Me.curBB_GG_GB = New Tarifrechner.genNumericEdit
        Me.lblSondernachlass = New Tarifrechner.genLabel
        Me.lblBeitragsberechnungBruttobeitrag = New Tarifrechner.genLabel
        Me.curBB_F_SN = New Tarifrechner.genNumericEdit
        Me.curBB_F_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_GG_SN = New Tarifrechner.genNumericEdit
        Me.curBB_GG_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_GL_SN = New Tarifrechner.genNumericEdit
        Me.curBB_GL_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_TR_SN = New Tarifrechner.genNumericEdit
        Me.curBB_TR_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_EL_SN = New Tarifrechner.genNumericEdit
        Me.curBB_EL_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_HP_SN = New Tarifrechner.genNumericEdit
        Me.curBB_HP_ZS2 = New Tarifrechner.genNumericEdit
        Me.curBB_GS_SN = New Tarifrechner.genNumericEdit
        Me.curBB_GS_ZS2 = New Tarifrechner.genNumericEdit
        Me.lblBuendelnachlass = New Tarifrechner.genLabel
        Me.lblZwischensumme3 = New Tarifrechner.genLabel
        Me.lblExistenzgruender = New Tarifrechner.genLabel
        Me.lblZwischensumme4 = New Tarifrechner.genLabel
        Me.curBB_F_BN = New Tarifrechner.genNumericEdit
        Me.curBB_F_ZS3 = New Tarifrechner.genNumericEdit
        Me.curBB_F_EGN = New Tarifrechner.genNumericEdit
        Me.curBB_F_ZS4 = New Tarifrechner.genNumericEdit
        Me.curBB_GG_BN = New Tarifrechner.genNumericEdit
        Me.curBB_GG_ZS3 = New Tarifrechner.genNumericEdit
        Me.curBB_GG_EGN = New Tarifrechner.genNumericEdit
        Me.curBB_GG_ZS4 = New Tarifrechner.genNumericEdit
        Me.curBB_GL_BN = New Tarifrechner.genNumericEdit
        Me.curBB_GL_ZS3 = New Tarifrechner.genNumericEdit
        Me.curBB_GL_EGN = New Tarifrechner.genNumericEdit
        Me.curBB_GL_ZS4 = New Tarifrechner.genNumericEdit
        Me.curBB_HP_BN = New Tarifrechner.genNumericEdit
        Me.curBB_HP_ZS3 = New Tarifrechner.genNumericEdit
        Me.curBB_HP_EGN = New Tarifrechner.genNumericEdit
        Me.curBB_HP_ZS4 = New Tarifrechner.genNumericEdit
        Me.curBB_GS_BN = New Tarifrechner.genNumericEdit
        Me.curBB_GS_ZS3 = New Tarifrechner.genNumericEdit
        Me.curBB_GS_EGN = New Tarifrechner.genNumericEdit
        Me.curBB_GS_ZS4 = New Tarifrechner.genNumericEdit
        CType(Me.grpBeitragsberechnung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBeitragsberechnung.SuspendLayout()
        CType(Me.curBB_F_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_RZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_NB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_DN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_ZS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_ZW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_VS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_GB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_TR_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_EL_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_SN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_ZS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_BN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_ZS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_EGN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_F_ZS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_BN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_ZS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_EGN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GG_ZS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_BN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_ZS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_EGN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GL_ZS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_BN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_ZS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_EGN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_HP_ZS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_BN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_ZS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_EGN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curBB_GS_ZS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpBeitragsberechnung
        '
        Me.grpBeitragsberechnung.AktivesPanel = False
        Me.grpBeitragsberechnung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBeitragsberechnung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBeitragsberechnung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBeitragsberechnung.Appearance.Options.UseBackColor = True
        Me.grpBeitragsberechnung.Appearance.Options.UseBorderColor = True
        Me.grpBeitragsberechnung.Appearance.Options.UseFont = True
        Me.grpBeitragsberechnung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBeitragsberechnung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBeitragsberechnung.AppearanceCaption.Options.UseFont = True
        Me.grpBeitragsberechnung.AppearanceCaption.Options.UseForeColor = True
        Me.grpBeitragsberechnung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR41)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR42)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR43)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR44)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR53)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR54)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR55)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabel1)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_RZ)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR72)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR73)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR74)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR75)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR76)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR77)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR78)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR79)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR80)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR81)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR82)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR83)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR60)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR61)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR62)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR63)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR64)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR65)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR66)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR67)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR68)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR69)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR70)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR71)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR48)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR49)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR50)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR51)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR52)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR57)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR58)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR59)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR36)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR37)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR38)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR39)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR40)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR45)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR46)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR47)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR24)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR25)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR26)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR27)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR28)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR29)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR30)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR31)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR32)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR33)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR34)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR35)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR12)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR13)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR14)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR15)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR16)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR17)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR18)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR19)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR20)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR21)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR22)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR23)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR11)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR10)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR9)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR8)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR7)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR6)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR5)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR4)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR3)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR2)
        Me.grpBeitragsberechnung.Controls.Add(Me.GenLabelEUR1)
        Me.grpBeitragsberechnung.Controls.Add(Me.suffixBruttoBeitragBHV)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungNettobeitrag)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungDauernachlass)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungZwischensumme)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungBeitrag)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungVersSteuer)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungGesamtbeitrag)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungDUMMY)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungFeuer)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungSonst)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungGlas)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungTransport)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungElektronik)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungHaftpflicht)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungGesamt)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungGebGeschäft)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_NB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_DN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_ZS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_ZW)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_VS)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_GB)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblSondernachlass)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBeitragsberechnungBruttobeitrag)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_TR_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_EL_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_SN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_ZS2)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblBuendelnachlass)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblZwischensumme3)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblExistenzgruender)
        Me.grpBeitragsberechnung.Controls.Add(Me.lblZwischensumme4)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_BN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_ZS3)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_EGN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_F_ZS4)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_BN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_ZS3)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_EGN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GG_ZS4)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_BN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_ZS3)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_EGN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GL_ZS4)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_BN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_ZS3)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_EGN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_HP_ZS4)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_BN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_ZS3)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_EGN)
        Me.grpBeitragsberechnung.Controls.Add(Me.curBB_GS_ZS4)
        Me.grpBeitragsberechnung.Label = "Beitragsberechnung"
        Me.grpBeitragsberechnung.Location = New System.Drawing.Point(0, 0)
        Me.grpBeitragsberechnung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBeitragsberechnung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBeitragsberechnung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpBeitragsberechnung.Name = "grpBeitragsberechnung"
        Me.grpBeitragsberechnung.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBeitragsberechnung.Size = New System.Drawing.Size(944, 518)
        Me.grpBeitragsberechnung.TabIndex = 4
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR41.Location = New System.Drawing.Point(927, 142)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR41.TabIndex = 195
        Me.GenLabelEUR41.Text = "€"
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR42.Location = New System.Drawing.Point(821, 142)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR42.TabIndex = 194
        Me.GenLabelEUR42.Text = "€"
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR43.Location = New System.Drawing.Point(715, 142)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR43.TabIndex = 193
        Me.GenLabelEUR43.Text = "€"
        '
        'GenLabelEUR44
        '
        Me.GenLabelEUR44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR44.Location = New System.Drawing.Point(609, 142)
        Me.GenLabelEUR44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR44.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR44.Name = "GenLabelEUR44"
        Me.GenLabelEUR44.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR44.TabIndex = 192
        Me.GenLabelEUR44.Text = "€"
        '
        'GenLabelEUR53
        '
        Me.GenLabelEUR53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR53.Location = New System.Drawing.Point(503, 142)
        Me.GenLabelEUR53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR53.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR53.Name = "GenLabelEUR53"
        Me.GenLabelEUR53.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR53.TabIndex = 191
        Me.GenLabelEUR53.Text = "€"
        '
        'GenLabelEUR54
        '
        Me.GenLabelEUR54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR54.Location = New System.Drawing.Point(397, 142)
        Me.GenLabelEUR54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR54.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR54.Name = "GenLabelEUR54"
        Me.GenLabelEUR54.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR54.TabIndex = 190
        Me.GenLabelEUR54.Text = "€"
        '
        'GenLabelEUR55
        '
        Me.GenLabelEUR55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR55.Location = New System.Drawing.Point(291, 142)
        Me.GenLabelEUR55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR55.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR55.Name = "GenLabelEUR55"
        Me.GenLabelEUR55.Size = New System.Drawing.Size(8, 16)
        Me.GenLabelEUR55.TabIndex = 189
        Me.GenLabelEUR55.Text = "€"
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(12, 142)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(117, 14)
        Me.GenLabel1.TabIndex = 181
        Me.GenLabel1.Text = "+ Risikozuschlag"
        '
        'curBB_F_RZ
        '
        Me.curBB_F_RZ.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_F_RZ.EditValue = ""
        Me.curBB_F_RZ.Fehlermeldung = Nothing
        Me.curBB_F_RZ.HideValueByDisabling = False
        Me.curBB_F_RZ.IsError = False
        Me.curBB_F_RZ.IsPflichtfeld = False
        Me.curBB_F_RZ.IsReadOnly = True
        Me.curBB_F_RZ.KillValueByDisabling = True
        Me.curBB_F_RZ.Location = New System.Drawing.Point(208, 138)
        Me.curBB_F_RZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()
        Call InitializeComponentPart11()
        Call InitializeComponentPart12()
        Call InitializeComponentPart13()
        Call InitializeComponentPart14()
        Call InitializeComponentPart15()
    End Sub

End Class
