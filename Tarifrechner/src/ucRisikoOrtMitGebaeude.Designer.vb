<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRisikoOrtMitGebaeude
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
        AnmeldenGebäude(objGebaeude1)
        InitGebäude()
        RenumRisiken()
        LfdNrRisikoort = 1
    End Sub

    Private Sub InitializeComponent()
        Me.lblTitel = New Tarifrechner.genLabel
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton
        Me.objRisikoOrt = New Tarifrechner.ucRisikoOrt
        Me.lblGebäudeCaption = New Tarifrechner.genLabel
        Me.objGebaeude1 = New Tarifrechner.ucDetailRisikoGebaeude
        Me.cmdAddGebäude = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        Me.lblTitel.Location = New System.Drawing.Point(0, 2)
        Me.lblTitel.Text = "1. Versicherungsort"
        Me.cmdDelete.Location = New System.Drawing.Point(760, 0)
        Me.cmdDelete.Size = New System.Drawing.Size(150, 26)
        Me.cmdDelete.Text = "Ort entfernen"
        Me.objRisikoOrt.Location = New System.Drawing.Point(0, 24)
        Me.objRisikoOrt.Size = New System.Drawing.Size(900, 52)
        Me.lblGebäudeCaption.Location = New System.Drawing.Point(24, 80)
        Me.lblGebäudeCaption.Text = "Hauptnutzung des Gebäudes / Gebäudetyp / Baujahr / Bauweise"
        Me.objGebaeude1.Location = New System.Drawing.Point(0, 100)
        Me.cmdAddGebäude.Location = New System.Drawing.Point(24, 132)
        Me.cmdAddGebäude.Size = New System.Drawing.Size(200, 26)
        Me.cmdAddGebäude.Text = "Gebäude hinzufügen"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitel, Me.cmdDelete, Me.objRisikoOrt, Me.lblGebäudeCaption, Me.objGebaeude1, Me.cmdAddGebäude})
        Me.Name = "ucRisikoOrtMitGebaeude"
        Me.Size = New System.Drawing.Size(941, 160)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblTitel As Tarifrechner.genLabel
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objRisikoOrt As Tarifrechner.ucRisikoOrt
    Friend WithEvents lblGebäudeCaption As Tarifrechner.genLabel
    Friend WithEvents objGebaeude1 As Tarifrechner.ucDetailRisikoGebaeude
    Friend WithEvents cmdAddGebäude As DevExpress.XtraEditors.SimpleButton
End Class
