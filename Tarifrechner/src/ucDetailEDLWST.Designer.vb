Partial Class ucDetailEDLWST

    Friend WithEvents cmbObjekt As genComboBox
    Friend WithEvents curVSU As genNumericEdit
    Friend WithEvents chkED As genCheckEdit
    Friend WithEvents chkLW As genCheckEdit
    Friend WithEvents chkST As genCheckEdit

    ' Detailzeile eines Objekts mit Summe und den Gefahren ED, LW, ST
    Private Sub InitializeComponent()
        Me.cmbObjekt = New genComboBox
        AddSpalte("Objekt", Me.cmbObjekt, 300)
        Me.curVSU = New genNumericEdit
        AddSpalte("Versicherungssumme in EUR", Me.curVSU, 180)
        Me.chkED = New genCheckEdit
        Me.chkED.Text = "ED"
        AddSpalte("ED", Me.chkED, 50)
        Me.chkLW = New genCheckEdit
        Me.chkLW.Text = "LW"
        AddSpalte("LW", Me.chkLW, 50)
        Me.chkST = New genCheckEdit
        Me.chkST.Text = "ST"
        AddSpalte("ST", Me.chkST, 50)
        Me.Font = New System.Drawing.Font("Verdana", 8.0!)
    End Sub

End Class
