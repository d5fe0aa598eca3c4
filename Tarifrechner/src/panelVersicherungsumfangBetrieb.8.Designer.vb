Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optBesitzGebaeude As Tarifrechner.genOptionBox
    Friend WithEvents lblBesitzGebaeude As Tarifrechner.genLabel
    Friend WithEvents optBesitzBetrieb As Tarifrechner.genOptionBox
    Friend WithEvents lblBesitzBetrieb As Tarifrechner.genLabel
    Friend WithEvents lblFB_Lage As Tarifrechner.genLabel
    Friend WithEvents lblGebaeudeart As Tarifrechner.genLabel
    Friend WithEvents grpBetriebAngaben As Tarifrechner.genGroupBox
    Friend WithEvents lblKompetenztraegerAnnahme As Tarifrechner.genLabel
    Friend WithEvents txtKompetenztraegerAnnahme As Tarifrechner.genTextEdit
    Friend WithEvents lblKompetenztraegerBeitrag As Tarifrechner.genLabel
    Friend WithEvents txtKompetenztraegerBeitrag As Tarifrechner.genTextEdit
    Friend WithEvents lblBetriebsartenbeschreibung As Tarifrechner.genLabel
    Friend WithEvents txtBetriebsartenbeschreibung As Tarifrechner.genTextEdit
    Friend WithEvents lblWichtigeHinweise As Tarifrechner.genLabel
    Friend WithEvents grpAllgemeineFragenED As Tarifrechner.genGroupBox
    Friend WithEvents lblHinweisED As Tarifrechner.genLabel
    Friend WithEvents optBauweise As Tarifrechner.genOptionBox
    Friend WithEvents lblBauweise As Tarifrechner.genLabel
    Friend WithEvents optMindestsicherungen As Tarifrechner.genOptionBox
    Friend WithEvents lblMindestsicherungen As Tarifrechner.genLabel
    Friend WithEvents grpAllgemeineFragenElementar As Tarifrechner.genGroupBox
    Friend WithEvents lblHinweisElementar As Tarifrechner.genLabel
    Friend WithEvents optFB_Elementar2 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_Elementar2 As Tarifrechner.genLabel
    Friend WithEvents optFB_Elementar1 As Tarifrechner.genOptionBox
    Friend WithEvents lblFB_Elementar1 As Tarifrechner.genLabel
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents grpFilialen As Tarifrechner.genGroupBox
    Friend WithEvents cmdAddDetailFilialen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents objDetailFilialen1 As Tarifrechner.ucDetailFilialen
    Friend WithEvents grpRisikoanschrift As Tarifrechner.genGroupBox
    Friend WithEvents cmdAnschriftUebernehmen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPLZ As Tarifrechner.genTextEdit
    Friend WithEvents txtOrt As Tarifrechner.genTextEdit
    Friend WithEvents txtStrasse As Tarifrechner.genTextEdit
    Friend WithEvents lblStrasse As Tarifrechner.genLabel
    Friend WithEvents lblPLZOrt As Tarifrechner.genLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents chkGG_OPT1 As Tarifrechner.genCheckEdit
    Friend WithEvents chkGG_OPT2 As Tarifrechner.genCheckEdit
End Class
