Partial Class ucDetailUHVUSVSonstigeTankanlagen

    Friend WithEvents cmbArt As genComboBox
    Friend WithEvents memoWagnis As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents curBS As genNumericEdit

    ' Detailzeile einer sonstigen Anlage (Umwelthaftpflicht)
    Private Sub InitializeComponent()
        Me.cmbArt = New genComboBox
        AddSpalte("Art der Anlage", Me.cmbArt, 220)
        Me.memoWagnis = New DevExpress.XtraEditors.MemoEdit
        Me.memoWagnis.Height = 22
        AddSpalte("Beschreibung", Me.memoWagnis, 380)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitrag", Me.curBS, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
