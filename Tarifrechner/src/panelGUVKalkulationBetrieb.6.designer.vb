Partial Class panelGUVKalkulationBetrieb
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp01Daten As Tarifrechner.genGroupBox
    Friend WithEvents info01Daten As System.Windows.Forms.PictureBox
    Friend WithEvents optGUB01_03 As Tarifrechner.genOptionBox
    Friend WithEvents infoGUB01_02 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB01_03 As Tarifrechner.genLabel
    Friend WithEvents optGUB01_01 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB01_01 As Tarifrechner.genLabel
    Friend WithEvents optGUB01_02 As Tarifrechner.genOptionBox
    Friend WithEvents lblGUB01_02 As Tarifrechner.genLabel
    Friend WithEvents grp02Deckungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents optGUBDeckungsumfang As Tarifrechner.genOptionBox
    Friend WithEvents lblGUBDeckungsumfang As Tarifrechner.genLabel
    Friend WithEvents info02Deckungsumfang As System.Windows.Forms.PictureBox
    Friend WithEvents grp03Invalidität As Tarifrechner.genGroupBox
    Friend WithEvents info03Invalidität As System.Windows.Forms.PictureBox
    Friend WithEvents optGUBGliedertaxe As Tarifrechner.genOptionBox
    Friend WithEvents infoGUBGliedertaxe As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUBGliedertaxe As Tarifrechner.genLabel
    Friend WithEvents infoCalc_GG_VSU1 As System.Windows.Forms.PictureBox
    Friend WithEvents sufCalc_GG_VSU1 As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBInvaliditätGrundsumme As Tarifrechner.genLabel
    Friend WithEvents curGUBInvaliditätGrundsumme As Tarifrechner.genNumericEdit
    Friend WithEvents optGUBProgression As Tarifrechner.genOptionBox
    Friend WithEvents lblGUBProgression As Tarifrechner.genLabel
    Friend WithEvents infoGUBProgressionsstaffel As System.Windows.Forms.PictureBox
    Friend WithEvents cmbGUBProgressionsstaffel As Tarifrechner.genComboBox
    Friend WithEvents grp04Leistungsumfang As Tarifrechner.genGroupBox
    Friend WithEvents infoGUBTagegeld As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBTagegeld As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBTagegeldAb As Tarifrechner.genLabel
    Friend WithEvents curGUBTagegeld As Tarifrechner.genNumericEdit
    Friend WithEvents lblGUBTagegeld As Tarifrechner.genLabel
    Friend WithEvents infoGUBUnfallrente As System.Windows.Forms.PictureBox
    Friend WithEvents infoGUBUnfalltod As System.Windows.Forms.PictureBox
    Friend WithEvents sufGUBUnfalltod As Tarifrechner.genLabelEUR
    Friend WithEvents sufGUBUnfallrente As Tarifrechner.genLabelEUR
    Friend WithEvents lblGUBUnfalltod As Tarifrechner.genLabel
    Friend WithEvents curGUBUnfallrente As Tarifrechner.genNumericEdit
    Friend WithEvents curGUBUnfalltod As Tarifrechner.genNumericEdit
    Friend WithEvents lblGUBUnfallrente As Tarifrechner.genLabel
    Friend WithEvents infoGUBKrankenhaustagegeld As System.Windows.Forms.PictureBox

End Class
