Partial Class ucLageplan

    Friend WithEvents txtLageplanGebaeude As genTextEdit
    Friend WithEvents txtFB_Objekt_Bauart As genTextEdit
    Friend WithEvents txtLageplanAbstand As genTextEdit

    ' Detailzeile eines Lageplan-Eintrags
    Private Sub InitializeComponent()
        Me.txtLageplanGebaeude = New genTextEdit
        AddSpalte("Gebäude", Me.txtLageplanGebaeude, 250)
        Me.txtFB_Objekt_Bauart = New genTextEdit
        AddSpalte("Bauart", Me.txtFB_Objekt_Bauart, 300)
        Me.txtLageplanAbstand = New genTextEdit
        AddSpalte("Abstand (m)", Me.txtLageplanAbstand, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
