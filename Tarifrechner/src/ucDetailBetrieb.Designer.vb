<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetailBetrieb
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblLfdNr = New Tarifrechner.genLabel()
        Me.lblHauptwagnis = New Tarifrechner.genLabel()
        Me.lblGefahrengruppe = New Tarifrechner.genLabel()
        Me.lblAltersgruppe = New Tarifrechner.genLabel()
        Me.lblAnzahlPersonen = New Tarifrechner.genLabel()
        Me.txtLfdNr = New Tarifrechner.genTextEdit()
        Me.cmbHauptwagnis = New Tarifrechner.genComboBox()
        Me.txtGefahrengruppe = New Tarifrechner.genTextEdit()
        Me.cmbAltersgruppe = New Tarifrechner.genComboBox()
        Me.txtAnzahlPersonen = New Tarifrechner.genTextEdit()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Überschriften
        '
        Me.lblLfdNr.Location = New System.Drawing.Point(0, 0)
        Me.lblLfdNr.Text = "Nr."
        Me.lblHauptwagnis.Location = New System.Drawing.Point(40, 0)
        Me.lblHauptwagnis.Text = "Tätigkeit (Hauptwagnis)"
        Me.lblGefahrengruppe.Location = New System.Drawing.Point(440, 0)
        Me.lblGefahrengruppe.Text = "Gefahrengruppe"
        Me.lblAltersgruppe.Location = New System.Drawing.Point(560, 0)
        Me.lblAltersgruppe.Text = "Altersgruppe"
        Me.lblAnzahlPersonen.Location = New System.Drawing.Point(740, 0)
        Me.lblAnzahlPersonen.Text = "Personen"
        '
        'Datenzeile
        '
        Me.txtLfdNr.Location = New System.Drawing.Point(0, 17)
        Me.txtLfdNr.Name = "txtLfdNr"
        Me.txtLfdNr.Size = New System.Drawing.Size(35, 24)
        Me.txtLfdNr.IsReadOnly = True
        Me.txtLfdNr.TabStop = False
        Me.cmbHauptwagnis.Location = New System.Drawing.Point(40, 17)
        Me.cmbHauptwagnis.Name = "cmbHauptwagnis"
        Me.cmbHauptwagnis.Size = New System.Drawing.Size(390, 24)
        Me.cmbHauptwagnis.TabIndex = 1
        Me.txtGefahrengruppe.Location = New System.Drawing.Point(440, 17)
        Me.txtGefahrengruppe.Name = "txtGefahrengruppe"
        Me.txtGefahrengruppe.Size = New System.Drawing.Size(110, 24)
        Me.txtGefahrengruppe.IsReadOnly = True
        Me.txtGefahrengruppe.TabStop = False
        Me.cmbAltersgruppe.Location = New System.Drawing.Point(560, 17)
        Me.cmbAltersgruppe.Name = "cmbAltersgruppe"
        Me.cmbAltersgruppe.Properties.Items.AddRange(New Object() {"bis 65 Jahre", "66 bis 70 Jahre"})
        Me.cmbAltersgruppe.OnlyListentries = True
        Me.cmbAltersgruppe.Size = New System.Drawing.Size(170, 24)
        Me.cmbAltersgruppe.TabIndex = 2
        Me.txtAnzahlPersonen.Location = New System.Drawing.Point(740, 17)
        Me.txtAnzahlPersonen.Name = "txtAnzahlPersonen"
        Me.txtAnzahlPersonen.Size = New System.Drawing.Size(90, 24)
        Me.txtAnzahlPersonen.TabIndex = 3
        Me.cmdDelete.Location = New System.Drawing.Point(840, 17)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 24)
        Me.cmdDelete.TabIndex = 4
        Me.cmdDelete.Text = "Löschen"
        '
        'ucDetailBetrieb
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblLfdNr, Me.lblHauptwagnis, Me.lblGefahrengruppe, Me.lblAltersgruppe, Me.lblAnzahlPersonen, Me.txtLfdNr, Me.cmbHauptwagnis, Me.txtGefahrengruppe, Me.cmbAltersgruppe, Me.txtAnzahlPersonen, Me.cmdDelete})
        Me.Name = "ucDetailBetrieb"
        Me.Size = New System.Drawing.Size(927, 45)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblLfdNr As Tarifrechner.genLabel
    Friend WithEvents lblHauptwagnis As Tarifrechner.genLabel
    Friend WithEvents lblGefahrengruppe As Tarifrechner.genLabel
    Friend WithEvents lblAltersgruppe As Tarifrechner.genLabel
    Friend WithEvents lblAnzahlPersonen As Tarifrechner.genLabel
    Friend WithEvents txtLfdNr As Tarifrechner.genTextEdit
    Friend WithEvents cmbHauptwagnis As Tarifrechner.genComboBox
    Friend WithEvents txtGefahrengruppe As Tarifrechner.genTextEdit
    Friend WithEvents cmbAltersgruppe As Tarifrechner.genComboBox
    Friend WithEvents txtAnzahlPersonen As Tarifrechner.genTextEdit
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton

End Class
