Partial Class ucDetailAuslandsschaeden

    Friend WithEvents cmbWagnis As genComboBox
    Friend WithEvents curUmsatz As genNumericEdit
    Friend WithEvents curBS As genNumericEdit
    Friend WithEvents curMinBeitrag As genNumericEdit

    ' Detailzeile eines Auslandsrisikos (Haftpflicht, Deckungserweiterungen)
    Private Sub InitializeComponent()
        Me.cmbWagnis = New genComboBox
        AddSpalte("Auslandsrisiko", Me.cmbWagnis, 300)
        Me.curUmsatz = New genNumericEdit
        Me.curUmsatz.NumericFormat = "n2"
        AddSpalte("Umsatz", Me.curUmsatz, 120)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitragssatz ‰", Me.curBS, 100)
        Me.curMinBeitrag = New genNumericEdit
        Me.curMinBeitrag.NumericFormat = "n2"
        AddSpalte("Mindestbeitrag", Me.curMinBeitrag, 110)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
