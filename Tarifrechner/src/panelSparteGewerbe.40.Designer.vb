Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents perCalc_Zuschlag2_ST As genNumericEdit
    Friend WithEvents lblCalc_3_ST As genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_LW As genLabel
    Friend WithEvents perCalc_ZuschlagSumme_LW As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag6_LW As genLabel
    Friend WithEvents perCalc_Zuschlag6_LW As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag3_LW As genLabel
    Friend WithEvents perCalc_Zuschlag3_LW As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag2_LW As genLabel
    Friend WithEvents perCalc_Zuschlag2_LW As genNumericEdit
    Friend WithEvents LabelControl44 As genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_ED As genLabel
    Friend WithEvents perCalc_ZuschlagSumme_ED As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag6_ED As genLabel
    Friend WithEvents perCalc_Zuschlag6_ED As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag3_ED As genLabel
    Friend WithEvents perCalc_Zuschlag3_ED As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag2_ED As genLabel
    Friend WithEvents perCalc_Zuschlag2_ED As genNumericEdit
    Friend WithEvents lblCalc_3_ED As genLabel
    Friend WithEvents lblGesamtzuschlag As genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_F As genLabel
    Friend WithEvents perCalc_ZuschlagSumme_F As genNumericEdit
    Friend WithEvents perCalc_Zuschlag6_F As genNumericEdit
    Friend WithEvents perCalc_Zuschlag5_F As genNumericEdit
    Friend WithEvents perCalc_Zuschlag4_F As genNumericEdit
    Friend WithEvents perCalc_Zuschlag3_F As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag2_F As genLabel
    Friend WithEvents perCalc_Zuschlag2_F As genNumericEdit
    Friend WithEvents unitCalc_Zuschlag1_F As genLabel
    Friend WithEvents perCalc_Zuschlag1_F As genNumericEdit
    Friend WithEvents lblCalc_3_F As genLabel
    Friend WithEvents chkCalcGefahren_Zuschlag6 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag5 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag4 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag3 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag2 As genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag1 As genCheckEdit
End Class
