#Region " Codezeilen er Steuerelemente (Windows Form Designer generated code) "

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grpCalc_9_SBVarianten As Tarifrechner.genGroupBox

    Friend WithEvents cmbCalcSB_ST As Tarifrechner.genComboBox
    Friend WithEvents cmbCalcSB_LW As Tarifrechner.genComboBox
    Friend WithEvents cmbCalcSB_ED As Tarifrechner.genComboBox
    Friend WithEvents unitCalcSB_ST As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalcSB_LW As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_LW As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalcSB_ED As Tarifrechner.genLabel
    Friend WithEvents perCalcSB_ED As Tarifrechner.genNumericEdit

    Friend WithEvents lblCalcSBRabatt As Tarifrechner.genLabel
    Friend WithEvents lblCalcSelbstbehalt As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_ST As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_LW As Tarifrechner.genLabel
    Friend WithEvents lblCalcSB_ED As Tarifrechner.genLabel

    Friend WithEvents grpCalc_1_VSU As Tarifrechner.genGroupBox
    Friend WithEvents curCalc_GG_VSU3 As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_GG_VSU1 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU4 As Tarifrechner.genNumericEdit
    Friend WithEvents curCalc_GG_VSU1 As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_GG_VSU2 As Tarifrechner.genLabel
    Friend WithEvents lblCalc_GG_VSU4 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2 As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_GG_VSU3 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_GG_VSU As Tarifrechner.genLabel

    Friend WithEvents grpCalc_7_ZuschlagGefahren As Tarifrechner.genGroupBox
    Friend WithEvents msgCalcGefahren_Zuschlag6 As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag5 As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag3 As Tarifrechner.genLabel
    Friend WithEvents msgCalcGefahren_Zuschlag2 As Tarifrechner.genLabel

    Friend WithEvents unitCalc_Zuschlag6_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag5_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag4_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag3_F As Tarifrechner.genLabel

    Friend WithEvents unitCalc_ZuschlagSumme_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_ZuschlagSumme_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag6_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag6_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag3_ST As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag3_ST As Tarifrechner.genNumericEdit
    Friend WithEvents unitGG_Zuschlag2_ST As Tarifrechner.genLabel

End Class
#End Region
