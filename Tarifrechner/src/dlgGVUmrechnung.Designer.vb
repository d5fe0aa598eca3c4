Partial Class dlgGVUmrechnung

    Friend WithEvents lblGEVEinheit As genLabel
    Friend WithEvents txtGEVEinheit As genTextEdit
    Friend WithEvents intGEVPersonen As genNumericEdit
    Friend WithEvents curGEVLohnsumme As genNumericEdit
    Friend WithEvents curGEVUmsatzsumme As genNumericEdit
    Friend WithEvents lblUmrechnungEinheit As genLabel
    Friend WithEvents cmbUmrechnungEinheit As genComboBox
    Friend WithEvents lblBeitragssatz As genLabel
    Friend WithEvents curBeitragssatz As genNumericEdit
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAbbrechen As DevExpress.XtraEditors.SimpleButton

    Private Sub InitializeComponent()
        Me.lblGEVEinheit = New genLabel With {.Text = "Bisherige Bezugsgröße:"}
        Me.txtGEVEinheit = New genTextEdit
        Me.intGEVPersonen = New genNumericEdit With {.Precision = 0, .NumericFormat = "n0"}
        Me.curGEVLohnsumme = New genNumericEdit With {.NumericFormat = "n2"}
        Me.curGEVUmsatzsumme = New genNumericEdit With {.NumericFormat = "n2"}
        Me.lblUmrechnungEinheit = New genLabel With {.Text = "Neue Bezugsgröße:"}
        Me.cmbUmrechnungEinheit = New genComboBox
        Me.lblBeitragssatz = New genLabel With {.Text = "Beitragssatz je Einheit:"}
        Me.curBeitragssatz = New genNumericEdit With {.NumericFormat = "n3", .Precision = 3}
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton With {.Text = "OK", .DialogResult = System.Windows.Forms.DialogResult.OK, .Enabled = False}
        Me.cmdAbbrechen = New DevExpress.XtraEditors.SimpleButton With {.Text = "Abbrechen", .DialogResult = System.Windows.Forms.DialogResult.Cancel}
        Me.lblGEVEinheit.SetBounds(12, 15, 170, 16)
        Me.txtGEVEinheit.SetBounds(190, 12, 120, 20)
        Me.txtGEVEinheit.Properties.ReadOnly = True
        Me.intGEVPersonen.SetBounds(320, 12, 130, 20)
        Me.curGEVLohnsumme.SetBounds(320, 12, 130, 20)
        Me.curGEVUmsatzsumme.SetBounds(320, 12, 130, 20)
        Me.lblUmrechnungEinheit.SetBounds(12, 45, 170, 16)
        Me.cmbUmrechnungEinheit.SetBounds(190, 42, 260, 20)
        Me.lblBeitragssatz.SetBounds(12, 75, 170, 16)
        Me.curBeitragssatz.SetBounds(190, 72, 130, 20)
        Me.cmdOK.SetBounds(270, 110, 85, 24)
        Me.cmdAbbrechen.SetBounds(365, 110, 85, 24)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGEVEinheit, Me.txtGEVEinheit, Me.intGEVPersonen, Me.curGEVLohnsumme, Me.curGEVUmsatzsumme, Me.lblUmrechnungEinheit, Me.cmbUmrechnungEinheit, Me.lblBeitragssatz, Me.curBeitragssatz, Me.cmdOK, Me.cmdAbbrechen})
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdAbbrechen
        Me.ClientSize = New System.Drawing.Size(462, 146)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Umrechnung der Bezugsgröße"
    End Sub

End Class
