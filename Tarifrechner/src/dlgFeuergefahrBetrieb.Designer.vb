<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgFeuergefahrBetrieb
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
        Me.lblBetriebsart = New Tarifrechner.genLabel
        Me.cmbBetriebsart = New Tarifrechner.genComboBox
        Me.lblAnteil50Prozent = New Tarifrechner.genLabel
        Me.optAnteil50Prozent = New DevExpress.XtraEditors.RadioGroup
        Me.lblTrennwand = New Tarifrechner.genLabel
        Me.optTrennwand = New DevExpress.XtraEditors.RadioGroup
        Me.lblZuschlag = New Tarifrechner.genLabel
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'lblBetriebsart
        '
        Me.lblBetriebsart.Location = New System.Drawing.Point(16, 20)
        Me.lblBetriebsart.Name = "lblBetriebsart"
        Me.lblBetriebsart.Text = "Betriebsart"
        '
        'cmbBetriebsart
        '
        Me.cmbBetriebsart.Location = New System.Drawing.Point(230, 16)
        Me.cmbBetriebsart.Name = "cmbBetriebsart"
        Me.cmbBetriebsart.Size = New System.Drawing.Size(320, 22)
        Me.cmbBetriebsart.TabIndex = 0
        '
        'lblAnteil50Prozent
        '
        Me.lblAnteil50Prozent.Location = New System.Drawing.Point(16, 58)
        Me.lblAnteil50Prozent.Name = "lblAnteil50Prozent"
        Me.lblAnteil50Prozent.Text = "Anteil am Gebäude über 50 %?"
        '
        'optAnteil50Prozent
        '
        Me.optAnteil50Prozent.Location = New System.Drawing.Point(230, 52)
        Me.optAnteil50Prozent.Name = "optAnteil50Prozent"
        Me.optAnteil50Prozent.Properties.Columns = 2
        Me.optAnteil50Prozent.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Nein")})
        Me.optAnteil50Prozent.Size = New System.Drawing.Size(160, 28)
        Me.optAnteil50Prozent.TabIndex = 1
        '
        'lblTrennwand
        '
        Me.lblTrennwand.Location = New System.Drawing.Point(16, 96)
        Me.lblTrennwand.Name = "lblTrennwand"
        Me.lblTrennwand.Text = "Feuerbeständige Trennwand?"
        '
        'optTrennwand
        '
        Me.optTrennwand.Location = New System.Drawing.Point(230, 90)
        Me.optTrennwand.Name = "optTrennwand"
        Me.optTrennwand.Properties.Columns = 2
        Me.optTrennwand.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Nein")})
        Me.optTrennwand.Size = New System.Drawing.Size(160, 28)
        Me.optTrennwand.TabIndex = 2
        '
        'lblZuschlag
        '
        Me.lblZuschlag.Location = New System.Drawing.Point(16, 134)
        Me.lblZuschlag.Name = "lblZuschlag"
        Me.lblZuschlag.Text = ""
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(372, 168)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 26)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(466, 168)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(84, 26)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Abbrechen"
        '
        'dlgFeuergefahrBetrieb
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(568, 208)
        Me.Controls.Add(Me.lblBetriebsart)
        Me.Controls.Add(Me.cmbBetriebsart)
        Me.Controls.Add(Me.lblAnteil50Prozent)
        Me.Controls.Add(Me.optAnteil50Prozent)
        Me.Controls.Add(Me.lblTrennwand)
        Me.Controls.Add(Me.optTrennwand)
        Me.Controls.Add(Me.lblZuschlag)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgFeuergefahrBetrieb"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Feuergefährlicher Betrieb"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblBetriebsart As Tarifrechner.genLabel
    Friend WithEvents cmbBetriebsart As Tarifrechner.genComboBox
    Friend WithEvents lblAnteil50Prozent As Tarifrechner.genLabel
    Friend WithEvents optAnteil50Prozent As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblTrennwand As Tarifrechner.genLabel
    Friend WithEvents optTrennwand As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblZuschlag As Tarifrechner.genLabel
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
End Class
