Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp01Versicherungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents cmbVersicherungssumme As Tarifrechner.genComboBox
    Friend WithEvents lblVersicherungssumme As Tarifrechner.genLabel
    Friend WithEvents grp04Selbstbehalte As Tarifrechner.genGroupBox
    Friend WithEvents lblPersonenmaximierung As Tarifrechner.genLabel
    Friend WithEvents lblVSUVermögensschäden As Tarifrechner.genLabel
    Friend WithEvents lblVSUSachschäden As Tarifrechner.genLabel
    Friend WithEvents lblVSUPersonenschäden As Tarifrechner.genLabel
    Friend WithEvents curVSUPersonenschäden As Tarifrechner.genNumericEdit
    Friend WithEvents curPersonenmaximierung As Tarifrechner.genNumericEdit
    Friend WithEvents curVSUVermögensschäden As Tarifrechner.genNumericEdit
    Friend WithEvents curVSUSachschäden As Tarifrechner.genNumericEdit
    Friend WithEvents sufVSUPersonenschäden As Tarifrechner.genLabelEUR
    Friend WithEvents lblSachschadenSB As Tarifrechner.genLabel
    Friend WithEvents cmbPauschal As Tarifrechner.genComboBox
    Friend WithEvents lblPauschal As Tarifrechner.genLabel
    Friend WithEvents intVertragsmaximierung As Tarifrechner.genNumericEdit
    Friend WithEvents lblVertragsmaximierung As Tarifrechner.genLabel
    Friend WithEvents sufPersonenmaximierung As Tarifrechner.genLabelEUR
    Friend WithEvents sufVSUVermögensschäden As Tarifrechner.genLabelEUR
    Friend WithEvents sufVSUSachschäden As Tarifrechner.genLabelEUR
    Friend WithEvents sufVertragsmaximierung As Tarifrechner.genLabelEUR
    Friend WithEvents grp02Beitragsermittlung As Tarifrechner.genGroupBox
    Friend WithEvents lblRisikosumme1 As Tarifrechner.genLabel
    Friend WithEvents lblRisikosumme2 As Tarifrechner.genLabel
    Friend WithEvents sufRisikosumme1 As Tarifrechner.genLabelEUR
    Friend WithEvents curRisikosumme1 As Tarifrechner.genNumericEdit
    Friend WithEvents headRisiko As Tarifrechner.genLabel
    Friend WithEvents bsRisiko1 As Tarifrechner.genNumericEdit
    Friend WithEvents sufRisikosumme2 As Tarifrechner.genLabelEUR
    Friend WithEvents curRisikosumme2 As Tarifrechner.genNumericEdit
    Friend WithEvents headBeitrag As Tarifrechner.genLabel
    Friend WithEvents curBeitrag1 As Tarifrechner.genNumericEdit
    Friend WithEvents headMinBeitrag As Tarifrechner.genLabel
    Friend WithEvents curMinBeitrag1 As Tarifrechner.genNumericEdit

End Class
