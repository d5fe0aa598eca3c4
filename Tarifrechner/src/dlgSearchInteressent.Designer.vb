<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSearchInteressent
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
        Me.lblSuche = New DevExpress.XtraEditors.LabelControl
        Me.txtSuche = New DevExpress.XtraEditors.TextEdit
        Me.grdInteressenten = New DevExpress.XtraGrid.GridControl
        Me.gvInteressenten = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'lblSuche
        '
        Me.lblSuche.Location = New System.Drawing.Point(16, 18)
        Me.lblSuche.Name = "lblSuche"
        Me.lblSuche.Size = New System.Drawing.Size(100, 17)
        Me.lblSuche.Text = "Suchbegriff"
        '
        'txtSuche
        '
        Me.txtSuche.Location = New System.Drawing.Point(120, 14)
        Me.txtSuche.Name = "txtSuche"
        Me.txtSuche.Size = New System.Drawing.Size(300, 24)
        Me.txtSuche.TabIndex = 0
        '
        'grdInteressenten
        '
        Me.grdInteressenten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdInteressenten.Location = New System.Drawing.Point(16, 48)
        Me.grdInteressenten.MainView = Me.gvInteressenten
        Me.grdInteressenten.Name = "grdInteressenten"
        Me.grdInteressenten.Size = New System.Drawing.Size(728, 330)
        Me.grdInteressenten.TabIndex = 1
        '
        'gvInteressenten
        '
        Me.gvInteressenten.Name = "gvInteressenten"
        Me.gvInteressenten.OptionsBehavior.Editable = False
        Me.gvInteressenten.OptionsView.ShowGroupPanel = False
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(544, 390)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(96, 28)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "Übernehmen"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(648, 390)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(96, 28)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Abbrechen"
        '
        'dlgSearchInteressent
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(760, 430)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grdInteressenten)
        Me.Controls.Add(Me.txtSuche)
        Me.Controls.Add(Me.lblSuche)
        Me.MinimizeBox = False
        Me.Name = "dlgSearchInteressent"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Interessent suchen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSuche As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSuche As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdInteressenten As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInteressenten As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
End Class
