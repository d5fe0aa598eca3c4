<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgAddPauschaldeklaration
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
        Me.GenLabel1 = New Tarifrechner.genLabel
        Me.GenLabel2 = New Tarifrechner.genLabel
        Me.optKlausel = New DevExpress.XtraEditors.RadioGroup
        Me.lblZiffer = New Tarifrechner.genLabel
        Me.txtZiffer = New Tarifrechner.genTextEdit
        Me.lblKlartext = New Tarifrechner.genLabel
        Me.txtKlartext = New Tarifrechner.genTextEdit
        Me.lblBisAuf = New Tarifrechner.genLabel
        Me.txtBisAuf = New Tarifrechner.genTextEdit
        Me.lblHoechstens = New Tarifrechner.genLabel
        Me.txtHoechstens = New Tarifrechner.genTextEdit
        Me.lblMaxErhoerhung = New Tarifrechner.genLabel
        Me.txtMaxErhoerhung = New Tarifrechner.genTextEdit
        Me.lblBeitragssatz = New Tarifrechner.genLabel
        Me.txtBeitragssatz = New Tarifrechner.genTextEdit
        Me.lblErhoehung = New Tarifrechner.genLabel
        Me.txtErhoehung = New Tarifrechner.genTextEdit
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancel = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'GenLabel1
        '
        Me.GenLabel1.Location = New System.Drawing.Point(16, 20)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Text = "Klausel gilt für"
        '
        'GenLabel2
        '
        Me.GenLabel2.Location = New System.Drawing.Point(180, 20)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Text = "Inhalt"
        Me.GenLabel2.Visible = False
        '
        'optKlausel
        '
        Me.optKlausel.Location = New System.Drawing.Point(180, 14)
        Me.optKlausel.Name = "optKlausel"
        Me.optKlausel.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Inhalt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Betriebsunterbrechung")})
        Me.optKlausel.Size = New System.Drawing.Size(380, 64)
        Me.optKlausel.TabIndex = 0
        Me.Controls.Add(Me.GenLabel1)
        Me.Controls.Add(Me.GenLabel2)
        Me.Controls.Add(Me.optKlausel)
        '
        'lblZiffer
        '
        Me.lblZiffer.Location = New System.Drawing.Point(16, 100)
        Me.lblZiffer.Name = "lblZiffer"
        Me.lblZiffer.Text = "Ziffer"
        '
        'txtZiffer
        '
        Me.txtZiffer.Location = New System.Drawing.Point(180, 96)
        Me.txtZiffer.Name = "txtZiffer"
        Me.txtZiffer.Size = New System.Drawing.Size(160, 22)
        Me.txtZiffer.TabIndex = 1
        Me.Controls.Add(Me.lblZiffer)
        Me.Controls.Add(Me.txtZiffer)
        '
        'lblKlartext
        '
        Me.lblKlartext.Location = New System.Drawing.Point(16, 130)
        Me.lblKlartext.Name = "lblKlartext"
        Me.lblKlartext.Text = "Klartext"
        '
        'txtKlartext
        '
        Me.txtKlartext.Location = New System.Drawing.Point(180, 126)
        Me.txtKlartext.Name = "txtKlartext"
        Me.txtKlartext.Size = New System.Drawing.Size(380, 22)
        Me.txtKlartext.TabIndex = 2
        Me.Controls.Add(Me.lblKlartext)
        Me.Controls.Add(Me.txtKlartext)
        '
        'lblBisAuf
        '
        Me.lblBisAuf.Location = New System.Drawing.Point(16, 160)
        Me.lblBisAuf.Name = "lblBisAuf"
        Me.lblBisAuf.Text = "bis auf (%)"
        '
        'txtBisAuf
        '
        Me.txtBisAuf.Location = New System.Drawing.Point(180, 156)
        Me.txtBisAuf.Name = "txtBisAuf"
        Me.txtBisAuf.Size = New System.Drawing.Size(160, 22)
        Me.txtBisAuf.TabIndex = 3
        Me.Controls.Add(Me.lblBisAuf)
        Me.Controls.Add(Me.txtBisAuf)
        '
        'lblHoechstens
        '
        Me.lblHoechstens.Location = New System.Drawing.Point(16, 190)
        Me.lblHoechstens.Name = "lblHoechstens"
        Me.lblHoechstens.Text = "höchstens"
        '
        'txtHoechstens
        '
        Me.txtHoechstens.Location = New System.Drawing.Point(180, 186)
        Me.txtHoechstens.Name = "txtHoechstens"
        Me.txtHoechstens.Size = New System.Drawing.Size(160, 22)
        Me.txtHoechstens.TabIndex = 4
        Me.Controls.Add(Me.lblHoechstens)
        Me.Controls.Add(Me.txtHoechstens)
        '
        'lblMaxErhoerhung
        '
        Me.lblMaxErhoerhung.Location = New System.Drawing.Point(16, 220)
        Me.lblMaxErhoerhung.Name = "lblMaxErhoerhung"
        Me.lblMaxErhoerhung.Text = "maximale Erhöhung"
        '
        'txtMaxErhoerhung
        '
        Me.txtMaxErhoerhung.Location = New System.Drawing.Point(180, 216)
        Me.txtMaxErhoerhung.Name = "txtMaxErhoerhung"
        Me.txtMaxErhoerhung.Size = New System.Drawing.Size(160, 22)
        Me.txtMaxErhoerhung.TabIndex = 5
        Me.Controls.Add(Me.lblMaxErhoerhung)
        Me.Controls.Add(Me.txtMaxErhoerhung)
        '
        'lblBeitragssatz
        '
        Me.lblBeitragssatz.Location = New System.Drawing.Point(16, 250)
        Me.lblBeitragssatz.Name = "lblBeitragssatz"
        Me.lblBeitragssatz.Text = "Beitragssatz (‰)"
        '
        'txtBeitragssatz
        '
        Me.txtBeitragssatz.Location = New System.Drawing.Point(180, 246)
        Me.txtBeitragssatz.Name = "txtBeitragssatz"
        Me.txtBeitragssatz.Size = New System.Drawing.Size(160, 22)
        Me.txtBeitragssatz.TabIndex = 6
        Me.Controls.Add(Me.lblBeitragssatz)
        Me.Controls.Add(Me.txtBeitragssatz)
        '
        'lblErhoehung
        '
        Me.lblErhoehung.Location = New System.Drawing.Point(16, 280)
        Me.lblErhoehung.Name = "lblErhoehung"
        Me.lblErhoehung.Text = "Erhöhung (EUR)"
        '
        'txtErhoehung
        '
        Me.txtErhoehung.Location = New System.Drawing.Point(180, 276)
        Me.txtErhoehung.Name = "txtErhoehung"
        Me.txtErhoehung.Size = New System.Drawing.Size(160, 22)
        Me.txtErhoehung.TabIndex = 7
        Me.Controls.Add(Me.lblErhoehung)
        Me.Controls.Add(Me.txtErhoehung)
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(382, 316)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 26)
        Me.cmdOK.TabIndex = 20
        Me.cmdOK.Text = "Hinzufügen"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(476, 316)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(84, 26)
        Me.cmdCancel.TabIndex = 21
        Me.cmdCancel.Text = "Abbrechen"
        '
        'dlgAddPauschaldeklaration
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(576, 356)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgAddPauschaldeklaration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Klausel der Pauschaldeklaration hinzufügen"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents optKlausel As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblZiffer As Tarifrechner.genLabel
    Friend WithEvents txtZiffer As Tarifrechner.genTextEdit
    Friend WithEvents lblKlartext As Tarifrechner.genLabel
    Friend WithEvents txtKlartext As Tarifrechner.genTextEdit
    Friend WithEvents lblBisAuf As Tarifrechner.genLabel
    Friend WithEvents txtBisAuf As Tarifrechner.genTextEdit
    Friend WithEvents lblHoechstens As Tarifrechner.genLabel
    Friend WithEvents txtHoechstens As Tarifrechner.genTextEdit
    Friend WithEvents lblMaxErhoerhung As Tarifrechner.genLabel
    Friend WithEvents txtMaxErhoerhung As Tarifrechner.genTextEdit
    Friend WithEvents lblBeitragssatz As Tarifrechner.genLabel
    Friend WithEvents txtBeitragssatz As Tarifrechner.genTextEdit
    Friend WithEvents lblErhoehung As Tarifrechner.genLabel
    Friend WithEvents txtErhoehung As Tarifrechner.genTextEdit
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancel As DevExpress.XtraEditors.SimpleButton
End Class
