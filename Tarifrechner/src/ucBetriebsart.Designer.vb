<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBetriebsart
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pnlCaption = New System.Windows.Forms.Panel
        Me.lblBetriebsart = New Tarifrechner.genLabel
        Me.lblAnteil = New Tarifrechner.genLabel
        Me.lblTrennung = New Tarifrechner.genLabel
        Me.lblAFKlasse = New Tarifrechner.genLabel
        Me.lblZuschlag = New Tarifrechner.genLabel
        Me.pnlDaten = New System.Windows.Forms.Panel
        Me.cmbBetriebsart = New Tarifrechner.genTextEdit
        Me.txtAnteil = New Tarifrechner.genTextEdit
        Me.txtTrennung = New Tarifrechner.genTextEdit
        Me.txtAFKlasse = New Tarifrechner.genTextEdit
        Me.perZuschlag = New Tarifrechner.genNumericEdit
        Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'pnlCaption
        '
        Me.pnlCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCaption.Height = 26
        Me.pnlCaption.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblBetriebsart, Me.lblAnteil, Me.lblTrennung, Me.lblAFKlasse, Me.lblZuschlag})
        Me.lblBetriebsart.Text = "Betriebsart"
        Me.lblBetriebsart.Location = New System.Drawing.Point(0, 6)
        Me.lblAnteil.Text = "Anteil > 50 %"
        Me.lblAnteil.Location = New System.Drawing.Point(386, 6)
        Me.lblTrennung.Text = "Bauliche Trennung"
        Me.lblTrennung.Location = New System.Drawing.Point(486, 6)
        Me.lblAFKlasse.Text = "Gefahrenkategorie"
        Me.lblAFKlasse.Location = New System.Drawing.Point(626, 6)
        Me.lblZuschlag.Text = "Zuschlag %"
        Me.lblZuschlag.Location = New System.Drawing.Point(756, 6)
        '
        'pnlDaten
        '
        Me.pnlDaten.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDaten.Height = 30
        Me.pnlDaten.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbBetriebsart, Me.txtAnteil, Me.txtTrennung, Me.txtAFKlasse, Me.perZuschlag, Me.cmdEdit, Me.cmdDelete})
        Me.cmbBetriebsart.Location = New System.Drawing.Point(0, 3)
        Me.cmbBetriebsart.Size = New System.Drawing.Size(380, 24)
        Me.cmbBetriebsart.Properties.ReadOnly = True
        Me.txtAnteil.Location = New System.Drawing.Point(386, 3)
        Me.txtAnteil.Size = New System.Drawing.Size(94, 24)
        Me.txtAnteil.Properties.ReadOnly = True
        Me.txtTrennung.Location = New System.Drawing.Point(486, 3)
        Me.txtTrennung.Size = New System.Drawing.Size(134, 24)
        Me.txtTrennung.Properties.ReadOnly = True
        Me.txtAFKlasse.Location = New System.Drawing.Point(626, 3)
        Me.txtAFKlasse.Size = New System.Drawing.Size(124, 24)
        Me.txtAFKlasse.Properties.ReadOnly = True
        Me.perZuschlag.Location = New System.Drawing.Point(756, 3)
        Me.perZuschlag.Size = New System.Drawing.Size(70, 24)
        Me.perZuschlag.IsReadOnly = True
        Me.cmdEdit.Location = New System.Drawing.Point(832, 3)
        Me.cmdEdit.Size = New System.Drawing.Size(40, 24)
        Me.cmdEdit.Text = "..."
        Me.cmdDelete.Location = New System.Drawing.Point(876, 3)
        Me.cmdDelete.Size = New System.Drawing.Size(40, 24)
        Me.cmdDelete.Text = "X"
        '
        'ucBetriebsart
        '
        Me.Controls.Add(Me.pnlDaten)
        Me.Controls.Add(Me.pnlCaption)
        Me.Name = "ucBetriebsart"
        Me.Size = New System.Drawing.Size(923, 60)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlCaption As System.Windows.Forms.Panel
    Friend WithEvents lblBetriebsart As Tarifrechner.genLabel
    Friend WithEvents lblAnteil As Tarifrechner.genLabel
    Friend WithEvents lblTrennung As Tarifrechner.genLabel
    Friend WithEvents lblAFKlasse As Tarifrechner.genLabel
    Friend WithEvents lblZuschlag As Tarifrechner.genLabel
    Friend WithEvents pnlDaten As System.Windows.Forms.Panel
    Friend WithEvents cmbBetriebsart As Tarifrechner.genTextEdit
    Friend WithEvents txtAnteil As Tarifrechner.genTextEdit
    Friend WithEvents txtTrennung As Tarifrechner.genTextEdit
    Friend WithEvents txtAFKlasse As Tarifrechner.genTextEdit
    Friend WithEvents perZuschlag As Tarifrechner.genNumericEdit
    Friend WithEvents cmdEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
End Class
