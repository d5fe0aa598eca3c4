Partial Class ucDetailTierhaltung

    Friend WithEvents optTierart As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents curBestandswert As genNumericEdit
    Friend WithEvents txtKomplex As genTextEdit

    ' Detailzeile eines Tierbestands (Schweine oder Kälber)
    Private Sub InitializeComponent()
        Me.optTierart = New DevExpress.XtraEditors.RadioGroup
        Me.optTierart.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Schweine"))
        Me.optTierart.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Kälber"))
        Me.optTierart.Height = 24
        AddSpalte("Tierart", Me.optTierart, 200)
        Me.curBestandswert = New genNumericEdit
        AddSpalte("Bestandswert in EUR", Me.curBestandswert, 160)
        Me.txtKomplex = New genTextEdit
        AddSpalte("Komplex", Me.txtKomplex, 240)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
