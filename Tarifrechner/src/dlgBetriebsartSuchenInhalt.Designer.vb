<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgBetriebsartSuchenInhalt
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.lblSuche = New Tarifrechner.genLabel
        Me.txtSuche = New Tarifrechner.genTextEdit
        Me.lstBetriebsarten = New System.Windows.Forms.ListBox
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'lblSuche
        '
        Me.lblSuche.Location = New System.Drawing.Point(16, 18)
        Me.lblSuche.Name = "lblSuche"
        Me.lblSuche.Size = New System.Drawing.Size(90, 20)
        Me.lblSuche.Text = "Suchbegriff"
        '
        'txtSuche
        '
        Me.txtSuche.Location = New System.Drawing.Point(116, 14)
        Me.txtSuche.Name = "txtSuche"
        Me.txtSuche.Size = New System.Drawing.Size(340, 22)
        Me.txtSuche.TabIndex = 0
        '
        'lstBetriebsarten
        '
        Me.lstBetriebsarten.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lstBetriebsarten.IntegralHeight = False
        Me.lstBetriebsarten.Location = New System.Drawing.Point(16, 48)
        Me.lstBetriebsarten.Name = "lstBetriebsarten"
        Me.lstBetriebsarten.Size = New System.Drawing.Size(440, 280)
        Me.lstBetriebsarten.TabIndex = 1
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(278, 340)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 26)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(372, 340)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(84, 26)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Abbrechen"
        '
        'dlgBetriebsartSuchenInhalt
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(472, 380)
        Me.Controls.Add(Me.lblSuche)
        Me.Controls.Add(Me.txtSuche)
        Me.Controls.Add(Me.lstBetriebsarten)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgBetriebsartSuchenInhalt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Betriebsart suchen"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblSuche As Tarifrechner.genLabel
    Friend WithEvents txtSuche As Tarifrechner.genTextEdit
    Friend WithEvents lstBetriebsarten As System.Windows.Forms.ListBox
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
End Class
