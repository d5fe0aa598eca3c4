Partial Class ucBoot

    Friend WithEvents txtName As genTextEdit
    Friend WithEvents txtRegistrierung As genTextEdit
    Friend WithEvents txtMotor As genTextEdit

    ' Detailzeile eines Bootes (Haftpflicht, Bootsverleih/Privatboote)
    Private Sub InitializeComponent()
        Me.txtName = New genTextEdit
        AddSpalte("Name des Bootes", Me.txtName, 250)
        Me.txtRegistrierung = New genTextEdit
        AddSpalte("Registrierung/Kennzeichen", Me.txtRegistrierung, 250)
        Me.txtMotor = New genTextEdit
        AddSpalte("Motorleistung", Me.txtMotor, 200)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
