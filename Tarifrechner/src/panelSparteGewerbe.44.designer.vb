Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents bsCalc345_LW As genNumericEdit
    Friend WithEvents unitCalc345_ED As genLabel
    Friend WithEvents bsCalc345_ED As genNumericEdit
    Friend WithEvents unitCalc345_F As genLabel
    Friend WithEvents bsCalc345_F As genNumericEdit
    Friend WithEvents chkCalc345_ST As genCheckEdit
    Friend WithEvents chkCalc345_LW As genCheckEdit
    Friend WithEvents chkCalc345_F As genCheckEdit
    Friend WithEvents chkCalc345_ED As genCheckEdit
    Friend WithEvents LabelControl54 As genLabel
    Friend WithEvents LabelControl53 As genLabel
    Friend WithEvents lblCalc346 As genLabel
    Friend WithEvents curCalc346_VSU As genNumericEdit
    Friend WithEvents lblCalc345 As genLabel
    Friend WithEvents curCalc345_VSU As genNumericEdit
    Friend WithEvents lblCalc344_VSU As genLabel
    Friend WithEvents curCalc344_VSU As genNumericEdit
    Friend WithEvents lblCalc344 As genLabel
    Friend WithEvents unitCalc344_LW As genLabel
    Friend WithEvents bsCalc344_LW As genNumericEdit
    Friend WithEvents chkCalc344_LW As genCheckEdit
    Friend WithEvents lblCalc343_VSU As genLabel
    Friend WithEvents curCalc343_VSU As genNumericEdit
    Friend WithEvents lblCalc343 As genLabel
    Friend WithEvents unitCalc343_LW As genLabel
    Friend WithEvents bsCalc343_LW As genNumericEdit
    Friend WithEvents chkCalc343_LW As genCheckEdit
    Friend WithEvents curCalc342_VSU As genNumericEdit
    Friend WithEvents lblCalc342 As genLabel
    Friend WithEvents unitCalc342_ST As genLabel
    Friend WithEvents bsCalc342_ST As genNumericEdit
    Friend WithEvents unitCalc342_LW As genLabel
    Friend WithEvents bsCalc342_LW As genNumericEdit
    Friend WithEvents unitCalc342_F As genLabel
    Friend WithEvents bsCalc342_F As genNumericEdit
    Friend WithEvents chkCalc342_ST As genCheckEdit
    Friend WithEvents chkCalc342_LW As genCheckEdit
    Friend WithEvents chkCalc342_F As genCheckEdit
    Friend WithEvents LabelControl16 As genLabel
End Class
