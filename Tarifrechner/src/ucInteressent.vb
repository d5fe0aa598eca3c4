' Runs a user control for entering a prospect's personal, company, address and bank data, and for
' choosing a differing contributor and a direct-debit rhythm. Validating handlers check postcode,
' e-mail, phone, IBAN and BIC as the user leaves each field, and ShowValidationError's result
' decides whether focus stays put. Validated name fields and the direct-debit choice raise events
' so the host form can react. The search and capture buttons open modal dialogs and load or adopt
' a record only on OK. The InteressentenVerwaltung switch hides the contributor and debit fields,
' and ResetValues clears every input before SetDefaultValues re-applies the defaults.
Partial Public Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind validating and change handlers to
    ''' these controls.
    ''' </summary>
    Friend WithEvents txtBIC As genTextEdit
    Friend WithEvents cmbFaelligkeit As genComboBox
    Friend WithEvents lblFaelligkeit As genLabel
    Friend WithEvents txtIBAN As genTextEdit
    Friend WithEvents optEinzugsermaechtigung As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBeitragszahler As genLabel
    Friend WithEvents lblEinzugsermaechtigung As genLabel
    Friend WithEvents suffixMail As Tarifrechner.genLabel
    Friend WithEvents suffixMobil As Tarifrechner.genLabel
    Friend WithEvents suffixTelefon As Tarifrechner.genLabel
    Friend WithEvents suffixBIC As Tarifrechner.genLabel
    Friend WithEvents suffixIBAN As Tarifrechner.genLabel
    Friend WithEvents suffixSteuerID As Tarifrechner.genLabel
    Friend WithEvents cmdInteressentSuchen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBeitragszahlerErfassen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbBeitragszahler As Tarifrechner.genComboBox
    Friend WithEvents cmdBeitragszahlerSuchen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents cmbBranche As Tarifrechner.genComboBox
    Friend WithEvents lblBranche As Tarifrechner.genLabel
    Friend WithEvents txtHandelsregistereintrag As Tarifrechner.genTextEdit
    Friend WithEvents lblHandelsregistereintrag As Tarifrechner.genLabel
    Friend WithEvents cmbRechtsform As Tarifrechner.genComboBox
    Friend WithEvents lblRechtsform As Tarifrechner.genLabel
    Friend WithEvents txtFirma2 As Tarifrechner.genTextEdit
    Friend WithEvents lblFirma2 As Tarifrechner.genLabel
    Friend WithEvents txtFirma1 As Tarifrechner.genTextEdit
    Friend WithEvents lblFirma1 As Tarifrechner.genLabel
    Friend WithEvents txtGeschäftsführer As Tarifrechner.genTextEdit
    Friend WithEvents lblGeschäftsführer As Tarifrechner.genLabel

    ''' <summary>
    ''' Raised by RaiseNameChanged without arguments, so listeners must read the current name fields
    ''' themselves.
    ''' </summary>
    Public Event NameChanged As NameChangedEventHandler
    ''' <summary>
    ''' Runs on Validated, after a field's Validating check passed, and fires on every leave even if
    ''' the text did not change.
    ''' </summary>
    Private Sub RaiseNameChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtName.Validated, _
            txtVorname.Validated, _
            txtTitel.Validated, _
            cmbAnrede.Validated, _
            txtFirma1.Validated, _
            txtFirma2.Validated
        RaiseEvent NameChanged()
    End Sub

    Public Property InteressentenVerwaltung() As Boolean
        Get
            Return (m_bInteressentenVerwaltung)
        End Get
        Set(ByVal value As Boolean)
            ' True hides the contributor, direct-debit and due-date controls and the prospect
            ' search button, and false shows them again.
            m_bInteressentenVerwaltung = value
            lblBeitragszahler.Visible = Not m_bInteressentenVerwaltung
            cmbBeitragszahler.Visible = Not m_bInteressentenVerwaltung
            lblEinzugsermaechtigung.Visible = Not m_bInteressentenVerwaltung
            optEinzugsermaechtigung.Visible = Not m_bInteressentenVerwaltung
            lblFaelligkeit.Visible = Not m_bInteressentenVerwaltung
            cmbFaelligkeit.Visible = Not m_bInteressentenVerwaltung
            If m_bInteressentenVerwaltung = True Then
                ' The contributor selection is only cleared when switching on, and switching back
                ' off does not restore it.
                cmbBeitragszahler.SelectedIndex = -1
                grp04Inkasso.Label = "Bankverbindung"
            Else
                grp04Inkasso.Label = "Beitragszahler"
            End If
            cmdInteressentSuchen.Visible = Not m_bInteressentenVerwaltung
        End Set
    End Property

    ''' <summary>
    ''' Both flags are copied into the search dialog in cmdInteressentSuchen_Click to steer its
    ''' search.
    ''' </summary>
    Public Property IsVerein As Boolean
    Public Property IsPrivat As Boolean

    Public Sub ResetValues()
        ' Every input is cleared first, so the defaults set afterwards are not overwritten.
        cmbAnrede.SelectedIndex = -1
        txtTitel.ResetValue()
        txtVorname.ResetValue()
        txtName.ResetValue()
        txtNamenszusatz.ResetValue()
        dtmGeburtsdatum.EditValue = Nothing
        cmbStaatsangehoerigkeit.SelectedIndex = -1
        cmbFamilienstand.SelectedIndex = -1
        txtSteuerID.ResetValue()
        txtGeburtsname.ResetValue()
        txtGeburtsort.ResetValue()
        cmbGeburtsland.SelectedIndex = -1
        txtFirma1.ResetValue()
        txtFirma2.ResetValue()
        txtGeschäftsführer.ResetValue()
        cmbRechtsform.SelectedIndex = -1
        txtHandelsregistereintrag.ResetValue()
        cmbBranche.SelectedIndex = -1
        txtStrasse.ResetValue()
        txtAdresszusatz.ResetValue()
        txtPLZ.ResetValue()
        txtOrt.ResetValue()
        txtTelefon.ResetValue()
        txtMobil.ResetValue()
        txtMail.ResetValue()
        ' Contributor and due date go to -1 here and are set to index 0 again by SetDefaultValues
        ' a few lines below.
        cmbBeitragszahler.SelectedIndex = -1
        cmbFaelligkeit.SelectedIndex = -1
        txtIBAN.ResetValue()
        txtBIC.ResetValue()
        txtBank.ResetValue()
        SetDefaultValues()
        ' Runs after the defaults are set, so the fields those defaults fill are covered as well.
        UnHighlightAfterReset()
        ' Marks that the control no longer shows a record loaded from the database.
        InteressentAusDatenbank = False
    End Sub

    Public Sub SetDefaultValues()
        cmbStaatsangehoerigkeit.Text = "Deutschland"
        cmbBeitragszahler.SelectedIndex = 0 ' Interessent
        cmbFaelligkeit.SelectedIndex = 0    'Monatlich
        ' Choosing index 1 can fire optEinzugsermaechtigung_SelectedIndexChanged, which disables
        ' the due-date box and raises LastschriftChanged.
        optEinzugsermaechtigung.SelectedIndex = 1
    End Sub

    Public Event LastschriftChanged As LastschriftChangedEventHandler

    Private Sub optEinzugsermaechtigung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles optEinzugsermaechtigung.SelectedIndexChanged
        ' Raised before the due-date box is updated, so handlers still see its previous Enabled
        ' state and index.
        RaiseEvent LastschriftChanged()
        ' The due date is only editable for option 0, and any other option disables it while
        ' keeping its last value.
        cmbFaelligkeit.Enabled = (optEinzugsermaechtigung.SelectedIndex = 0)
        ' If option 0 is chosen with no due date, index 0 is filled in so an enabled box is never
        ' empty.
        If cmbFaelligkeit.Enabled And cmbFaelligkeit.SelectedIndex = -1 Then cmbFaelligkeit.SelectedIndex = 0    'Monatlich
    End Sub

    Private Sub txtIBAN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIBAN.Validating
        Dim Txt As genTextEdit
        Txt = CType(sender, genTextEdit)
        Dim sErrorText As String = ""
        If Txt.Text <> "" Then
            ' The length check comes first, so Substring(0, 2) only runs on text of 22 characters.
            If Txt.Text.Length <> 22 Then
                sErrorText = "Eine gültige deutsche IBAN-Nummer ist 22-stellig."
            ElseIf Txt.Text.Substring(0, 2) <> "DE" Then
                sErrorText = "Es sind nur deutsche Bankverbindungen zugelassen."
            End If
        End If
        e.Cancel = ShowValidationError(Txt, sErrorText)
    End Sub

    Private Sub txtBIC_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBIC.Validating
        Dim Txt As genTextEdit
        Txt = CType(sender, genTextEdit)
        Dim sErrorText As String = ""
        If Txt.Text <> "" Then
            ' For an 11-character BIC, Substring(4, 2) reads the fifth and sixth characters, and
            ' text of any other length fails before this read.
            If Txt.Text.Length <> 11 Then
                sErrorText = "Eine gültige deutsche BIC-Nummer ist 11-stellig."
            ElseIf Txt.Text.Substring(4, 2) <> "DE" Then
                sErrorText = "Es sind nur deutsche Bankverbindungen zugelassen."
            End If
        End If
        e.Cancel = ShowValidationError(Txt, sErrorText)
    End Sub

    Private Sub txtPLZ_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPLZ.Validating
        Dim Txt As genTextEdit
        Txt = CType(sender, genTextEdit)
        Dim sErrorText As String = ""
        If Txt.Text <> "" Then
            ' Checks run in order: "123" fails on length, while "1234a" has five characters and
            ' fails the digits-only check.
            If Txt.Text.Length <> 5 Then
                sErrorText = "Es wird eine 5-stellige Postleitzahl erwartet."
            ElseIf Not NurZahlen(Txt.Text) Then
                sErrorText = "In einer Postleitzahl sind ausschließlich Ziffern erlaubt."
            End If
        End If
        e.Cancel = ShowValidationError(Txt, sErrorText)
    End Sub

    Private Sub txtMail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMail.Validating
        Dim Txt As genTextEdit
        Txt = CType(sender, genTextEdit)
        Dim sErrorText As String = ""
        If Txt.Text <> "" Then
            If Not IsMail(Txt.Text) Then sErrorText = "Es handelt sich um keine E-Mail-Adresse!"
        End If
        e.Cancel = ShowValidationError(Txt, sErrorText)
    End Sub

    ''' <summary>
    ''' Shared by the phone and mobile fields, and the sender cast picks whichever one is being
    ''' left.
    ''' </summary>
    Private Sub txtTelefon_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTelefon.Validating, txtMobil.Validating
        Dim Txt As genTextEdit
        Txt = CType(sender, genTextEdit)
        Dim sErrorText As String = ""
        If Txt.Text <> "" Then
            If Not IsTelefon(Txt.Text) Then sErrorText = "Es handelt sich um keine Telefonnummer!"
        End If
        e.Cancel = ShowValidationError(Txt, sErrorText)
    End Sub

    Private Sub cmbBeitragszahler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBeitragszahler.SelectedIndexChanged

    End Sub

    Private Sub cmdBeitragszahlerSuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBeitragszahlerSuchen.Click
        ' The dialog is disposed on both paths, and BeitragszahlerAbweichend is called only when
        ' the user confirms with OK.
        Dim objdlgSearchInteressent As New dlgSearchInteressent
        objdlgSearchInteressent.Text = "Beitragszahler suchen"
        If objdlgSearchInteressent.ShowDialog = Windows.Forms.DialogResult.OK Then
            BeitragszahlerAbweichend()
        End If
        objdlgSearchInteressent.Dispose()
        objdlgSearchInteressent = Nothing
    End Sub

    Private Sub cmdBeitragszahlerErfassen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBeitragszahlerErfassen.Click
        ' Same pattern as the search button: a differing contributor is adopted only when the
        ' capture dialog closes with OK.
        Dim objdlgInteressentErfassen As New dlgInteressentErfassen
        objdlgInteressentErfassen.Text = "Beitragszahler erfassen"
        If objdlgInteressentErfassen.ShowDialog = Windows.Forms.DialogResult.OK Then
            BeitragszahlerAbweichend()
        End If
        objdlgInteressentErfassen.Dispose()
        objdlgInteressentErfassen = Nothing
    End Sub

    Private Sub cmdInteressentSuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInteressentSuchen.Click
        Dim objdlgSearchInteressent As New dlgSearchInteressent
        ' The search dialog gets the client-type flags before it is shown, so it can take them
        ' into account.
        objdlgSearchInteressent.IsVerein = Me.IsVerein
        objdlgSearchInteressent.IsPrivat = Me.IsPrivat
        If objdlgSearchInteressent.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The ID is read from the dialog before Dispose, which is why the load comes first.
            Call LadeInteressentByID(objdlgSearchInteressent.InteressentID)
        End If
        objdlgSearchInteressent.Dispose()
        objdlgSearchInteressent = Nothing
    End Sub

    Public Sub LadeInteressentByID(sID As String)
        ' Looks up by ID alone, passing empty strings and a fixed date for the other criteria, and
        ' only a positive Int16 result is loaded.
        Dim lInt As Int16 = goInteressenten.SucheInteressent(sID, "", "", #1/1/1899#, "")
        If lInt > 0 Then
            InteressentLaden(lInt)
        End If
    End Sub

    ''' <summary>
    ''' Set to False by ResetValues.
    ''' </summary>
    Public Property InteressentAusDatenbank As Boolean
    Public ReadOnly Property InteressentMindestdaten As Boolean
        Get
            ' Both first name and surname must be non-empty, for a company the first company line.
            ' Text made only of spaces counts as filled.
            Return (txtVorname.Text <> "" And txtName.Text <> "") Or (Not IstPrivatKunde And txtFirma1.Text <> "")
        End Get
    End Property

    ''' <summary>
    ''' Has the same Int16 type that SucheInteressent returns in LadeInteressentByID.
    ''' </summary>
    Private Property Interessent As Int16

End Class
