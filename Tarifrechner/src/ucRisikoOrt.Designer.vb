<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRisikoOrt
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pnlCaption = New System.Windows.Forms.Panel
        Me.lblPLZ = New Tarifrechner.genLabel
        Me.lblOrt = New Tarifrechner.genLabel
        Me.lblStrasse = New Tarifrechner.genLabel
        Me.lblNr = New Tarifrechner.genLabel
        Me.lblGG = New Tarifrechner.genLabel
        Me.lblMV = New Tarifrechner.genLabel
        Me.lblGL = New Tarifrechner.genLabel
        Me.pnlDaten = New System.Windows.Forms.Panel
        Me.txtRisikoPLZ = New Tarifrechner.genTextEdit
        Me.txtRisikoOrt = New Tarifrechner.genTextEdit
        Me.txtRisikoStrasse = New Tarifrechner.genTextEdit
        Me.txtRisikoNr = New Tarifrechner.genTextEdit
        Me.chkSparteGG = New Tarifrechner.genCheckEdit
        Me.chkSparteMV = New Tarifrechner.genCheckEdit
        Me.chkSparteGL = New Tarifrechner.genCheckEdit
        Me.SuspendLayout()
        '
        'pnlCaption
        '
        Me.pnlCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCaption.Height = 24
        Me.pnlCaption.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPLZ, Me.lblOrt, Me.lblStrasse, Me.lblNr, Me.lblGG, Me.lblMV, Me.lblGL})
        Me.lblPLZ.Text = "PLZ"
        Me.lblPLZ.Location = New System.Drawing.Point(0, 4)
        Me.lblOrt.Text = "Ort"
        Me.lblOrt.Location = New System.Drawing.Point(76, 4)
        Me.lblStrasse.Text = "Straße"
        Me.lblStrasse.Location = New System.Drawing.Point(302, 4)
        Me.lblNr.Text = "Nr."
        Me.lblNr.Location = New System.Drawing.Point(578, 4)
        Me.lblGG.Text = "Gebäude"
        Me.lblGG.Location = New System.Drawing.Point(650, 4)
        Me.lblMV.Text = "Mietverlust"
        Me.lblMV.Location = New System.Drawing.Point(730, 4)
        Me.lblGL.Text = "Glas"
        Me.lblGL.Location = New System.Drawing.Point(830, 4)
        '
        'pnlDaten
        '
        Me.pnlDaten.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDaten.Height = 28
        Me.pnlDaten.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtRisikoPLZ, Me.txtRisikoOrt, Me.txtRisikoStrasse, Me.txtRisikoNr, Me.chkSparteGG, Me.chkSparteMV, Me.chkSparteGL})
        Me.txtRisikoPLZ.Location = New System.Drawing.Point(0, 2)
        Me.txtRisikoPLZ.Size = New System.Drawing.Size(70, 22)
        Me.txtRisikoPLZ.Properties.MaxLength = 5
        Me.txtRisikoOrt.Location = New System.Drawing.Point(76, 2)
        Me.txtRisikoOrt.Size = New System.Drawing.Size(220, 22)
        Me.txtRisikoStrasse.Location = New System.Drawing.Point(302, 2)
        Me.txtRisikoStrasse.Size = New System.Drawing.Size(270, 22)
        Me.txtRisikoNr.Location = New System.Drawing.Point(578, 2)
        Me.txtRisikoNr.Size = New System.Drawing.Size(60, 22)
        Me.chkSparteGG.Location = New System.Drawing.Point(660, 2)
        Me.chkSparteGG.Size = New System.Drawing.Size(30, 22)
        Me.chkSparteGG.Text = ""
        Me.chkSparteGG.Checked = True
        Me.chkSparteMV.Location = New System.Drawing.Point(750, 2)
        Me.chkSparteMV.Size = New System.Drawing.Size(30, 22)
        Me.chkSparteMV.Text = ""
        Me.chkSparteGL.Location = New System.Drawing.Point(835, 2)
        Me.chkSparteGL.Size = New System.Drawing.Size(30, 22)
        Me.chkSparteGL.Text = ""
        '
        'ucRisikoOrt
        '
        Me.Controls.Add(Me.pnlDaten)
        Me.Controls.Add(Me.pnlCaption)
        Me.Name = "ucRisikoOrt"
        Me.Size = New System.Drawing.Size(900, 52)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlCaption As System.Windows.Forms.Panel
    Friend WithEvents lblPLZ As Tarifrechner.genLabel
    Friend WithEvents lblOrt As Tarifrechner.genLabel
    Friend WithEvents lblStrasse As Tarifrechner.genLabel
    Friend WithEvents lblNr As Tarifrechner.genLabel
    Friend WithEvents lblGG As Tarifrechner.genLabel
    Friend WithEvents lblMV As Tarifrechner.genLabel
    Friend WithEvents lblGL As Tarifrechner.genLabel
    Friend WithEvents pnlDaten As System.Windows.Forms.Panel
    Friend WithEvents txtRisikoPLZ As Tarifrechner.genTextEdit
    Friend WithEvents txtRisikoOrt As Tarifrechner.genTextEdit
    Friend WithEvents txtRisikoStrasse As Tarifrechner.genTextEdit
    Friend WithEvents txtRisikoNr As Tarifrechner.genTextEdit
    Friend WithEvents chkSparteGG As Tarifrechner.genCheckEdit
    Friend WithEvents chkSparteMV As Tarifrechner.genCheckEdit
    Friend WithEvents chkSparteGL As Tarifrechner.genCheckEdit
End Class
