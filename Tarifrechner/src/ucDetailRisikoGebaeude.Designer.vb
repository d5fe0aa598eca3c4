<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetailRisikoGebaeude
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblNr = New Tarifrechner.genLabel
        Me.cmbHauptwagnis = New Tarifrechner.genComboBox
        Me.cmdSuchen = New DevExpress.XtraEditors.SimpleButton
        Me.cmbGebaeudeTyp = New Tarifrechner.genComboBox
        Me.txtGebaeudeBaujahr = New Tarifrechner.genTextEdit
        Me.cmbBauweise = New Tarifrechner.genComboBox
        Me.cmdLöschen = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        Me.lblNr.Location = New System.Drawing.Point(0, 5)
        Me.lblNr.Text = "1."
        Me.cmbHauptwagnis.Location = New System.Drawing.Point(24, 2)
        Me.cmbHauptwagnis.Size = New System.Drawing.Size(300, 22)
        Me.cmbHauptwagnis.Properties.NullText = "Bitte wählen Sie..."
        Me.cmdSuchen.Location = New System.Drawing.Point(328, 0)
        Me.cmdSuchen.Size = New System.Drawing.Size(62, 26)
        Me.cmdSuchen.Text = "Suchen"
        Me.cmbGebaeudeTyp.Location = New System.Drawing.Point(394, 2)
        Me.cmbGebaeudeTyp.Size = New System.Drawing.Size(150, 22)
        Me.cmbGebaeudeTyp.Properties.Items.AddRange(New Object() {"Gebäude", "Halle", "Lagerhalle", "Wohngebäude", "Bürogebäude", "Scheune"})
        Me.cmbGebaeudeTyp.EditValue = "Bitte wählen Sie..."
        Me.txtGebaeudeBaujahr.Location = New System.Drawing.Point(550, 2)
        Me.txtGebaeudeBaujahr.Size = New System.Drawing.Size(60, 22)
        Me.txtGebaeudeBaujahr.Properties.MaxLength = 4
        Me.cmbBauweise.Location = New System.Drawing.Point(616, 2)
        Me.cmbBauweise.Size = New System.Drawing.Size(260, 22)
        Me.cmbBauweise.Properties.Items.AddRange(New Object() {"keine besondere Bauweise", ucDetailRisikoGebaeude.BAUWEISE_OFFEN_HOLZ, ucDetailRisikoGebaeude.BAUWEISE_OFFEN_MASSIV})
        Me.cmbBauweise.EditValue = "keine besondere Bauweise"
        Me.cmdLöschen.Location = New System.Drawing.Point(882, 2)
        Me.cmdLöschen.Size = New System.Drawing.Size(30, 26)
        Me.cmdLöschen.Text = "X"
        Me.cmdLöschen.Visible = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblNr, Me.cmbHauptwagnis, Me.cmdSuchen, Me.cmbGebaeudeTyp, Me.txtGebaeudeBaujahr, Me.cmbBauweise, Me.cmdLöschen})
        Me.Name = "ucDetailRisikoGebaeude"
        Me.Size = New System.Drawing.Size(915, 28)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblNr As Tarifrechner.genLabel
    Friend WithEvents cmbHauptwagnis As Tarifrechner.genComboBox
    Friend WithEvents cmdSuchen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbGebaeudeTyp As Tarifrechner.genComboBox
    Friend WithEvents txtGebaeudeBaujahr As Tarifrechner.genTextEdit
    Friend WithEvents cmbBauweise As Tarifrechner.genComboBox
    Friend WithEvents cmdLöschen As DevExpress.XtraEditors.SimpleButton
End Class
