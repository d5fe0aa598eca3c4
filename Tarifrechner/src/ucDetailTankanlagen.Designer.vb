Partial Class ucDetailTankanlagen

    Friend WithEvents cmbTankanlage As genComboBox
    Friend WithEvents txtWagnisNr As genTextEdit
    Friend WithEvents cmbFassungsvermoegen As genComboBox
    Friend WithEvents txtEinbaujahr As genTextEdit
    Friend WithEvents cmbSchutzvorkehrung As genComboBox
    Friend WithEvents curBS As genNumericEdit

    ' Detailzeile einer Tankanlage (Haftpflicht, Wagnisse 873300/021000)
    Private Sub InitializeComponent()
        Me.cmbTankanlage = New genComboBox
        AddSpalte("Tankanlage", Me.cmbTankanlage, 190)
        Me.txtWagnisNr = New genTextEdit
        AddSpalte("WNR", Me.txtWagnisNr, 70)
        Me.cmbFassungsvermoegen = New genComboBox
        AddSpalte("Fassungsvermögen", Me.cmbFassungsvermoegen, 170)
        Me.txtEinbaujahr = New genTextEdit
        AddSpalte("Einbaujahr", Me.txtEinbaujahr, 80)
        Me.cmbSchutzvorkehrung = New genComboBox
        AddSpalte("Schutzvorkehrung", Me.cmbSchutzvorkehrung, 190)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitrag", Me.curBS, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
