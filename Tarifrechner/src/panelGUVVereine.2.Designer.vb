Partial Public Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp05AnspruchMitarbeiter As genGroupBox

    Friend WithEvents lblGUB03_01 As genLabel
    Friend WithEvents optGUB03_01 As genOptionBox
    Friend WithEvents optGUB03_02 As genOptionBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGUB03_02 As genLabel
    Friend WithEvents grp02Angaben As genGroupBox
    Friend WithEvents lblGUBProgression As genLabel
    Friend WithEvents lblGUBInvaliditätGrundsumme As genLabel
    Friend WithEvents info03Invalidität As System.Windows.Forms.PictureBox
    Friend WithEvents optDeutschland As genOptionBox
    Friend WithEvents lblGUBGliedertaxe As genLabel
    Friend WithEvents cmbVerein As genComboBox
    Friend WithEvents txtSparte As genTextEdit
    Friend WithEvents grp06Mitarbeiter As genGroupBox
    Friend WithEvents msgHinweis As genLabel
    Friend WithEvents lblHinweis As genLabel
    Friend WithEvents objDetailBetrieb As Tarifrechner.ucDetailBetrieb
    Friend WithEvents cmdAddDetailGruppeBetriebe As genCommandPrioA
    Friend WithEvents grp04Mitglieder As genGroupBox
    Friend WithEvents objDetailVerein As Tarifrechner.ucDetailVerein
    Friend WithEvents msgHinweis2 As genLabel
    Friend WithEvents lblHinweis2 As genLabel
    Friend WithEvents cmdAdDetailAbteilung As genCommandPrioA
    Friend WithEvents GenLabel4 As genLabel
    Friend WithEvents txtJahrGründung As genTextEdit
    Friend WithEvents optAlleMitglieder As genOptionBox
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents hinweisPflicht3 As Tarifrechner.genLabel
    Friend WithEvents hinweisPflicht2 As Tarifrechner.genLabel
    Friend WithEvents hinweisPflicht1 As Tarifrechner.genLabel
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents grp03AnspruchMitglieder As Tarifrechner.genGroupBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel5 As Tarifrechner.genLabel
    Friend WithEvents GenLabel7 As Tarifrechner.genLabel
    Friend WithEvents optGUB03_02Mitglieder As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GenLabel8 As Tarifrechner.genLabel
    Friend WithEvents grpGruppenBetriebe02bUmsatz As Tarifrechner.genGroupBox
    Friend WithEvents sufGUBUnfalltod As Tarifrechner.genLabelEUR
    Friend WithEvents curUmsatzsumme As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel6 As Tarifrechner.genLabel
    Friend WithEvents optMidCorp As Tarifrechner.genOptionBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
End Class
