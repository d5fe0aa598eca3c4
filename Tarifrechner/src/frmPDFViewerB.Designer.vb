<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDFViewerB
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.objViewer = New GdPicture.GdViewer
        Me.SuspendLayout()
        '
        'objViewer
        '
        Me.objViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objViewer.Location = New System.Drawing.Point(0, 0)
        Me.objViewer.Name = "objViewer"
        Me.objViewer.Size = New System.Drawing.Size(784, 562)
        Me.objViewer.TabIndex = 0
        '
        'frmPDFViewerB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.objViewer)
        Me.Name = "frmPDFViewerB"
        Me.Text = "PDF"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents objViewer As GdPicture.GdViewer
End Class
