Partial Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR2 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR3 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR4 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR41 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR42 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR43 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR44 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR5 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR53 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR54 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR55 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR6 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR7 As Tarifrechner.genLabelEUR
    Friend WithEvents curBB_EL_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_F_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_GG_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_GL_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_GS_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_HP_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents curBB_TR_RZ As Tarifrechner.genNumericEdit
    Friend WithEvents grpBeitragsberechnung As Tarifrechner.genGroupBox
    Friend WithEvents suffixBruttoBeitragBHV As Tarifrechner.genLabelEUR
End Class
