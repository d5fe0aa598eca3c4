Partial Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents msgCalcGefahren_Zuschlag6 As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag5_F As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag5 As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag2 As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag3 As Tarifrechner.genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_ZuschlagSumme_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag6_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag6_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag3_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag3_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag2_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag2_ST As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_3_ST As Tarifrechner.genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_LW As Tarifrechner.genLabel
    Friend WithEvents perCalc_ZuschlagSumme_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag6_LW As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag6_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag3_LW As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag3_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag2_LW As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag2_LW As Tarifrechner.genNumericEdit
    Friend WithEvents LabelControl44 As Tarifrechner.genLabel
    Friend WithEvents unitCalc_ZuschlagSumme_ED As Tarifrechner.genLabel
    Friend WithEvents perCalc_ZuschlagSumme_ED As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag6_ED As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag6_ED As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag3_ED As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag3_ED As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_Zuschlag2_ED As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag2_ED As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_3_ED As Tarifrechner.genLabel
    Friend WithEvents lblGesamtzuschlag As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag5_F As Tarifrechner.genNumericEdit
    Friend WithEvents chkCalcGefahren_Zuschlag6 As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag3 As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag2 As Tarifrechner.genCheckEdit
    Friend WithEvents grp09_SBVarianten As Tarifrechner.genGroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
End Class
