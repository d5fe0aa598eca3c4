Partial Class ucDetailUHVUSVSonstigeUmweltrisiken

    Friend WithEvents cmbWagnis As genComboBox
    Friend WithEvents intMenge As genNumericEdit
    Friend WithEvents curBS As genNumericEdit

    ' Detailzeile eines sonstigen Umweltrisikos (Umwelthaftpflicht)
    Private Sub InitializeComponent()
        Me.cmbWagnis = New genComboBox
        AddSpalte("Wagnis", Me.cmbWagnis, 380)
        Me.intMenge = New genNumericEdit
        Me.intMenge.Precision = 0
        Me.intMenge.NumericFormat = "n0"
        AddSpalte("Menge", Me.intMenge, 90)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitrag", Me.curBS, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
