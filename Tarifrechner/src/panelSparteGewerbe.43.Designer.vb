Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblBUVSU As genLabel
    Friend WithEvents perNachlassHaftzeit As genNumericEdit
    Friend WithEvents lblBUHaftzeit As genLabel
    Friend WithEvents lblBU_VSU As genLabel
    Friend WithEvents curBU_VSU As genNumericEdit
    Friend WithEvents chkGG_BU_Elementar As genCheckEdit
    Friend WithEvents grpCalc_4_Bruchteilrabatt As Tarifrechner.genGroupBox
    Friend WithEvents curBTVSeST As Tarifrechner.genNumericEdit
    Friend WithEvents lblBruchteilVSe As Tarifrechner.genLabel
    Friend WithEvents curBTVSeLW As Tarifrechner.genNumericEdit
    Friend WithEvents curBTVSeED As Tarifrechner.genNumericEdit
    Friend WithEvents lblBruchteilrabatt As Tarifrechner.genLabel
    Friend WithEvents cmbCalc_BTR_ST As Tarifrechner.genComboBox
    Friend WithEvents cmbCalc_BTR_LW As Tarifrechner.genComboBox
    Friend WithEvents cmbCalc_BTR_ED As Tarifrechner.genComboBox
    Friend WithEvents LabelControl10 As Tarifrechner.genLabel
    Friend WithEvents LabelControl13 As Tarifrechner.genLabel
    Friend WithEvents LabelControl14 As Tarifrechner.genLabel
    Friend WithEvents unitCalc_BTR_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_BTR_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_BTR_LW As Tarifrechner.genLabel
    Friend WithEvents perCalc_BTR_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_BTR_ED As Tarifrechner.genLabel
    Friend WithEvents perCalc_BTR_ED As Tarifrechner.genNumericEdit
    Friend WithEvents lblBruchteil As Tarifrechner.genLabel
    Friend WithEvents grpCalc_8_BesondereEinschlüsse As Tarifrechner.genGroupBox
    Friend WithEvents unitCalc346_ST As Tarifrechner.genLabel
    Friend WithEvents bsCalc346_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc346_LW As Tarifrechner.genLabel
    Friend WithEvents bsCalc346_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc346_ED As Tarifrechner.genLabel
    Friend WithEvents bsCalc346_ED As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc346_F As Tarifrechner.genLabel
    Friend WithEvents bsCalc346_F As Tarifrechner.genNumericEdit
    Friend WithEvents chkCalc346_ST As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc346_LW As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc346_F As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalc346_ED As Tarifrechner.genCheckEdit
    Friend WithEvents unitCalc345_ST As Tarifrechner.genLabel
    Friend WithEvents bsCalc345_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc345_LW As Tarifrechner.genLabel
End Class
