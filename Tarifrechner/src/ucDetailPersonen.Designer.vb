<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDetailPersonen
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
        Me.txtLfdNr = New Tarifrechner.genTextEdit()
        Me.txtVorname = New Tarifrechner.genTextEdit()
        Me.txtNachname = New Tarifrechner.genTextEdit()
        Me.lblGeburtsdatum = New Tarifrechner.genLabel()
        Me.dtmGeburtsdatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblFrage1 = New Tarifrechner.genLabel()
        Me.optFrage1 = New Tarifrechner.genOptionBox()
        Me.txtKrankheiten = New Tarifrechner.genTextEdit()
        Me.lblFrage2 = New Tarifrechner.genLabel()
        Me.optFrage2 = New Tarifrechner.genOptionBox()
        Me.txtAnzahlUnfälle = New Tarifrechner.genTextEdit()
        Me.txtJahrUnfall = New Tarifrechner.genTextEdit()
        Me.txtUnfall = New Tarifrechner.genTextEdit()
        Me.lblFrage3 = New Tarifrechner.genLabel()
        Me.optFrage3 = New Tarifrechner.genOptionBox()
        Me.txtSehstärke = New Tarifrechner.genTextEdit()
        Me.lblBezugsberechtigter = New Tarifrechner.genLabel()
        Me.optBezugsberechtigter = New Tarifrechner.genOptionBox()
        Me.txtBezugsberechtigterVorname = New Tarifrechner.genTextEdit()
        Me.txtBezugsberechtigterName = New Tarifrechner.genTextEdit()
        Me.SuspendLayout()
        '
        'txtLfdNr
        '
        Me.txtLfdNr.Location = New System.Drawing.Point(0, 2)
        Me.txtLfdNr.Name = "txtLfdNr"
        Me.txtLfdNr.Size = New System.Drawing.Size(35, 24)
        Me.txtLfdNr.TabIndex = 0
        Me.txtLfdNr.IsReadOnly = True
        Me.txtLfdNr.TabStop = False
        '
        'txtVorname
        '
        Me.txtVorname.Location = New System.Drawing.Point(40, 2)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(180, 24)
        Me.txtVorname.TabIndex = 1
        Me.txtVorname.Properties.NullText = "Vorname"
        '
        'txtNachname
        '
        Me.txtNachname.Location = New System.Drawing.Point(225, 2)
        Me.txtNachname.Name = "txtNachname"
        Me.txtNachname.Size = New System.Drawing.Size(180, 24)
        Me.txtNachname.TabIndex = 2
        Me.txtNachname.Properties.NullText = "Nachname"
        '
        'lblGeburtsdatum
        '
        Me.lblGeburtsdatum.Location = New System.Drawing.Point(415, 6)
        Me.lblGeburtsdatum.Name = "lblGeburtsdatum"
        Me.lblGeburtsdatum.Text = "geb. am"
        '
        'dtmGeburtsdatum
        '
        Me.dtmGeburtsdatum.Location = New System.Drawing.Point(480, 2)
        Me.dtmGeburtsdatum.Name = "dtmGeburtsdatum"
        Me.dtmGeburtsdatum.Size = New System.Drawing.Size(120, 24)
        Me.dtmGeburtsdatum.TabIndex = 3
        '
        'lblFrage1
        '
        Me.lblFrage1.Location = New System.Drawing.Point(40, 36)
        Me.lblFrage1.Name = "lblFrage1"
        Me.lblFrage1.Text = "Erhebliche Krankheiten oder Gebrechen?"
        '
        'optFrage1
        '
        Me.optFrage1.Location = New System.Drawing.Point(360, 32)
        Me.optFrage1.Name = "optFrage1"
        Me.optFrage1.Size = New System.Drawing.Size(120, 25)
        Me.optFrage1.TabIndex = 4
        Me.optFrage1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        '
        'txtKrankheiten
        '
        Me.txtKrankheiten.Location = New System.Drawing.Point(490, 32)
        Me.txtKrankheiten.Name = "txtKrankheiten"
        Me.txtKrankheiten.Size = New System.Drawing.Size(420, 24)
        Me.txtKrankheiten.TabIndex = 5
        Me.txtKrankheiten.Properties.NullText = "welche?"
        '
        'lblFrage2
        '
        Me.lblFrage2.Location = New System.Drawing.Point(40, 66)
        Me.lblFrage2.Name = "lblFrage2"
        Me.lblFrage2.Text = "Unfallverletzungen in den letzten 5 Jahren?"
        '
        'optFrage2
        '
        Me.optFrage2.Location = New System.Drawing.Point(360, 62)
        Me.optFrage2.Name = "optFrage2"
        Me.optFrage2.Size = New System.Drawing.Size(120, 25)
        Me.optFrage2.TabIndex = 6
        Me.optFrage2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        '
        'txtAnzahlUnfälle
        '
        Me.txtAnzahlUnfälle.Location = New System.Drawing.Point(490, 62)
        Me.txtAnzahlUnfälle.Name = "txtAnzahlUnfälle"
        Me.txtAnzahlUnfälle.Size = New System.Drawing.Size(60, 24)
        Me.txtAnzahlUnfälle.TabIndex = 7
        Me.txtAnzahlUnfälle.Properties.NullText = "Anzahl"
        '
        'txtJahrUnfall
        '
        Me.txtJahrUnfall.Location = New System.Drawing.Point(555, 62)
        Me.txtJahrUnfall.Name = "txtJahrUnfall"
        Me.txtJahrUnfall.Size = New System.Drawing.Size(70, 24)
        Me.txtJahrUnfall.TabIndex = 8
        Me.txtJahrUnfall.Properties.NullText = "Jahr"
        '
        'txtUnfall
        '
        Me.txtUnfall.Location = New System.Drawing.Point(630, 62)
        Me.txtUnfall.Name = "txtUnfall"
        Me.txtUnfall.Size = New System.Drawing.Size(280, 24)
        Me.txtUnfall.TabIndex = 9
        Me.txtUnfall.Properties.NullText = "Art und Umfang"
        '
        'lblFrage3
        '
        Me.lblFrage3.Location = New System.Drawing.Point(40, 96)
        Me.lblFrage3.Name = "lblFrage3"
        Me.lblFrage3.Text = "Kurzsichtigkeit ab -8 Dioptrien?"
        '
        'optFrage3
        '
        Me.optFrage3.Location = New System.Drawing.Point(360, 92)
        Me.optFrage3.Name = "optFrage3"
        Me.optFrage3.Size = New System.Drawing.Size(120, 25)
        Me.optFrage3.TabIndex = 10
        Me.optFrage3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        '
        'txtSehstärke
        '
        Me.txtSehstärke.Location = New System.Drawing.Point(490, 92)
        Me.txtSehstärke.Name = "txtSehstärke"
        Me.txtSehstärke.Size = New System.Drawing.Size(100, 24)
        Me.txtSehstärke.TabIndex = 11
        Me.txtSehstärke.Properties.NullText = "Dioptrien"
        '
        'lblBezugsberechtigter
        '
        Me.lblBezugsberechtigter.Location = New System.Drawing.Point(40, 126)
        Me.lblBezugsberechtigter.Name = "lblBezugsberechtigter"
        Me.lblBezugsberechtigter.Text = "Bezugsberechtigt im Todesfall"
        '
        'optBezugsberechtigter
        '
        Me.optBezugsberechtigter.Location = New System.Drawing.Point(360, 122)
        Me.optBezugsberechtigter.Name = "optBezugsberechtigter"
        Me.optBezugsberechtigter.Size = New System.Drawing.Size(250, 25)
        Me.optBezugsberechtigter.TabIndex = 12
        Me.optBezugsberechtigter.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "gesetzliche Erben"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "namentlich")})
        '
        'txtBezugsberechtigterVorname
        '
        Me.txtBezugsberechtigterVorname.Location = New System.Drawing.Point(620, 122)
        Me.txtBezugsberechtigterVorname.Name = "txtBezugsberechtigterVorname"
        Me.txtBezugsberechtigterVorname.Size = New System.Drawing.Size(140, 24)
        Me.txtBezugsberechtigterVorname.TabIndex = 13
        Me.txtBezugsberechtigterVorname.Properties.NullText = "Vorname"
        Me.txtBezugsberechtigterVorname.Enabled = False
        '
        'txtBezugsberechtigterName
        '
        Me.txtBezugsberechtigterName.Location = New System.Drawing.Point(765, 122)
        Me.txtBezugsberechtigterName.Name = "txtBezugsberechtigterName"
        Me.txtBezugsberechtigterName.Size = New System.Drawing.Size(145, 24)
        Me.txtBezugsberechtigterName.TabIndex = 14
        Me.txtBezugsberechtigterName.Properties.NullText = "Name"
        Me.txtBezugsberechtigterName.Enabled = False
        '
        'ucDetailPersonen
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtLfdNr, Me.txtVorname, Me.txtNachname, Me.lblGeburtsdatum, Me.dtmGeburtsdatum, Me.lblFrage1, Me.optFrage1, Me.txtKrankheiten, Me.lblFrage2, Me.optFrage2, Me.txtAnzahlUnfälle, Me.txtJahrUnfall, Me.txtUnfall, Me.lblFrage3, Me.optFrage3, Me.txtSehstärke, Me.lblBezugsberechtigter, Me.optBezugsberechtigter, Me.txtBezugsberechtigterVorname, Me.txtBezugsberechtigterName})
        Me.Name = "ucDetailPersonen"
        Me.Size = New System.Drawing.Size(920, 154)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents txtLfdNr As Tarifrechner.genTextEdit
    Friend WithEvents txtVorname As Tarifrechner.genTextEdit
    Friend WithEvents txtNachname As Tarifrechner.genTextEdit
    Friend WithEvents lblGeburtsdatum As Tarifrechner.genLabel
    Friend WithEvents dtmGeburtsdatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFrage1 As Tarifrechner.genLabel
    Friend WithEvents optFrage1 As Tarifrechner.genOptionBox
    Friend WithEvents txtKrankheiten As Tarifrechner.genTextEdit
    Friend WithEvents lblFrage2 As Tarifrechner.genLabel
    Friend WithEvents optFrage2 As Tarifrechner.genOptionBox
    Friend WithEvents txtAnzahlUnfälle As Tarifrechner.genTextEdit
    Friend WithEvents txtJahrUnfall As Tarifrechner.genTextEdit
    Friend WithEvents txtUnfall As Tarifrechner.genTextEdit
    Friend WithEvents lblFrage3 As Tarifrechner.genLabel
    Friend WithEvents optFrage3 As Tarifrechner.genOptionBox
    Friend WithEvents txtSehstärke As Tarifrechner.genTextEdit
    Friend WithEvents lblBezugsberechtigter As Tarifrechner.genLabel
    Friend WithEvents optBezugsberechtigter As Tarifrechner.genOptionBox
    Friend WithEvents txtBezugsberechtigterVorname As Tarifrechner.genTextEdit
    Friend WithEvents txtBezugsberechtigterName As Tarifrechner.genTextEdit

End Class
