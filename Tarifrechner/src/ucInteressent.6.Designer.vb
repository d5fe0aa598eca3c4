Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grp01Interessent As genGroupBox
    Friend WithEvents info01Versicherungsumfang As PictureBox
    Friend WithEvents cmbAnrede As genComboBox
    Friend WithEvents lblStaatsangehoerigkeit As genLabel
    Friend WithEvents lblAnrede As genLabel
    Friend WithEvents lblGeburtsdatum As genLabel
    Friend WithEvents lblTitel As genLabel
    Friend WithEvents lblVorname As genLabel
    Friend WithEvents lblNamenszusatz As genLabel
    Friend WithEvents lblName As genLabel
    Friend WithEvents txtNamenszusatz As genTextEdit
    Friend WithEvents txtName As genTextEdit
    Friend WithEvents txtVorname As genTextEdit
    Friend WithEvents txtTitel As genTextEdit
    Friend WithEvents cmbGeburtsland As genComboBox
    Friend WithEvents lblGeburtsland As genLabel
    Friend WithEvents txtGeburtsort As genTextEdit
    Friend WithEvents lblGeburtsort As genLabel
    Friend WithEvents txtGeburtsname As genTextEdit
    Friend WithEvents lblGeburtsname As genLabel
    Friend WithEvents txtSteuerID As genTextEdit
    Friend WithEvents lblSteuerID As genLabel
    Friend WithEvents cmbFamilienstand As genComboBox
    Friend WithEvents lblFamilienstand As genLabel
    Friend WithEvents cmbStaatsangehoerigkeit As genComboBox
    Friend WithEvents suffixGeburtsdatum As genLabel
    Friend WithEvents dtmGeburtsdatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents grp02Hauptanschrift As genGroupBox
    Friend WithEvents txtLand As genTextEdit
    Friend WithEvents txtPLZ As genTextEdit
    Friend WithEvents txtOrt As genTextEdit
    Friend WithEvents txtAdresszusatz As genTextEdit
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txtStrasse As genTextEdit
    Friend WithEvents lblStrasse As genLabel
    Friend WithEvents lblAdresszusatz As genLabel
    Friend WithEvents lblLand As genLabel
    Friend WithEvents lblPLZOrt As genLabel
    Friend WithEvents grp03Kommunikation As genGroupBox
    Friend WithEvents txtMail As genTextEdit
    Friend WithEvents txtMobil As genTextEdit
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents txtTelefon As genTextEdit
    Friend WithEvents lblTelefon As genLabel
    Friend WithEvents lblMobil As genLabel
    Friend WithEvents lblMail As genLabel
    Friend WithEvents grp04Inkasso As genGroupBox
    Friend WithEvents lblBank As genLabel
    Friend WithEvents lblBIC As genLabel
    Friend WithEvents lblIBAN As genLabel
    Friend WithEvents txtBank As genTextEdit

End Class
