<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGUVDokumente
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
        Me.lblAnlagen = New Tarifrechner.genLabel()
        Me.lstAnlagen = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'lblAnlagen
        '
        Me.lblAnlagen.Location = New System.Drawing.Point(10, 4)
        Me.lblAnlagen.Name = "lblAnlagen"
        Me.lblAnlagen.Text = "Anlagen zum Dokument"
        '
        'lstAnlagen
        '
        Me.lstAnlagen.CheckOnClick = True
        Me.lstAnlagen.IntegralHeight = False
        Me.lstAnlagen.Location = New System.Drawing.Point(10, 26)
        Me.lstAnlagen.Name = "lstAnlagen"
        Me.lstAnlagen.Size = New System.Drawing.Size(920, 24)
        Me.lstAnlagen.TabIndex = 0
        '
        'ucGUVDokumente
        '
        Me.Controls.Add(Me.lblAnlagen)
        Me.Controls.Add(Me.lstAnlagen)
        Me.Name = "ucGUVDokumente"
        Me.Size = New System.Drawing.Size(952, 54)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblAnlagen As Tarifrechner.genLabel
    Friend WithEvents lstAnlagen As System.Windows.Forms.CheckedListBox

End Class
