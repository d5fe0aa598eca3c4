Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    Friend WithEvents curRechenweg_NB_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_DN_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS9_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_SN_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS8_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_EGN_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS7_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BN_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS6_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_38_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS5_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_344_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_343_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_342_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_341_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS4_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_324_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_B_ST As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BB_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_VS_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_NB_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_DN_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS9_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_SN_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS8_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_EGN_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS7_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BN_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS6_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_38_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS5_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_344_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_343_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_342_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_341_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS4_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_324_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_B_LW As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BB_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_VS_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_NB_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_DN_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS9_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_SN_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS8_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_EGN_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS7_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BN_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS6_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_38_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS5_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_344_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_343_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_342_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_341_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS4_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_324_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_B_ED As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BB_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_VS_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_NB_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_DN_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS9_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_SN_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS8_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_EGN_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS7_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_BN_F As Tarifrechner.genNumericEdit
    Friend WithEvents curRechenweg_ZS6_F As Tarifrechner.genNumericEdit

#End Region

End Class
