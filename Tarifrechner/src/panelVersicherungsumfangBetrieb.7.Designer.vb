Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp00LaufzeitZahlweise As Tarifrechner.genGroupBox
    Friend WithEvents lblJährlich As Tarifrechner.genLabel
    Friend WithEvents lblEinmalig As Tarifrechner.genLabel
    Friend WithEvents GenLabel6 As Tarifrechner.genLabel
    Friend WithEvents GenLabel7 As Tarifrechner.genLabel
    Friend WithEvents txtVertrag As Tarifrechner.genTextEdit
    Friend WithEvents GenLabel8 As Tarifrechner.genLabel
    Friend WithEvents GenLabel4 As Tarifrechner.genLabel
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents lblZahlweise As Tarifrechner.genLabel
    Friend WithEvents dtmVertragsende As DevExpress.XtraEditors.DateEdit
    Friend WithEvents sufVertragsende As Tarifrechner.genLabel
    Friend WithEvents dtmVertragsbeginn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents sufVertragsbeginn As Tarifrechner.genLabel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVertragsbeginn As Tarifrechner.genLabel
    Friend WithEvents lblVertragsdauer As Tarifrechner.genLabel
    Friend WithEvents curSonstVSU2 As Tarifrechner.genNumericEdit
    Friend WithEvents curSonstVSU1 As Tarifrechner.genNumericEdit
    Friend WithEvents txtWichtigeHinweise As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents optVertrag As Tarifrechner.genOptionBox
    Friend WithEvents optZahlweise As Tarifrechner.genOptionBox
    Friend WithEvents optVertragsdauer As Tarifrechner.genOptionBox
    Friend WithEvents grpVSUAngaben As Tarifrechner.genGroupBox
    Friend WithEvents optSonstVSU2 As Tarifrechner.genOptionBox
    Friend WithEvents optSonstVSU1 As Tarifrechner.genOptionBox
    Friend WithEvents lblSonstVSU2 As Tarifrechner.genLabel
    Friend WithEvents txtSonstVSU2 As Tarifrechner.genTextEdit
    Friend WithEvents lblSonstVSU1 As Tarifrechner.genLabel
    Friend WithEvents lblSonstVSU As Tarifrechner.genLabel
    Friend WithEvents txtSonstVSU1 As Tarifrechner.genTextEdit
    Friend WithEvents lblVSUOptionen As Tarifrechner.genLabel
    Friend WithEvents lblHinweisVorraete As Tarifrechner.genLabel
    Friend WithEvents lblVorräte As Tarifrechner.genLabel
    Friend WithEvents txtVorräte As Tarifrechner.genTextEdit
    Friend WithEvents grpStichtagsversicherung As Tarifrechner.genGroupBox
    Friend WithEvents lblStichtag As Tarifrechner.genLabel
    Friend WithEvents optStichtag As Tarifrechner.genOptionBox
    Friend WithEvents unitStichtagTage As Tarifrechner.genLabel
    Friend WithEvents lblStichtagTage As Tarifrechner.genLabel
    Friend WithEvents txtStichtagTage As Tarifrechner.genTextEdit
    Friend WithEvents grpWertzuschlag As Tarifrechner.genGroupBox
    Friend WithEvents lblBasisjahr As Tarifrechner.genLabel
    Friend WithEvents grpBetriebAllgemein As Tarifrechner.genGroupBox
End Class
