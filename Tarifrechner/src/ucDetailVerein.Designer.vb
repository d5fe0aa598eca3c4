<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetailVerein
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
        Me.lblStatus = New Tarifrechner.genLabel()
        Me.lblGefahrengruppe = New Tarifrechner.genLabel()
        Me.lblAnzahlPersonen = New Tarifrechner.genLabel()
        Me.txtLfdNr = New Tarifrechner.genTextEdit()
        Me.cmbStatus = New Tarifrechner.genComboBox()
        Me.txtGefahrengruppe = New Tarifrechner.genTextEdit()
        Me.txtAnzahlPersonen = New Tarifrechner.genTextEdit()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblLfdNr
        '
        Me.lblLfdNr.Location = New System.Drawing.Point(0, 0)
        Me.lblLfdNr.Name = "lblLfdNr"
        Me.lblLfdNr.Text = "Nr."
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(40, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Text = "Funktion / Status"
        '
        'lblGefahrengruppe
        '
        Me.lblGefahrengruppe.Location = New System.Drawing.Point(440, 0)
        Me.lblGefahrengruppe.Name = "lblGefahrengruppe"
        Me.lblGefahrengruppe.Text = "Risikoklasse"
        '
        'lblAnzahlPersonen
        '
        Me.lblAnzahlPersonen.Location = New System.Drawing.Point(560, 0)
        Me.lblAnzahlPersonen.Name = "lblAnzahlPersonen"
        Me.lblAnzahlPersonen.Text = "Personen"
        '
        'txtLfdNr
        '
        Me.txtLfdNr.Location = New System.Drawing.Point(0, 17)
        Me.txtLfdNr.Name = "txtLfdNr"
        Me.txtLfdNr.Size = New System.Drawing.Size(35, 24)
        Me.txtLfdNr.TabIndex = 0
        Me.txtLfdNr.IsReadOnly = True
        Me.txtLfdNr.TabStop = False
        '
        'cmbStatus
        '
        Me.cmbStatus.Location = New System.Drawing.Point(40, 17)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(390, 24)
        Me.cmbStatus.TabIndex = 1
        Me.cmbStatus.OnlyListentries = True
        '
        'txtGefahrengruppe
        '
        Me.txtGefahrengruppe.Location = New System.Drawing.Point(440, 17)
        Me.txtGefahrengruppe.Name = "txtGefahrengruppe"
        Me.txtGefahrengruppe.Size = New System.Drawing.Size(110, 24)
        Me.txtGefahrengruppe.TabIndex = 2
        Me.txtGefahrengruppe.IsReadOnly = True
        Me.txtGefahrengruppe.TabStop = False
        '
        'txtAnzahlPersonen
        '
        Me.txtAnzahlPersonen.Location = New System.Drawing.Point(560, 17)
        Me.txtAnzahlPersonen.Name = "txtAnzahlPersonen"
        Me.txtAnzahlPersonen.Size = New System.Drawing.Size(100, 24)
        Me.txtAnzahlPersonen.TabIndex = 3
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(670, 17)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 24)
        Me.cmdDelete.TabIndex = 4
        Me.cmdDelete.Text = "Löschen"
        '
        'ucDetailVerein
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblLfdNr, Me.lblStatus, Me.lblGefahrengruppe, Me.lblAnzahlPersonen, Me.txtLfdNr, Me.cmbStatus, Me.txtGefahrengruppe, Me.txtAnzahlPersonen, Me.cmdDelete})
        Me.Name = "ucDetailVerein"
        Me.Size = New System.Drawing.Size(923, 45)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblLfdNr As Tarifrechner.genLabel
    Friend WithEvents lblStatus As Tarifrechner.genLabel
    Friend WithEvents lblGefahrengruppe As Tarifrechner.genLabel
    Friend WithEvents lblAnzahlPersonen As Tarifrechner.genLabel
    Friend WithEvents txtLfdNr As Tarifrechner.genTextEdit
    Friend WithEvents cmbStatus As Tarifrechner.genComboBox
    Friend WithEvents txtGefahrengruppe As Tarifrechner.genTextEdit
    Friend WithEvents txtAnzahlPersonen As Tarifrechner.genTextEdit
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton

End Class
