Partial Class dlgSearchWagnis

    Friend WithEvents lblSuche As genLabel
    Friend WithEvents txtSuche As genTextEdit
    Friend WithEvents lstWagnis As System.Windows.Forms.ListBox
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAbbrechen As DevExpress.XtraEditors.SimpleButton

    Private Sub InitializeComponent()
        Me.lblSuche = New genLabel
        Me.txtSuche = New genTextEdit
        Me.lstWagnis = New System.Windows.Forms.ListBox
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAbbrechen = New DevExpress.XtraEditors.SimpleButton
        Me.lblSuche.SetBounds(12, 15, 200, 16)
        Me.lblSuche.Text = "Betriebsart oder Wagnisnummer:"
        Me.txtSuche.SetBounds(220, 12, 300, 20)
        Me.lstWagnis.SetBounds(12, 42, 508, 300)
        Me.cmdOK.SetBounds(340, 352, 85, 24)
        Me.cmdOK.Text = "OK"
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdAbbrechen.SetBounds(435, 352, 85, 24)
        Me.cmdAbbrechen.Text = "Abbrechen"
        Me.cmdAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSuche, Me.txtSuche, Me.lstWagnis, Me.cmdOK, Me.cmdAbbrechen})
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdAbbrechen
        Me.ClientSize = New System.Drawing.Size(532, 388)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hauptwagnis suchen"
    End Sub

End Class
