<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVorversicherungenVorschaeden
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

    Friend WithEvents grpVorschaeden As genGroupBox
    Friend WithEvents grpVorversicherungen As genGroupBox
    Friend WithEvents lblVorversicherung As genLabel
    Friend WithEvents optVorversicherung As genOptionBox
    Friend WithEvents lblVorversicherungSparte As genLabel
    Friend WithEvents lblVorversicherungGesellschaft As genLabel
    Friend WithEvents lblVorversicherungVersNr As genLabel
    Friend WithEvents lblVorversicherungAblauf As genLabel
    Friend WithEvents cmbVorversicherungSparte1 As genComboBox
    Friend WithEvents txtVorversicherungGesellschaft1 As genTextEdit
    Friend WithEvents txtVorversicherungVersNr1 As genTextEdit
    Friend WithEvents txtVorversicherungAblauf1 As genTextEdit
    Friend WithEvents cmbVorversicherungSparte2 As genComboBox
    Friend WithEvents txtVorversicherungGesellschaft2 As genTextEdit
    Friend WithEvents txtVorversicherungVersNr2 As genTextEdit
    Friend WithEvents txtVorversicherungAblauf2 As genTextEdit
    Friend WithEvents lblVorschaeden As genLabel
    Friend WithEvents optVorschaeden As genOptionBox
    Friend WithEvents lblVorschadenSparte As genLabel
    Friend WithEvents lblVorschadenGesellschaft As genLabel
    Friend WithEvents lblVorschadenVersNr As genLabel
    Friend WithEvents lblVorschadenSchadentag As genLabel
    Friend WithEvents lblVorschadenSchadenhoehe As genLabel
    Friend WithEvents lblVorschadenUnterbrechung As genLabel
    Friend WithEvents cmbVorschadenSparte1 As genComboBox
    Friend WithEvents txtVorschadenGesellschaft1 As genTextEdit
    Friend WithEvents txtVorschadenVersNr1 As genTextEdit
    Friend WithEvents txtVorschadenSchadentag1 As genTextEdit
    Friend WithEvents curVorschadenSchadenhoehe1 As genNumericEdit
    Friend WithEvents txtVorschadenUnterbrechung1 As genTextEdit
    Friend WithEvents cmbVorschadenSparte2 As genComboBox
    Friend WithEvents txtVorschadenGesellschaft2 As genTextEdit
    Friend WithEvents txtVorschadenVersNr2 As genTextEdit
    Friend WithEvents txtVorschadenSchadentag2 As genTextEdit
    Friend WithEvents curVorschadenSchadenhoehe2 As genNumericEdit
    Friend WithEvents txtVorschadenUnterbrechung2 As genTextEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpVorschaeden = New genGroupBox
        Me.grpVorversicherungen = New genGroupBox
        Me.lblVorversicherung = New genLabel
        Me.optVorversicherung = New genOptionBox
        Me.lblVorversicherungSparte = New genLabel
        Me.lblVorversicherungGesellschaft = New genLabel
        Me.lblVorversicherungVersNr = New genLabel
        Me.lblVorversicherungAblauf = New genLabel
        Me.cmbVorversicherungSparte1 = New genComboBox
        Me.txtVorversicherungGesellschaft1 = New genTextEdit
        Me.txtVorversicherungVersNr1 = New genTextEdit
        Me.txtVorversicherungAblauf1 = New genTextEdit
        Me.cmbVorversicherungSparte2 = New genComboBox
        Me.txtVorversicherungGesellschaft2 = New genTextEdit
        Me.txtVorversicherungVersNr2 = New genTextEdit
        Me.txtVorversicherungAblauf2 = New genTextEdit
        Me.lblVorschaeden = New genLabel
        Me.optVorschaeden = New genOptionBox
        Me.lblVorschadenSparte = New genLabel
        Me.lblVorschadenGesellschaft = New genLabel
        Me.lblVorschadenVersNr = New genLabel
        Me.lblVorschadenSchadentag = New genLabel
        Me.lblVorschadenSchadenhoehe = New genLabel
        Me.lblVorschadenUnterbrechung = New genLabel
        Me.cmbVorschadenSparte1 = New genComboBox
        Me.txtVorschadenGesellschaft1 = New genTextEdit
        Me.txtVorschadenVersNr1 = New genTextEdit
        Me.txtVorschadenSchadentag1 = New genTextEdit
        Me.curVorschadenSchadenhoehe1 = New genNumericEdit
        Me.txtVorschadenUnterbrechung1 = New genTextEdit
        Me.cmbVorschadenSparte2 = New genComboBox
        Me.txtVorschadenGesellschaft2 = New genTextEdit
        Me.txtVorschadenVersNr2 = New genTextEdit
        Me.txtVorschadenSchadentag2 = New genTextEdit
        Me.curVorschadenSchadenhoehe2 = New genNumericEdit
        Me.txtVorschadenUnterbrechung2 = New genTextEdit
        Me.grpVorversicherungen.SuspendLayout()
        Me.grpVorschaeden.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpVorversicherungen
        '
        Me.grpVorversicherungen.Controls.Add(Me.lblVorversicherung)
        Me.grpVorversicherungen.Controls.Add(Me.optVorversicherung)
        Me.grpVorversicherungen.Controls.Add(Me.lblVorversicherungSparte)
        Me.grpVorversicherungen.Controls.Add(Me.lblVorversicherungGesellschaft)
        Me.grpVorversicherungen.Controls.Add(Me.lblVorversicherungVersNr)
        Me.grpVorversicherungen.Controls.Add(Me.lblVorversicherungAblauf)
        Me.grpVorversicherungen.Controls.Add(Me.cmbVorversicherungSparte1)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungGesellschaft1)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungVersNr1)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungAblauf1)
        Me.grpVorversicherungen.Controls.Add(Me.cmbVorversicherungSparte2)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungGesellschaft2)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungVersNr2)
        Me.grpVorversicherungen.Controls.Add(Me.txtVorversicherungAblauf2)
        Me.grpVorversicherungen.FireScrollEventOnMouseWheel = True
        Me.grpVorversicherungen.Location = New System.Drawing.Point(0, 0)
        Me.grpVorversicherungen.Name = "grpVorversicherungen"
        Me.grpVorversicherungen.Size = New System.Drawing.Size(940, 155)
        Me.grpVorversicherungen.TabIndex = 0
        Me.grpVorversicherungen.Text = "Vorversicherungen"
        '
        'grpVorschaeden
        '
        Me.grpVorschaeden.Controls.Add(Me.lblVorschaeden)
        Me.grpVorschaeden.Controls.Add(Me.optVorschaeden)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenSparte)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenGesellschaft)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenVersNr)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenSchadentag)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenSchadenhoehe)
        Me.grpVorschaeden.Controls.Add(Me.lblVorschadenUnterbrechung)
        Me.grpVorschaeden.Controls.Add(Me.cmbVorschadenSparte1)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenGesellschaft1)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenVersNr1)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenSchadentag1)
        Me.grpVorschaeden.Controls.Add(Me.curVorschadenSchadenhoehe1)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenUnterbrechung1)
        Me.grpVorschaeden.Controls.Add(Me.cmbVorschadenSparte2)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenGesellschaft2)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenVersNr2)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenSchadentag2)
        Me.grpVorschaeden.Controls.Add(Me.curVorschadenSchadenhoehe2)
        Me.grpVorschaeden.Controls.Add(Me.txtVorschadenUnterbrechung2)
        Me.grpVorschaeden.FireScrollEventOnMouseWheel = True
        Me.grpVorschaeden.Location = New System.Drawing.Point(0, 165)
        Me.grpVorschaeden.Name = "grpVorschaeden"
        Me.grpVorschaeden.Size = New System.Drawing.Size(940, 155)
        Me.grpVorschaeden.TabIndex = 1
        Me.grpVorschaeden.Text = "Vorschäden"
        '
        'lblVorversicherung
        '
        Me.lblVorversicherung.Location = New System.Drawing.Point(10, 33)
        Me.lblVorversicherung.Name = "lblVorversicherung"
        Me.lblVorversicherung.Size = New System.Drawing.Size(600, 14)
        Me.lblVorversicherung.Text = "Bestehen oder bestanden für die zu versichernden Risiken bereits Versicherungen?"
        '
        'optVorversicherung
        '
        Me.optVorversicherung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "nein")})
        Me.optVorversicherung.Location = New System.Drawing.Point(620, 28)
        Me.optVorversicherung.Name = "optVorversicherung"
        Me.optVorversicherung.Size = New System.Drawing.Size(100, 25)
        Me.optVorversicherung.TabIndex = 0
        '
        'lblVorversicherungSparte
        '
        Me.lblVorversicherungSparte.Location = New System.Drawing.Point(10, 70)
        Me.lblVorversicherungSparte.Name = "lblVorversicherungSparte"
        Me.lblVorversicherungSparte.Size = New System.Drawing.Size(220, 14)
        Me.lblVorversicherungSparte.Text = "Sparte"
        '
        'lblVorversicherungGesellschaft
        '
        Me.lblVorversicherungGesellschaft.Location = New System.Drawing.Point(240, 70)
        Me.lblVorversicherungGesellschaft.Name = "lblVorversicherungGesellschaft"
        Me.lblVorversicherungGesellschaft.Size = New System.Drawing.Size(300, 14)
        Me.lblVorversicherungGesellschaft.Text = "Gesellschaft"
        '
        'lblVorversicherungVersNr
        '
        Me.lblVorversicherungVersNr.Location = New System.Drawing.Point(550, 70)
        Me.lblVorversicherungVersNr.Name = "lblVorversicherungVersNr"
        Me.lblVorversicherungVersNr.Size = New System.Drawing.Size(180, 14)
        Me.lblVorversicherungVersNr.Text = "Vers.-Nr."
        '
        'lblVorversicherungAblauf
        '
        Me.lblVorversicherungAblauf.Location = New System.Drawing.Point(740, 70)
        Me.lblVorversicherungAblauf.Name = "lblVorversicherungAblauf"
        Me.lblVorversicherungAblauf.Size = New System.Drawing.Size(180, 14)
        Me.lblVorversicherungAblauf.Text = "Ablauf (TT.MM.JJJJ)"
        '
        'cmbVorversicherungSparte1
        '
        Me.cmbVorversicherungSparte1.Enabled = False
        Me.cmbVorversicherungSparte1.Location = New System.Drawing.Point(10, 90)
        Me.cmbVorversicherungSparte1.Name = "cmbVorversicherungSparte1"
        Me.cmbVorversicherungSparte1.Size = New System.Drawing.Size(220, 20)
        Me.cmbVorversicherungSparte1.TabIndex = 1
        '
        'txtVorversicherungGesellschaft1
        '
        Me.txtVorversicherungGesellschaft1.Enabled = False
        Me.txtVorversicherungGesellschaft1.Location = New System.Drawing.Point(240, 90)
        Me.txtVorversicherungGesellschaft1.Name = "txtVorversicherungGesellschaft1"
        Me.txtVorversicherungGesellschaft1.Size = New System.Drawing.Size(300, 20)
        Me.txtVorversicherungGesellschaft1.TabIndex = 2
        '
        'txtVorversicherungVersNr1
        '
        Me.txtVorversicherungVersNr1.Enabled = False
        Me.txtVorversicherungVersNr1.Location = New System.Drawing.Point(550, 90)
        Me.txtVorversicherungVersNr1.Name = "txtVorversicherungVersNr1"
        Me.txtVorversicherungVersNr1.Size = New System.Drawing.Size(180, 20)
        Me.txtVorversicherungVersNr1.TabIndex = 3
        '
        'txtVorversicherungAblauf1
        '
        Me.txtVorversicherungAblauf1.Enabled = False
        Me.txtVorversicherungAblauf1.Location = New System.Drawing.Point(740, 90)
        Me.txtVorversicherungAblauf1.Name = "txtVorversicherungAblauf1"
        Me.txtVorversicherungAblauf1.Size = New System.Drawing.Size(180, 20)
        Me.txtVorversicherungAblauf1.TabIndex = 4
        '
        'cmbVorversicherungSparte2
        '
        Me.cmbVorversicherungSparte2.Enabled = False
        Me.cmbVorversicherungSparte2.Location = New System.Drawing.Point(10, 118)
        Me.cmbVorversicherungSparte2.Name = "cmbVorversicherungSparte2"
        Me.cmbVorversicherungSparte2.Size = New System.Drawing.Size(220, 20)
        Me.cmbVorversicherungSparte2.TabIndex = 5
        '
        'txtVorversicherungGesellschaft2
        '
        Me.txtVorversicherungGesellschaft2.Enabled = False
        Me.txtVorversicherungGesellschaft2.Location = New System.Drawing.Point(240, 118)
        Me.txtVorversicherungGesellschaft2.Name = "txtVorversicherungGesellschaft2"
        Me.txtVorversicherungGesellschaft2.Size = New System.Drawing.Size(300, 20)
        Me.txtVorversicherungGesellschaft2.TabIndex = 6
        '
        'txtVorversicherungVersNr2
        '
        Me.txtVorversicherungVersNr2.Enabled = False
        Me.txtVorversicherungVersNr2.Location = New System.Drawing.Point(550, 118)
        Me.txtVorversicherungVersNr2.Name = "txtVorversicherungVersNr2"
        Me.txtVorversicherungVersNr2.Size = New System.Drawing.Size(180, 20)
        Me.txtVorversicherungVersNr2.TabIndex = 7
        '
        'txtVorversicherungAblauf2
        '
        Me.txtVorversicherungAblauf2.Enabled = False
        Me.txtVorversicherungAblauf2.Location = New System.Drawing.Point(740, 118)
        Me.txtVorversicherungAblauf2.Name = "txtVorversicherungAblauf2"
        Me.txtVorversicherungAblauf2.Size = New System.Drawing.Size(180, 20)
        Me.txtVorversicherungAblauf2.TabIndex = 8
        '
        'lblVorschaeden
        '
        Me.lblVorschaeden.Location = New System.Drawing.Point(10, 33)
        Me.lblVorschaeden.Name = "lblVorschaeden"
        Me.lblVorschaeden.Size = New System.Drawing.Size(620, 14)
        Me.lblVorschaeden.Text = "Gab es in den letzten 5 Jahren Vorschäden an den zu versichernden Risiken?"
        '
        'optVorschaeden
        '
        Me.optVorschaeden.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "nein")})
        Me.optVorschaeden.Location = New System.Drawing.Point(620, 28)
        Me.optVorschaeden.Name = "optVorschaeden"
        Me.optVorschaeden.Size = New System.Drawing.Size(100, 25)
        Me.optVorschaeden.TabIndex = 0
        '
        'lblVorschadenSparte
        '
        Me.lblVorschadenSparte.Location = New System.Drawing.Point(10, 70)
        Me.lblVorschadenSparte.Name = "lblVorschadenSparte"
        Me.lblVorschadenSparte.Size = New System.Drawing.Size(150, 14)
        Me.lblVorschadenSparte.Text = "Sparte"
        '
        'lblVorschadenGesellschaft
        '
        Me.lblVorschadenGesellschaft.Location = New System.Drawing.Point(170, 70)
        Me.lblVorschadenGesellschaft.Name = "lblVorschadenGesellschaft"
        Me.lblVorschadenGesellschaft.Size = New System.Drawing.Size(200, 14)
        Me.lblVorschadenGesellschaft.Text = "Gesellschaft"
        '
        'lblVorschadenVersNr
        '
        Me.lblVorschadenVersNr.Location = New System.Drawing.Point(380, 70)
        Me.lblVorschadenVersNr.Name = "lblVorschadenVersNr"
        Me.lblVorschadenVersNr.Size = New System.Drawing.Size(130, 14)
        Me.lblVorschadenVersNr.Text = "Vers.-Nr."
        '
        'lblVorschadenSchadentag
        '
        Me.lblVorschadenSchadentag.Location = New System.Drawing.Point(520, 70)
        Me.lblVorschadenSchadentag.Name = "lblVorschadenSchadentag"
        Me.lblVorschadenSchadentag.Size = New System.Drawing.Size(100, 14)
        Me.lblVorschadenSchadentag.Text = "Schadentag"
        '
        'lblVorschadenSchadenhoehe
        '
        Me.lblVorschadenSchadenhoehe.Location = New System.Drawing.Point(630, 70)
        Me.lblVorschadenSchadenhoehe.Name = "lblVorschadenSchadenhoehe"
        Me.lblVorschadenSchadenhoehe.Size = New System.Drawing.Size(120, 14)
        Me.lblVorschadenSchadenhoehe.Text = "Schadenhöhe"
        '
        'lblVorschadenUnterbrechung
        '
        Me.lblVorschadenUnterbrechung.Location = New System.Drawing.Point(760, 70)
        Me.lblVorschadenUnterbrechung.Name = "lblVorschadenUnterbrechung"
        Me.lblVorschadenUnterbrechung.Size = New System.Drawing.Size(160, 14)
        Me.lblVorschadenUnterbrechung.Text = "Unterbrechung"
        '
        'cmbVorschadenSparte1
        '
        Me.cmbVorschadenSparte1.Enabled = False
        Me.cmbVorschadenSparte1.Location = New System.Drawing.Point(10, 90)
        Me.cmbVorschadenSparte1.Name = "cmbVorschadenSparte1"
        Me.cmbVorschadenSparte1.Size = New System.Drawing.Size(150, 20)
        Me.cmbVorschadenSparte1.TabIndex = 1
        '
        'txtVorschadenGesellschaft1
        '
        Me.txtVorschadenGesellschaft1.Enabled = False
        Me.txtVorschadenGesellschaft1.Location = New System.Drawing.Point(170, 90)
        Me.txtVorschadenGesellschaft1.Name = "txtVorschadenGesellschaft1"
        Me.txtVorschadenGesellschaft1.Size = New System.Drawing.Size(200, 20)
        Me.txtVorschadenGesellschaft1.TabIndex = 2
        '
        'txtVorschadenVersNr1
        '
        Me.txtVorschadenVersNr1.Enabled = False
        Me.txtVorschadenVersNr1.Location = New System.Drawing.Point(380, 90)
        Me.txtVorschadenVersNr1.Name = "txtVorschadenVersNr1"
        Me.txtVorschadenVersNr1.Size = New System.Drawing.Size(130, 20)
        Me.txtVorschadenVersNr1.TabIndex = 3
        '
        'txtVorschadenSchadentag1
        '
        Me.txtVorschadenSchadentag1.Enabled = False
        Me.txtVorschadenSchadentag1.Location = New System.Drawing.Point(520, 90)
        Me.txtVorschadenSchadentag1.Name = "txtVorschadenSchadentag1"
        Me.txtVorschadenSchadentag1.Size = New System.Drawing.Size(100, 20)
        Me.txtVorschadenSchadentag1.TabIndex = 4
        '
        'curVorschadenSchadenhoehe1
        '
        Me.curVorschadenSchadenhoehe1.Enabled = False
        Me.curVorschadenSchadenhoehe1.NumericFormat = "n2"
        Me.curVorschadenSchadenhoehe1.Location = New System.Drawing.Point(630, 90)
        Me.curVorschadenSchadenhoehe1.Name = "curVorschadenSchadenhoehe1"
        Me.curVorschadenSchadenhoehe1.Size = New System.Drawing.Size(120, 20)
        Me.curVorschadenSchadenhoehe1.TabIndex = 5
        '
        'txtVorschadenUnterbrechung1
        '
        Me.txtVorschadenUnterbrechung1.Enabled = False
        Me.txtVorschadenUnterbrechung1.Location = New System.Drawing.Point(760, 90)
        Me.txtVorschadenUnterbrechung1.Name = "txtVorschadenUnterbrechung1"
        Me.txtVorschadenUnterbrechung1.Size = New System.Drawing.Size(160, 20)
        Me.txtVorschadenUnterbrechung1.TabIndex = 6
        '
        'cmbVorschadenSparte2
        '
        Me.cmbVorschadenSparte2.Enabled = False
        Me.cmbVorschadenSparte2.Location = New System.Drawing.Point(10, 118)
        Me.cmbVorschadenSparte2.Name = "cmbVorschadenSparte2"
        Me.cmbVorschadenSparte2.Size = New System.Drawing.Size(150, 20)
        Me.cmbVorschadenSparte2.TabIndex = 7
        '
        'txtVorschadenGesellschaft2
        '
        Me.txtVorschadenGesellschaft2.Enabled = False
        Me.txtVorschadenGesellschaft2.Location = New System.Drawing.Point(170, 118)
        Me.txtVorschadenGesellschaft2.Name = "txtVorschadenGesellschaft2"
        Me.txtVorschadenGesellschaft2.Size = New System.Drawing.Size(200, 20)
        Me.txtVorschadenGesellschaft2.TabIndex = 8
        '
        'txtVorschadenVersNr2
        '
        Me.txtVorschadenVersNr2.Enabled = False
        Me.txtVorschadenVersNr2.Location = New System.Drawing.Point(380, 118)
        Me.txtVorschadenVersNr2.Name = "txtVorschadenVersNr2"
        Me.txtVorschadenVersNr2.Size = New System.Drawing.Size(130, 20)
        Me.txtVorschadenVersNr2.TabIndex = 9
        '
        'txtVorschadenSchadentag2
        '
        Me.txtVorschadenSchadentag2.Enabled = False
        Me.txtVorschadenSchadentag2.Location = New System.Drawing.Point(520, 118)
        Me.txtVorschadenSchadentag2.Name = "txtVorschadenSchadentag2"
        Me.txtVorschadenSchadentag2.Size = New System.Drawing.Size(100, 20)
        Me.txtVorschadenSchadentag2.TabIndex = 10
        '
        'curVorschadenSchadenhoehe2
        '
        Me.curVorschadenSchadenhoehe2.Enabled = False
        Me.curVorschadenSchadenhoehe2.NumericFormat = "n2"
        Me.curVorschadenSchadenhoehe2.Location = New System.Drawing.Point(630, 118)
        Me.curVorschadenSchadenhoehe2.Name = "curVorschadenSchadenhoehe2"
        Me.curVorschadenSchadenhoehe2.Size = New System.Drawing.Size(120, 20)
        Me.curVorschadenSchadenhoehe2.TabIndex = 11
        '
        'txtVorschadenUnterbrechung2
        '
        Me.txtVorschadenUnterbrechung2.Enabled = False
        Me.txtVorschadenUnterbrechung2.Location = New System.Drawing.Point(760, 118)
        Me.txtVorschadenUnterbrechung2.Name = "txtVorschadenUnterbrechung2"
        Me.txtVorschadenUnterbrechung2.Size = New System.Drawing.Size(160, 20)
        Me.txtVorschadenUnterbrechung2.TabIndex = 12
        '
        'ucVorversicherungenVorschaeden
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.grpVorversicherungen)
        Me.Controls.Add(Me.grpVorschaeden)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "ucVorversicherungenVorschaeden"
        Me.Size = New System.Drawing.Size(945, 325)
        Me.grpVorversicherungen.ResumeLayout(False)
        Me.grpVorschaeden.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
