Partial Class ucDetailUHVUSVPflanzenoele

    Friend WithEvents cmbFassungsvermoegen As genComboBox
    Friend WithEvents curBS As genNumericEdit

    ' Detailzeile einer Anlage für Pflanzenöle (Umwelthaftpflicht, Wagnis 873100)
    Private Sub InitializeComponent()
        Me.cmbFassungsvermoegen = New genComboBox
        AddSpalte("Fassungsvermögen", Me.cmbFassungsvermoegen, 300)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitrag", Me.curBS, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
