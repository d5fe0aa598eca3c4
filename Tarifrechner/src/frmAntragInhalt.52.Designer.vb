Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents chkCalc_BHV As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc_TV As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc_TR As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc_GG As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc_GL As Tarifrechner.genCheckEdit
    Friend WithEvents optTarifGewerbe As Tarifrechner.genCheckEdit
    Friend WithEvents optTarifNormaltarif As Tarifrechner.genCheckEdit
    Friend WithEvents suffixBruttoBeitragBHV As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR9 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR5 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR4 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR3 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR2 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents cmdSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRisikozone As Tarifrechner.genTextEdit
    Friend WithEvents txtSicherheitsklasse As Tarifrechner.genTextEdit
    Friend WithEvents txtRisikogruppe As Tarifrechner.genTextEdit
    Friend WithEvents cmbNavigator As Tarifrechner.genTextEdit
    Friend WithEvents optTarifSpezial As Tarifrechner.genCheckEdit
    Friend WithEvents txtCalcRisikoPLZ As Tarifrechner.genTextEdit
    Friend WithEvents grpRechenweg As Tarifrechner.genGroupBox
    Friend WithEvents curRechenweg_BB As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_NB As Tarifrechner.genNumericEdit
    Friend WithEvents unitRechenweg_BS_ST As Tarifrechner.genLabel
    Friend WithEvents bsRechenweg_BS_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitRechenweg_BS_LW As Tarifrechner.genLabel
    Friend WithEvents bsRechenweg_BS_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitRechenweg_BS_ED As Tarifrechner.genLabel
    Friend WithEvents bsRechenweg_BS_ED As Tarifrechner.genNumericEdit
    Friend WithEvents unitRechenweg_BS_F As Tarifrechner.genLabel
    Friend WithEvents bsRechenweg_BS_F As Tarifrechner.genNumericEdit
End Class
