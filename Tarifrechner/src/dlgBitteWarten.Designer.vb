<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgBitteWarten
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
        Me.lblTitel = New DevExpress.XtraEditors.LabelControl
        Me.hinweis = New DevExpress.XtraEditors.LabelControl
        Me.SuspendLayout()
        '
        'lblTitel
        '
        Me.lblTitel.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitel.Location = New System.Drawing.Point(20, 18)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(280, 17)
        Me.lblTitel.TabIndex = 0
        Me.lblTitel.Text = "Bitte warten ..."
        '
        'hinweis
        '
        Me.hinweis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.hinweis.Location = New System.Drawing.Point(20, 46)
        Me.hinweis.Name = "hinweis"
        Me.hinweis.Size = New System.Drawing.Size(300, 34)
        Me.hinweis.TabIndex = 1
        Me.hinweis.Text = "Die Daten werden verarbeitet."
        '
        'dlgBitteWarten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 96)
        Me.ControlBox = False
        Me.Controls.Add(Me.hinweis)
        Me.Controls.Add(Me.lblTitel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgBitteWarten"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = APPL_TITLE
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hinweis As DevExpress.XtraEditors.LabelControl
End Class
