<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDokumentausgabe2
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
        Me.lblDateiname = New DevExpress.XtraEditors.LabelControl
        Me.txtDateiname = New DevExpress.XtraEditors.TextEdit
        Me.lblAnlagen = New DevExpress.XtraEditors.LabelControl
        Me.lstAnlagen = New System.Windows.Forms.CheckedListBox
        Me.chkSave = New DevExpress.XtraEditors.CheckEdit
        Me.chkPrint = New DevExpress.XtraEditors.CheckEdit
        Me.chkMail = New DevExpress.XtraEditors.CheckEdit
        Me.lblHinweis = New DevExpress.XtraEditors.LabelControl
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'lblDateiname
        '
        Me.lblDateiname.Location = New System.Drawing.Point(16, 18)
        Me.lblDateiname.Name = "lblDateiname"
        Me.lblDateiname.Size = New System.Drawing.Size(120, 17)
        Me.lblDateiname.Text = "Dateiname"
        '
        'txtDateiname
        '
        Me.txtDateiname.Location = New System.Drawing.Point(140, 14)
        Me.txtDateiname.Name = "txtDateiname"
        Me.txtDateiname.Size = New System.Drawing.Size(360, 24)
        Me.txtDateiname.TabIndex = 0
        '
        'lblAnlagen
        '
        Me.lblAnlagen.Location = New System.Drawing.Point(16, 50)
        Me.lblAnlagen.Name = "lblAnlagen"
        Me.lblAnlagen.Size = New System.Drawing.Size(120, 17)
        Me.lblAnlagen.Text = "Anlagen"
        '
        'lstAnlagen
        '
        Me.lstAnlagen.CheckOnClick = True
        Me.lstAnlagen.Location = New System.Drawing.Point(140, 48)
        Me.lstAnlagen.Name = "lstAnlagen"
        Me.lstAnlagen.Size = New System.Drawing.Size(360, 130)
        Me.lstAnlagen.TabIndex = 1
        '
        'chkSave
        '
        Me.chkSave.Location = New System.Drawing.Point(140, 190)
        Me.chkSave.Name = "chkSave"
        Me.chkSave.Properties.Caption = "Speichern"
        Me.chkSave.Size = New System.Drawing.Size(120, 22)
        Me.chkSave.TabIndex = 2
        '
        'chkPrint
        '
        Me.chkPrint.Location = New System.Drawing.Point(260, 190)
        Me.chkPrint.Name = "chkPrint"
        Me.chkPrint.Properties.Caption = "Drucken"
        Me.chkPrint.Size = New System.Drawing.Size(120, 22)
        Me.chkPrint.TabIndex = 3
        '
        'chkMail
        '
        Me.chkMail.Location = New System.Drawing.Point(380, 190)
        Me.chkMail.Name = "chkMail"
        Me.chkMail.Properties.Caption = "E-Mail"
        Me.chkMail.Size = New System.Drawing.Size(120, 22)
        Me.chkMail.TabIndex = 4
        '
        'lblHinweis
        '
        Me.lblHinweis.Location = New System.Drawing.Point(16, 222)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(484, 17)
        Me.lblHinweis.Text = "Ohne Auswahl wird das Dokument in der Vorschau angezeigt."
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(300, 250)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(96, 28)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(404, 250)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(96, 28)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Abbrechen"
        '
        'dlgDokumentausgabe2
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(516, 292)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.chkMail)
        Me.Controls.Add(Me.chkPrint)
        Me.Controls.Add(Me.chkSave)
        Me.Controls.Add(Me.lstAnlagen)
        Me.Controls.Add(Me.lblAnlagen)
        Me.Controls.Add(Me.txtDateiname)
        Me.Controls.Add(Me.lblDateiname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgDokumentausgabe2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dokumentausgabe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDateiname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDateiname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAnlagen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstAnlagen As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkSave As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblHinweis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
End Class
