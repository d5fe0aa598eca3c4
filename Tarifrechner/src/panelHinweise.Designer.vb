<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panelHinweise
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHinweise = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblHinweise
        '
        Me.lblHinweise.AutoSize = True
        Me.lblHinweise.Location = New System.Drawing.Point(12, 12)
        Me.lblHinweise.MaximumSize = New System.Drawing.Size(900, 0)
        Me.lblHinweise.Name = "lblHinweise"
        '
        'panelHinweise
        '
        Me.Controls.Add(Me.lblHinweise)
        Me.Name = "panelHinweise"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 12, 12)
        Me.Size = New System.Drawing.Size(940, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblHinweise As System.Windows.Forms.Label
End Class
