Partial Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grpUSV01Versicherungsumfang As genGroupBox
    Friend WithEvents info01Versicherungsumfang As System.Windows.Forms.PictureBox
    Friend WithEvents sufVertragsmaximierung As genLabelEUR
    Friend WithEvents cmbVersicherungssumme As genComboBox
    Friend WithEvents cmbPauschal As genComboBox
    Friend WithEvents lblPauschal As genLabel
    Friend WithEvents lblVersicherungssumme As genLabel
    Friend WithEvents curVSUPersonenschäden As genNumericEdit
    Friend WithEvents intVertragsmaximierung As genNumericEdit
    Friend WithEvents lblVertragsmaximierung As genLabel
    Friend WithEvents lblVSUPersonenschäden As genLabel
    Friend WithEvents sufVSUPersonenschäden As genLabelEUR
    Friend WithEvents curPersonenmaximierung As genNumericEdit
    Friend WithEvents sufVSUVermögensschäden As genLabelEUR
    Friend WithEvents sufPersonenmaximierung As genLabelEUR
    Friend WithEvents sufVSUSachschäden As genLabelEUR
    Friend WithEvents lblPersonenmaximierung As genLabel
    Friend WithEvents curVSUVermögensschäden As genNumericEdit
    Friend WithEvents lblVSUVermögensschäden As genLabel
    Friend WithEvents curVSUSachschäden As genNumericEdit
    Friend WithEvents lblVSUSachschäden As genLabel
    Friend WithEvents suffixUHVWasserBeitrag02 As genLabelEUR
    Friend WithEvents lblUHVWasserBeitrag02 As genLabel
    Friend WithEvents curRisiko873200Beitrag As genNumericEdit
    Friend WithEvents cmbRisiko873200 As genComboBox
    Friend WithEvents lblUHVWasser01 As genLabel
    Friend WithEvents grpUSV02Anlagen As genGroupBox
    Friend WithEvents infoUSV02Anlagen As System.Windows.Forms.PictureBox
    Friend WithEvents suffixUHVWasserBeitrag01 As genLabelEUR
    Friend WithEvents lblUHVWasserBeitrag01 As genLabel
    Friend WithEvents curUHVWasserBeitrag01 As genNumericEdit
    Friend WithEvents chkUHVWasser01 As genCheckEdit
    Friend WithEvents objDetailUHVUSVSonstigeUmweltrisiken1 As ucDetailUHVUSVSonstigeUmweltrisiken
    Friend WithEvents chkRisiko873200 As genCheckEdit
    Friend WithEvents cmdAddUHVWasser01 As genCommandPrioA
    Friend WithEvents chkRisiko873100 As genCheckEdit
    Friend WithEvents suffixUHVWasserBeitrag03 As genLabelEUR
    Friend WithEvents lblUHVWasserBeitrag03 As genLabel
    Friend WithEvents curRisiko873100Beitrag As genNumericEdit
    Friend WithEvents objRisiko873100 As ucDetailUHVUSVPflanzenoele
    Friend WithEvents cmdAddRisiko873100 As genCommandPrioA
    Friend WithEvents objUHVWasser06 As ucHaftZusatzwagnis
    Friend WithEvents objUHVWasser04 As ucHaftZusatzwagnis
    Friend WithEvents objUHVWasser05 As ucHaftZusatzwagnis
    Friend WithEvents infoUHVWasserBeitrag01 As System.Windows.Forms.PictureBox
    Friend WithEvents infoUHVWasserBeitrag03 As System.Windows.Forms.PictureBox
    Friend WithEvents infoUHVWasserBeitrag02 As System.Windows.Forms.PictureBox

End Class
