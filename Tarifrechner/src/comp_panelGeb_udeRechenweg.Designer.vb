<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GenLabel76 As Tarifrechner.genLabel
    Friend WithEvents GenLabel77 As Tarifrechner.genLabel
    Friend WithEvents GenLabel78 As Tarifrechner.genLabel
    Friend WithEvents GenLabel48 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_NLHZ_MVFE As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel49 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_NLHZ_MVST As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel58 As Tarifrechner.genLabel
    Friend WithEvents GenLabel59 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_NLHZ_MVLW As Tarifrechner.genNumericEdit
    Friend WithEvents bsCalc_ZS2_MVFE As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel45 As Tarifrechner.genLabel
    Friend WithEvents GenLabel46 As Tarifrechner.genLabel
    Friend WithEvents bsCalc_ZS2_MVST As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel47 As Tarifrechner.genLabel
    Friend WithEvents GenGroupBox2 As Tarifrechner.genGroupBox
    Friend WithEvents curCalc_ZS3_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR87 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel80 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GebNL_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR88 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel81 As Tarifrechner.genLabel
    Friend WithEvents curCalc_ZS2_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR84 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel63 As Tarifrechner.genLabel
    Friend WithEvents curCalc_BesEins_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR85 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel79 As Tarifrechner.genLabel
    Friend WithEvents curCalc_ZS1_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR92 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel62 As Tarifrechner.genLabel
    Friend WithEvents curCalc_ZusEins_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR89 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel61 As Tarifrechner.genLabel
    Friend WithEvents curCalc_Beitrag_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR86 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel60 As Tarifrechner.genLabel
    Friend WithEvents GenLabel82 As Tarifrechner.genLabel
    Friend WithEvents GenLabel84 As Tarifrechner.genLabel
    Friend WithEvents perCalc_TNL_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR59 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_TNL_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel86 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR62 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_JBBeitrag_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel87 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR65 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_VersSt_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel88 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR71 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_JNBeitrag_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel89 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR74 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_DNL_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel90 As Tarifrechner.genLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel115 As Tarifrechner.genLabel
    Friend WithEvents curCalc_ZS5_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR60 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel93 As Tarifrechner.genLabel
    Friend WithEvents curCalc_SBNL_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR61 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel94 As Tarifrechner.genLabel
    Friend WithEvents curCalc_ZS4_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR57 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel83 As Tarifrechner.genLabel
    Friend WithEvents curCalc_WA_GL As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR58 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel85 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR66 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_JNBeitrag_Terror As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR63 As Tarifrechner.genLabelEUR
    Friend WithEvents curCalc_JNBeitrag_MVTerror As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel5 As Tarifrechner.genLabel
    Friend WithEvents GenLabel9 As Tarifrechner.genLabel

    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

End Class
