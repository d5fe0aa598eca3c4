Partial Class ucDetailFilialen

    Friend WithEvents txtFilialeBezeichnung As genTextEdit
    Friend WithEvents txtFilialeStrasse As genTextEdit
    Friend WithEvents txtFilialeZusatz As genTextEdit
    Friend WithEvents txtFilialePLZ As genTextEdit
    Friend WithEvents txtFilialeOrt As genTextEdit

    ' Detailzeile einer Filiale (Haftpflicht, Versicherungsumfang Betrieb)
    Private Sub InitializeComponent()
        Me.txtFilialeBezeichnung = New genTextEdit
        AddSpalte("Bezeichnung", Me.txtFilialeBezeichnung, 190)
        Me.txtFilialeStrasse = New genTextEdit
        AddSpalte("Straße", Me.txtFilialeStrasse, 190)
        Me.txtFilialeZusatz = New genTextEdit
        AddSpalte("Zusatz", Me.txtFilialeZusatz, 120)
        Me.txtFilialePLZ = New genTextEdit
        AddSpalte("PLZ", Me.txtFilialePLZ, 60)
        Me.txtFilialeOrt = New genTextEdit
        AddSpalte("Ort", Me.txtFilialeOrt, 170)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
