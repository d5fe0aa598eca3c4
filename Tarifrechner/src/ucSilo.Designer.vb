<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSilo
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pnlCaption = New System.Windows.Forms.Panel
        Me.lblSilo = New Tarifrechner.genLabel
        Me.lblBauform = New Tarifrechner.genLabel
        Me.lblVSU = New Tarifrechner.genLabel
        Me.lblFE = New Tarifrechner.genLabel
        Me.lblST = New Tarifrechner.genLabel
        Me.pnlDaten = New System.Windows.Forms.Panel
        Me.cmbSilo = New Tarifrechner.genComboBox
        Me.cmbBauform = New Tarifrechner.genComboBox
        Me.curVSU = New Tarifrechner.genNumericEdit
        Me.chkFE = New Tarifrechner.genCheckEdit
        Me.chkST = New Tarifrechner.genCheckEdit
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'pnlCaption
        '
        Me.pnlCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCaption.Height = 21
        Me.pnlCaption.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSilo, Me.lblBauform, Me.lblVSU, Me.lblFE, Me.lblST})
        Me.lblSilo.Text = "Zu versichernder Silo"
        Me.lblSilo.Location = New System.Drawing.Point(0, 3)
        Me.lblBauform.Text = "Bauform"
        Me.lblBauform.Location = New System.Drawing.Point(306, 3)
        Me.lblVSU.Text = "Versicherungssumme"
        Me.lblVSU.Location = New System.Drawing.Point(512, 3)
        Me.lblFE.Text = "Feuer"
        Me.lblFE.Location = New System.Drawing.Point(672, 3)
        Me.lblST.Text = "Sturm"
        Me.lblST.Location = New System.Drawing.Point(732, 3)
        '
        'pnlDaten
        '
        Me.pnlDaten.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDaten.Height = 24
        Me.pnlDaten.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbSilo, Me.cmbBauform, Me.curVSU, Me.chkFE, Me.chkST, Me.cmdDelete})
        Me.cmbSilo.Location = New System.Drawing.Point(0, 0)
        Me.cmbSilo.Size = New System.Drawing.Size(300, 22)
        Me.cmbSilo.Properties.Items.AddRange(New Object() {"Getreidesilo", "Futtermittelsilo", "Gärfuttersilo"})
        Me.cmbBauform.Location = New System.Drawing.Point(306, 0)
        Me.cmbBauform.Size = New System.Drawing.Size(200, 22)
        Me.cmbBauform.Properties.Items.AddRange(New Object() {"massiv", "Stahl", "Holz", "Kunststoff"})
        Me.curVSU.Location = New System.Drawing.Point(512, 0)
        Me.curVSU.Size = New System.Drawing.Size(150, 22)
        Me.chkFE.Location = New System.Drawing.Point(672, 0)
        Me.chkFE.Size = New System.Drawing.Size(50, 22)
        Me.chkFE.Text = ""
        Me.chkST.Location = New System.Drawing.Point(732, 0)
        Me.chkST.Size = New System.Drawing.Size(50, 22)
        Me.chkST.Text = ""
        Me.cmdDelete.Location = New System.Drawing.Point(800, 0)
        Me.cmdDelete.Size = New System.Drawing.Size(40, 22)
        Me.cmdDelete.Text = "X"
        '
        'ucSilo
        '
        Me.Controls.Add(Me.pnlDaten)
        Me.Controls.Add(Me.pnlCaption)
        Me.Name = "ucSilo"
        Me.Size = New System.Drawing.Size(850, 45)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlCaption As System.Windows.Forms.Panel
    Friend WithEvents lblSilo As Tarifrechner.genLabel
    Friend WithEvents lblBauform As Tarifrechner.genLabel
    Friend WithEvents lblVSU As Tarifrechner.genLabel
    Friend WithEvents lblFE As Tarifrechner.genLabel
    Friend WithEvents lblST As Tarifrechner.genLabel
    Friend WithEvents pnlDaten As System.Windows.Forms.Panel
    Friend WithEvents cmbSilo As Tarifrechner.genComboBox
    Friend WithEvents cmbBauform As Tarifrechner.genComboBox
    Friend WithEvents curVSU As Tarifrechner.genNumericEdit
    Friend WithEvents chkFE As Tarifrechner.genCheckEdit
    Friend WithEvents chkST As Tarifrechner.genCheckEdit
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
End Class
