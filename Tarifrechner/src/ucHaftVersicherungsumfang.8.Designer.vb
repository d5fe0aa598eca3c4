Imports DevExpress.XtraEditors

Partial Class ucHaftVersicherungsumfang
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents sufBeitrag2 As genLabelEUR
    Friend WithEvents sufMinBeitrag2 As genLabelEUR
    Friend WithEvents sufRisiko2 As genLabelEUR
    Friend WithEvents curBeitrag2 As genNumericEdit
    Friend WithEvents curMinBeitrag2 As genNumericEdit
    Friend WithEvents bsRisiko2 As genNumericEdit
    Friend WithEvents sufBeitrag1 As genLabelEUR
    Friend WithEvents sufMinBeitrag1 As genLabelEUR
    Friend WithEvents sufRisiko1 As genLabelEUR
    Friend WithEvents intAnzFilialen As genNumericEdit
    Friend WithEvents lblAnzFilialen As genLabel
    Friend WithEvents chkMitversicherungFilialen As genCheckEdit
    Friend WithEvents grp03AbweichendeBeitragsermittlung As genGroupBox
    Friend WithEvents sufBeitragAlternativ As genLabelEUR
    Friend WithEvents headBeitragAlternativ As genLabel
    Friend WithEvents curBeitragAlternativ As genNumericEdit
    Friend WithEvents sufMinBeitragAlternativ As genLabelEUR
    Friend WithEvents sufBSWagnisAlternativ As genLabelEUR
    Friend WithEvents curMinBeitragAlternativ As genNumericEdit
    Friend WithEvents lblMinBeitragAlternativ As genLabel
    Friend WithEvents bsWagnisAlternativ As genNumericEdit
    Friend WithEvents lblBSWagnisAlternativ As genLabel
    Friend WithEvents sufWagnisAlternativ As genLabelEUR
    Friend WithEvents curWagnisAlternativ As genNumericEdit
    Friend WithEvents lblWagnisAlternativ As genLabel
    Friend WithEvents cmbBezugsgröße As genComboBox
    Friend WithEvents lblBezugsgröße As genLabel
    Friend WithEvents cmbSachschadenSB As genComboBox
    Friend WithEvents sufSachschadenRabattsatz As genLabelEUR
    Friend WithEvents lblSachschadenRabattsatz As genLabel
    Friend WithEvents perSachschadenRabattsatz As genNumericEdit
    Friend WithEvents suffixSondernachlass As genLabelEUR
    Friend WithEvents perSondernachlass As genNumericEdit
    Friend WithEvents chkSondernachlass As genCheckEdit
    Friend WithEvents info01Versicherungsumfang As System.Windows.Forms.PictureBox
    Friend WithEvents info02Beitragsermittlung As System.Windows.Forms.PictureBox
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents grp04Saison As genGroupBox
    Friend WithEvents GenLabel8 As genLabel
    Friend WithEvents lblVon As genLabel
    Friend WithEvents GenLabel6 As genLabel
    Friend WithEvents suffixGeburtsdatum As genLabel
    Friend WithEvents lblFrage01_02 As genLabel
End Class
