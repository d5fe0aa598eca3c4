Partial Class ucPanelDeckungserweiterungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp01Zusatzwagnisse As genGroupBox
    Friend WithEvents info01Zusatzwagnisse As System.Windows.Forms.PictureBox
    Friend WithEvents chkDeckungserw01 As genCheckEdit
    Friend WithEvents objDetailUHVUSVSonstigeTankanlagen1 As Tarifrechner.ucDetailUHVUSVSonstigeTankanlagen
    Friend WithEvents cmdAddDetailDeckungserw01 As genCommandPrioA
    Friend WithEvents curDeckungserw01 As Tarifrechner.genNumericEdit
    Friend WithEvents lblBeitragUHVOpt01 As genLabel
    Friend WithEvents suffixBeitragUHVOpt01 As genLabelEUR
    Friend WithEvents grp02Selbstbehalte As genGroupBox
    Friend WithEvents info02Selbstbehalte As System.Windows.Forms.PictureBox
    Friend WithEvents grp03Auslandsschaeden As genGroupBox
    Friend WithEvents curDeckungserw02 As Tarifrechner.genNumericEdit
    Friend WithEvents lblDeckungserw02 As Tarifrechner.genLabel
    Friend WithEvents suffixDeckungserw02 As genLabelEUR
    Friend WithEvents cmdAddDetailDeckungserw02 As Tarifrechner.genCommandPrioA
    Friend WithEvents chkDeckungserw02 As Tarifrechner.genCheckEdit
    Friend WithEvents info03Auslandsschaeden As System.Windows.Forms.PictureBox
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents objDetailAuslandsschaeden1 As Tarifrechner.ucDetailAuslandsschaeden
    Friend WithEvents memoDeckungserw02b As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkDeckungserw02b As Tarifrechner.genCheckEdit
    Friend WithEvents memoDeckungserweiterungSBSV As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkDeckungserweiterungSBSV As Tarifrechner.genCheckEdit
    Friend WithEvents lblDeckungserw01 As genLabel
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmdÜbernehmen As genCommandPrioA
#Region "Selbstbehalte"
    Friend WithEvents chkSB_V As genCheckEdit
    Friend WithEvents chkSB_S As genCheckEdit
    Friend WithEvents chkSB_P As genCheckEdit
    Friend WithEvents curSB_V_Max As genNumericEdit
    Friend WithEvents GenLabelEUR4 As genLabelEUR
    Friend WithEvents curSB_V_Min As genNumericEdit
    Friend WithEvents GenLabelEUR5 As genLabelEUR
    Friend WithEvents curSB_V_Betrag As genNumericEdit
    Friend WithEvents GenLabelEUR6 As genLabelEUR
    Friend WithEvents curSB_S_Max As genNumericEdit
    Friend WithEvents GenLabelEUR1 As genLabelEUR
    Friend WithEvents curSB_S_Min As genNumericEdit
    Friend WithEvents GenLabelEUR2 As genLabelEUR
    Friend WithEvents curSB_S_Betrag As genNumericEdit
    Friend WithEvents GenLabelEUR3 As genLabelEUR
    Friend WithEvents lblSBhoechst As genLabel
    Friend WithEvents lblSBmind As genLabel
    Friend WithEvents curSB_P_Max As genNumericEdit
    Friend WithEvents suffixSBhoechst As genLabelEUR
    Friend WithEvents curSB_P_Min As genNumericEdit
#End Region
End Class
