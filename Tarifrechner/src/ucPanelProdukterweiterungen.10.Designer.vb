Partial Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grpBHV01_02 As genGroupBox
    Friend WithEvents chkErweiterteProdukthaftpflicht As genCheckEdit
    Friend WithEvents grpUHV01_04 As genGroupBox
    Friend WithEvents lblRisiko873200 As genLabel
    Friend WithEvents chkRisiko873200 As genCheckEdit
    Friend WithEvents chkRisiko877000 As genCheckEdit
    Friend WithEvents grpPHV01_03 As genGroupBox
    Friend WithEvents grpBHV04_06 As genGroupBox
    Friend WithEvents grpBHV07 As genGroupBox
    Friend WithEvents lblBHVOpt07BeitragSuffix As genLabelEUR
    Friend WithEvents lblBS423200Suffix As genLabelEUR
    Friend WithEvents lblBS423200 As genLabel
    Friend WithEvents lblBHVOpt07Anzahl As genLabel
    Friend WithEvents lblVSU423200 As genLabel
    Friend WithEvents cmbStaffel423200 As genComboBox
    Friend WithEvents chkRisiko423200 As genCheckEdit
    Friend WithEvents grpBHV08 As genGroupBox
    Friend WithEvents grpBHVLW01_17 As genGroupBox
    Friend WithEvents chkLWAusschlussFlurschaeden As genCheckEdit
    Friend WithEvents chkLWAusschlussGewahrsamsschaeden As genCheckEdit
    Friend WithEvents lblBHVOpt07Beitrag As genLabel
    Friend WithEvents grpBHV09 As genGroupBox
    Friend WithEvents GenLabel87 As genLabel
    Friend WithEvents GenLabelEUR47 As genLabelEUR
    Friend WithEvents lblBS197000Suffix As genLabelEUR
    Friend WithEvents lblBS197000 As genLabel
    Friend WithEvents chkRisiko197000 As genCheckEdit
    Friend WithEvents grpBHV10_11 As genGroupBox
    Friend WithEvents grpBHV12 As genGroupBox
    Friend WithEvents curBeitrag423200 As genNumericEdit
    Friend WithEvents curBS423200 As genNumericEdit
    Friend WithEvents intMenge423200 As genNumericEdit
    Friend WithEvents risiko300100 As ucHaftZusatzwagnis
    Friend WithEvents risiko900100 As ucHaftZusatzwagnis
    Friend WithEvents risiko301000 As ucHaftZusatzwagnis
    Friend WithEvents risiko002400 As ucHaftZusatzwagnis
    Friend WithEvents grpBHV03_06 As genGroupBox
    Friend WithEvents risiko630802 As ucHaftZusatzwagnis
    Friend WithEvents risiko630900 As ucHaftZusatzwagnis
    Friend WithEvents risiko630803 As ucHaftZusatzwagnis
    Friend WithEvents risiko661300 As ucHaftZusatzwagnis
    Friend WithEvents risiko607100 As ucHaftZusatzwagnis
    Friend WithEvents risiko608000 As ucHaftZusatzwagnis
    Friend WithEvents grpBHV13_14 As genGroupBox
    Friend WithEvents risiko301006 As ucHaftZusatzwagnis
    Friend WithEvents risiko300102 As ucHaftZusatzwagnis
    Friend WithEvents risiko419200 As ucHaftZusatzwagnis

End Class
