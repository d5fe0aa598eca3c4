<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVertrieb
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

    Friend WithEvents grpVermittler As genGroupBox
    Friend WithEvents lblVermittler1 As genLabel
    Friend WithEvents cmbVermittler1 As genComboBox
    Friend WithEvents lblVermittlerNr1 As genLabel
    Friend WithEvents txtVermittlerNr1 As genTextEdit
    Friend WithEvents lblKontakt1 As genLabel
    Friend WithEvents lblPartnerdaten1 As genLabel
    Friend WithEvents txtPartnerdaten1 As genTextEdit
    Friend WithEvents lblVermittler2 As genLabel
    Friend WithEvents cmbVermittler2 As genComboBox
    Friend WithEvents lblVermittlerNr2 As genLabel
    Friend WithEvents txtVermittlerNr2 As genTextEdit
    Friend WithEvents lblPartnerdaten2 As genLabel
    Friend WithEvents txtPartnerdaten2 As genTextEdit
    Friend WithEvents lblTeilungText As genLabel
    Friend WithEvents objTrackBarTeilung As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents lblTeilung As genLabel
    Friend WithEvents grpBetreuung As genGroupBox
    Friend WithEvents lblBetreuer As genLabel
    Friend WithEvents txtBetreuer As genTextEdit
    Friend WithEvents lblBetreuerVD As genLabel
    Friend WithEvents txtBetreuerVD As genTextEdit
    Friend WithEvents lblInkasso As genLabel
    Friend WithEvents txtInkasso As genTextEdit
    Friend WithEvents lblPIF As genLabel
    Friend WithEvents txtPIF As genTextEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpVermittler = New genGroupBox
        Me.lblVermittler1 = New genLabel
        Me.cmbVermittler1 = New genComboBox
        Me.lblVermittlerNr1 = New genLabel
        Me.txtVermittlerNr1 = New genTextEdit
        Me.lblKontakt1 = New genLabel
        Me.lblPartnerdaten1 = New genLabel
        Me.txtPartnerdaten1 = New genTextEdit
        Me.lblVermittler2 = New genLabel
        Me.cmbVermittler2 = New genComboBox
        Me.lblVermittlerNr2 = New genLabel
        Me.txtVermittlerNr2 = New genTextEdit
        Me.lblPartnerdaten2 = New genLabel
        Me.txtPartnerdaten2 = New genTextEdit
        Me.lblTeilungText = New genLabel
        Me.objTrackBarTeilung = New DevExpress.XtraEditors.TrackBarControl
        Me.lblTeilung = New genLabel
        Me.grpBetreuung = New genGroupBox
        Me.lblBetreuer = New genLabel
        Me.txtBetreuer = New genTextEdit
        Me.lblBetreuerVD = New genLabel
        Me.txtBetreuerVD = New genTextEdit
        Me.lblInkasso = New genLabel
        Me.txtInkasso = New genTextEdit
        Me.lblPIF = New genLabel
        Me.txtPIF = New genTextEdit
        Me.grpVermittler.SuspendLayout()
        Me.grpBetreuung.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpVermittler
        '
        Me.grpVermittler.Controls.Add(Me.lblVermittler1)
        Me.grpVermittler.Controls.Add(Me.cmbVermittler1)
        Me.grpVermittler.Controls.Add(Me.lblVermittlerNr1)
        Me.grpVermittler.Controls.Add(Me.txtVermittlerNr1)
        Me.grpVermittler.Controls.Add(Me.lblKontakt1)
        Me.grpVermittler.Controls.Add(Me.lblPartnerdaten1)
        Me.grpVermittler.Controls.Add(Me.txtPartnerdaten1)
        Me.grpVermittler.Controls.Add(Me.lblVermittler2)
        Me.grpVermittler.Controls.Add(Me.cmbVermittler2)
        Me.grpVermittler.Controls.Add(Me.lblVermittlerNr2)
        Me.grpVermittler.Controls.Add(Me.txtVermittlerNr2)
        Me.grpVermittler.Controls.Add(Me.lblPartnerdaten2)
        Me.grpVermittler.Controls.Add(Me.txtPartnerdaten2)
        Me.grpVermittler.Controls.Add(Me.lblTeilungText)
        Me.grpVermittler.Controls.Add(Me.objTrackBarTeilung)
        Me.grpVermittler.Controls.Add(Me.lblTeilung)
        Me.grpVermittler.FireScrollEventOnMouseWheel = True
        Me.grpVermittler.Location = New System.Drawing.Point(0, 0)
        Me.grpVermittler.Name = "grpVermittler"
        Me.grpVermittler.Size = New System.Drawing.Size(940, 215)
        Me.grpVermittler.TabIndex = 0
        Me.grpVermittler.Text = "Vermittler"
        '
        'lblVermittler1
        '
        Me.lblVermittler1.Location = New System.Drawing.Point(10, 33)
        Me.lblVermittler1.Name = "lblVermittler1"
        Me.lblVermittler1.Size = New System.Drawing.Size(180, 14)
        Me.lblVermittler1.Text = "Vermittler 1"
        '
        'cmbVermittler1
        '
        Me.cmbVermittler1.Location = New System.Drawing.Point(200, 30)
        Me.cmbVermittler1.Name = "cmbVermittler1"
        Me.cmbVermittler1.Size = New System.Drawing.Size(300, 20)
        Me.cmbVermittler1.TabIndex = 0
        '
        'lblVermittlerNr1
        '
        Me.lblVermittlerNr1.Location = New System.Drawing.Point(520, 33)
        Me.lblVermittlerNr1.Name = "lblVermittlerNr1"
        Me.lblVermittlerNr1.Size = New System.Drawing.Size(110, 14)
        Me.lblVermittlerNr1.Text = "Vermittler-Nr."
        '
        'txtVermittlerNr1
        '
        Me.txtVermittlerNr1.Location = New System.Drawing.Point(640, 30)
        Me.txtVermittlerNr1.Name = "txtVermittlerNr1"
        Me.txtVermittlerNr1.Size = New System.Drawing.Size(140, 20)
        Me.txtVermittlerNr1.TabIndex = 1
        '
        'lblKontakt1
        '
        Me.lblKontakt1.Location = New System.Drawing.Point(200, 58)
        Me.lblKontakt1.Name = "lblKontakt1"
        Me.lblKontakt1.Size = New System.Drawing.Size(300, 14)
        '
        'lblPartnerdaten1
        '
        Me.lblPartnerdaten1.Location = New System.Drawing.Point(520, 61)
        Me.lblPartnerdaten1.Name = "lblPartnerdaten1"
        Me.lblPartnerdaten1.Size = New System.Drawing.Size(110, 14)
        Me.lblPartnerdaten1.Text = "Partnerdaten"
        '
        'txtPartnerdaten1
        '
        Me.txtPartnerdaten1.Location = New System.Drawing.Point(640, 58)
        Me.txtPartnerdaten1.Name = "txtPartnerdaten1"
        Me.txtPartnerdaten1.Size = New System.Drawing.Size(280, 20)
        Me.txtPartnerdaten1.TabIndex = 2
        '
        'lblVermittler2
        '
        Me.lblVermittler2.Location = New System.Drawing.Point(10, 101)
        Me.lblVermittler2.Name = "lblVermittler2"
        Me.lblVermittler2.Size = New System.Drawing.Size(180, 14)
        Me.lblVermittler2.Text = "Vermittler 2"
        '
        'cmbVermittler2
        '
        Me.cmbVermittler2.Location = New System.Drawing.Point(200, 98)
        Me.cmbVermittler2.Name = "cmbVermittler2"
        Me.cmbVermittler2.Size = New System.Drawing.Size(300, 20)
        Me.cmbVermittler2.TabIndex = 3
        '
        'lblVermittlerNr2
        '
        Me.lblVermittlerNr2.Location = New System.Drawing.Point(520, 101)
        Me.lblVermittlerNr2.Name = "lblVermittlerNr2"
        Me.lblVermittlerNr2.Size = New System.Drawing.Size(110, 14)
        Me.lblVermittlerNr2.Text = "Vermittler-Nr."
        '
        'txtVermittlerNr2
        '
        Me.txtVermittlerNr2.Enabled = False
        Me.txtVermittlerNr2.Location = New System.Drawing.Point(640, 98)
        Me.txtVermittlerNr2.Name = "txtVermittlerNr2"
        Me.txtVermittlerNr2.Size = New System.Drawing.Size(140, 20)
        Me.txtVermittlerNr2.TabIndex = 4
        '
        'lblPartnerdaten2
        '
        Me.lblPartnerdaten2.Location = New System.Drawing.Point(520, 129)
        Me.lblPartnerdaten2.Name = "lblPartnerdaten2"
        Me.lblPartnerdaten2.Size = New System.Drawing.Size(110, 14)
        Me.lblPartnerdaten2.Text = "Partnerdaten"
        '
        'txtPartnerdaten2
        '
        Me.txtPartnerdaten2.Enabled = False
        Me.txtPartnerdaten2.Location = New System.Drawing.Point(640, 126)
        Me.txtPartnerdaten2.Name = "txtPartnerdaten2"
        Me.txtPartnerdaten2.Size = New System.Drawing.Size(280, 20)
        Me.txtPartnerdaten2.TabIndex = 5
        '
        'lblTeilungText
        '
        Me.lblTeilungText.Location = New System.Drawing.Point(10, 163)
        Me.lblTeilungText.Name = "lblTeilungText"
        Me.lblTeilungText.Size = New System.Drawing.Size(180, 14)
        Me.lblTeilungText.Text = "Anteil Vermittler 2"
        '
        'objTrackBarTeilung
        '
        Me.objTrackBarTeilung.Enabled = False
        Me.objTrackBarTeilung.Location = New System.Drawing.Point(200, 156)
        Me.objTrackBarTeilung.Name = "objTrackBarTeilung"
        Me.objTrackBarTeilung.Properties.LargeChange = 10
        Me.objTrackBarTeilung.Properties.Maximum = 100
        Me.objTrackBarTeilung.Properties.SmallChange = 5
        Me.objTrackBarTeilung.Properties.TickFrequency = 10
        Me.objTrackBarTeilung.Size = New System.Drawing.Size(300, 45)
        Me.objTrackBarTeilung.TabIndex = 6
        '
        'lblTeilung
        '
        Me.lblTeilung.Location = New System.Drawing.Point(520, 163)
        Me.lblTeilung.Name = "lblTeilung"
        Me.lblTeilung.Size = New System.Drawing.Size(400, 14)
        Me.lblTeilung.Text = "Vermittler 1: 100 %   Vermittler 2: 0 %"
        '
        'grpBetreuung
        '
        Me.grpBetreuung.Controls.Add(Me.lblBetreuer)
        Me.grpBetreuung.Controls.Add(Me.txtBetreuer)
        Me.grpBetreuung.Controls.Add(Me.lblBetreuerVD)
        Me.grpBetreuung.Controls.Add(Me.txtBetreuerVD)
        Me.grpBetreuung.Controls.Add(Me.lblInkasso)
        Me.grpBetreuung.Controls.Add(Me.txtInkasso)
        Me.grpBetreuung.Controls.Add(Me.lblPIF)
        Me.grpBetreuung.Controls.Add(Me.txtPIF)
        Me.grpBetreuung.FireScrollEventOnMouseWheel = True
        Me.grpBetreuung.Location = New System.Drawing.Point(0, 225)
        Me.grpBetreuung.Name = "grpBetreuung"
        Me.grpBetreuung.Size = New System.Drawing.Size(940, 95)
        Me.grpBetreuung.TabIndex = 1
        Me.grpBetreuung.Text = "Betreuung"
        '
        'lblBetreuer
        '
        Me.lblBetreuer.Location = New System.Drawing.Point(10, 33)
        Me.lblBetreuer.Name = "lblBetreuer"
        Me.lblBetreuer.Size = New System.Drawing.Size(180, 14)
        Me.lblBetreuer.Text = "Betreuer"
        '
        'txtBetreuer
        '
        Me.txtBetreuer.Location = New System.Drawing.Point(200, 30)
        Me.txtBetreuer.Name = "txtBetreuer"
        Me.txtBetreuer.Size = New System.Drawing.Size(300, 20)
        Me.txtBetreuer.TabIndex = 0
        '
        'lblBetreuerVD
        '
        Me.lblBetreuerVD.Location = New System.Drawing.Point(520, 33)
        Me.lblBetreuerVD.Name = "lblBetreuerVD"
        Me.lblBetreuerVD.Size = New System.Drawing.Size(110, 14)
        Me.lblBetreuerVD.Text = "Betreuer VD"
        '
        'txtBetreuerVD
        '
        Me.txtBetreuerVD.Location = New System.Drawing.Point(640, 30)
        Me.txtBetreuerVD.Name = "txtBetreuerVD"
        Me.txtBetreuerVD.Size = New System.Drawing.Size(280, 20)
        Me.txtBetreuerVD.TabIndex = 1
        '
        'lblInkasso
        '
        Me.lblInkasso.Location = New System.Drawing.Point(10, 61)
        Me.lblInkasso.Name = "lblInkasso"
        Me.lblInkasso.Size = New System.Drawing.Size(180, 14)
        Me.lblInkasso.Text = "Inkasso"
        '
        'txtInkasso
        '
        Me.txtInkasso.Location = New System.Drawing.Point(200, 58)
        Me.txtInkasso.Name = "txtInkasso"
        Me.txtInkasso.Size = New System.Drawing.Size(300, 20)
        Me.txtInkasso.TabIndex = 2
        '
        'lblPIF
        '
        Me.lblPIF.Location = New System.Drawing.Point(520, 61)
        Me.lblPIF.Name = "lblPIF"
        Me.lblPIF.Size = New System.Drawing.Size(110, 14)
        Me.lblPIF.Text = "PIF"
        '
        'txtPIF
        '
        Me.txtPIF.Location = New System.Drawing.Point(640, 58)
        Me.txtPIF.Name = "txtPIF"
        Me.txtPIF.Size = New System.Drawing.Size(280, 20)
        Me.txtPIF.TabIndex = 3
        '
        'ucVertrieb
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.grpVermittler)
        Me.Controls.Add(Me.grpBetreuung)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "ucVertrieb"
        Me.Size = New System.Drawing.Size(945, 325)
        Me.grpVermittler.ResumeLayout(False)
        Me.grpBetreuung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
