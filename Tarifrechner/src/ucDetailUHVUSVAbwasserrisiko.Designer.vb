Partial Class ucDetailUHVUSVAbwasserrisiko

    Friend WithEvents memoWagnis As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents curBS As genNumericEdit

    ' Detailzeile eines Abwasserrisikos (Umwelthaftpflicht, Wagnis 877000)
    Private Sub InitializeComponent()
        Me.memoWagnis = New DevExpress.XtraEditors.MemoEdit
        Me.memoWagnis.Height = 22
        AddSpalte("Beschreibung", Me.memoWagnis, 520)
        Me.curBS = New genNumericEdit
        Me.curBS.NumericFormat = "n2"
        AddSpalte("Beitrag", Me.curBS, 100)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
