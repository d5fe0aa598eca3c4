Partial Class infoProduktbeschreibungen

    Friend WithEvents memoBeschreibung As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdSchliessen As DevExpress.XtraEditors.SimpleButton

    Private Sub InitializeComponent()
        Me.memoBeschreibung = New DevExpress.XtraEditors.MemoEdit
        Me.cmdSchliessen = New DevExpress.XtraEditors.SimpleButton With {.Text = "Schließen", .DialogResult = System.Windows.Forms.DialogResult.Cancel}
        Me.memoBeschreibung.SetBounds(12, 12, 560, 340)
        Me.memoBeschreibung.Properties.ReadOnly = True
        Me.cmdSchliessen.SetBounds(487, 362, 85, 24)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.memoBeschreibung, Me.cmdSchliessen})
        Me.CancelButton = Me.cmdSchliessen
        Me.ClientSize = New System.Drawing.Size(584, 398)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    End Sub

End Class
