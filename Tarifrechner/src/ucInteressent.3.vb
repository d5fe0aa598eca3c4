' Fills, lays out and checks the prospect section of the control: person or company data, main
' address, contact details and payment collection. LoadFromXML reads each field from nodes under
' /RENTADOR/Antrag, resets the field colours and reruns ValidateInteressent in the mode of its
' previous call, which is kept in mbLastProzess. Choosing an Anrede shows either person or company
' fields and resizes the first group. The ReLocate handlers then cascade: each group's size or
' position change moves the next group and finally sets the control's own height. At Load the
' Rechtsform and country combos are filled from encrypted XML files, and mouse-wheel events from
' the four groups are re-raised as ClassMouseWheel.
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Xml
Imports System.Xml.XPath
Partial Public Class ucInteressent
    Inherits System.Windows.Forms.UserControl

#Region "Laden / Speichern / Validieren"
    ' Load XML
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")
        ' With Resume Next in the handler, a failing assignment is printed to the debug output and
        ' skipped. Loading then carries on with the next field, so one bad or missing node leaves
        ' only that control unchanged.
        On Error GoTo L0

        ' The element name is appended directly, so a non-empty sBasenode must end with "/". For
        ' example, "Interessent/" gives "/RENTADOR/Antrag/Interessent/Anrede", and the empty
        ' default gives "/RENTADOR/Antrag/Anrede".
        sBasenode = "/" & "RENTADOR" & "/" & "Antrag" & "/" & sBasenode
        ' The Anrede is kept when the combo is disabled and already shows "ohne Anrede". In every
        ' other case, including an enabled combo showing "ohne Anrede", the stored value
        ' overwrites it.
        If Not (Not cmbAnrede.Enabled And cmbAnrede.Text = "ohne Anrede") Then cmbAnrede.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Anrede"))
        txtTitel.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Titel"))
        txtVorname.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vorname"))
        txtName.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Name"))
        txtNamenszusatz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Namenszusatz"))
        dtmGeburtsdatum.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Geburtsdatum"))
        cmbStaatsangehoerigkeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Staatsangehörigkeit"))
        cmbFamilienstand.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Familienstand"))
        txtSteuerID.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SteuerID"))
        txtGeburtsname.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Geburtsname"))
        txtGeburtsort.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Geburtsort"))
        cmbGeburtsland.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Geburtsland"))

        txtFirma1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Firma1"))
        txtFirma2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Firma2"))
        txtGeschäftsführer.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Geschäftsführer"))
        cmbRechtsform.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Rechtsform"))
        txtHandelsregistereintrag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Handelsregister"))
        cmbBranche.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Branche"))

        txtStrasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "StrasseNr"))
        txtAdresszusatz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Adresszusatz"))
        txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PLZ"))
        txtOrt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Ort"))
        txtLand.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Land"))


        txtTelefon.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Telefon"))
        txtMobil.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Mobil"))
        txtMail.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "EMail"))

        cmbBeitragszahler.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Beitragszahler"))

        ' The loaded value is assigned to an index, so it must convert to a whole number. If the
        ' conversion fails, the error handler skips this line and the previous selection stays.
        optEinzugsermaechtigung.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Einzugsermächtigung"))
        cmbFaelligkeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Abbuchungstag"))
        txtIBAN.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "IBAN"))
        txtBIC.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "BIC"))
        txtBank.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bank"))

        ' The colours are reset before validating again. ValidateInteressent then judges the
        ' loaded values in the same mode (application process or not) as its last call, and its
        ' result is not used here.
        UnHighlightAfterReset()
        ValidateInteressent(mbLastProzess)

        ' Without this exit, a run with no error would fall through into the error handler.
        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

#End Region

#Region "Frames Positionierung"
    Private Sub cmbFaelligkeit_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFaelligkeit.VisibleChanged
        ' The bank fields stack 32 pixels apart, either from a fixed top or below the due-day
        ' combo. For example, when the combo is hidden, IBAN, BIC and Bank get tops 33, 65 and 97.
        If Not cmbFaelligkeit.Visible Then txtIBAN.Top = 33 Else txtIBAN.Top = cmbFaelligkeit.Top + 32
        txtBIC.Top = txtIBAN.Top + 32
        txtBank.Top = txtBIC.Top + 32

        ' Labels and suffixes sit 4 pixels below their editor's top so their text lines up with
        ' the editor text.
        lblFaelligkeit.Top = cmbFaelligkeit.Top + 4
        lblIBAN.Top = txtIBAN.Top + 4
        lblBIC.Top = txtBIC.Top + 4
        lblBank.Top = txtBank.Top + 4

        suffixIBAN.Top = txtIBAN.Top + 4
        suffixBIC.Top = txtBIC.Top + 4

        ' The payment group ends 15 pixels below the bank field. The height change raises
        ' SizeChanged, which updates the control's height through grp04Inkasso_ReLocate.
        grp04Inkasso.Height = txtBank.Top + txtBank.Height + 15
    End Sub

    Private Sub cmdInteressentSuchen_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles cmdInteressentSuchen.VisibleChanged
        If cmdInteressentSuchen.Visible Then
            ' The first group ends 15 pixels below the search button when it is visible, and
            ' otherwise below the birth-country combo.
            grp01Interessent.Height = cmdInteressentSuchen.Top + cmdInteressentSuchen.Height + 15
        Else
            grp01Interessent.Height = cmbGeburtsland.Top + cmbGeburtsland.Height + 15
        End If
    End Sub

    Private Sub grp01Interessent_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp01Interessent.SizeChanged, grp01Interessent.LocationChanged
        ' Setting Top raises LocationChanged on grp02Hauptanschrift, so its own handler moves the
        ' next group in turn. A change to the first group therefore cascades down to the control's
        ' height.
        grp02Hauptanschrift.Top = grp01Interessent.Top + grp01Interessent.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub grp02Hauptanschrift_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02Hauptanschrift.SizeChanged, grp02Hauptanschrift.LocationChanged
        grp03Kommunikation.Top = grp02Hauptanschrift.Top + grp02Hauptanschrift.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub grp03Kommunikation_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03Kommunikation.SizeChanged, grp03Kommunikation.LocationChanged
        grp04Inkasso.Top = grp03Kommunikation.Top + grp03Kommunikation.Height + globalLayout.ABSTAND_GRUPPEN
        ' The control ends exactly at the bottom of the payment group, with no extra margin.
        Height = grp04Inkasso.Top + grp04Inkasso.Height
    End Sub

    Private Sub grp04Inkasso_ReLocate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Inkasso.SizeChanged, grp04Inkasso.LocationChanged
        Height = grp04Inkasso.Top + grp04Inkasso.Height
    End Sub
#End Region

#Region "Anrede die richtigen Eingabefelder anzeigen"
    Private Sub cmbAnrede_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAnrede.SelectedIndexChanged
        ' Only the texts "Firma" and "ohne Anrede" count as company entries. Every other text,
        ' including an empty one, shows the person fields.
        Dim bIsFirma As Boolean = cmbAnrede.Text = "Firma"
        Dim bIsFirmaOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
        Dim BisKunde As Boolean = Not (bIsFirmaOhneAnrede Or bIsFirma)

        lblTitel.Visible = BisKunde
        txtTitel.Visible = BisKunde
        lblVorname.Visible = BisKunde
        txtVorname.Visible = BisKunde
        lblName.Visible = BisKunde
        txtName.Visible = BisKunde
        lblNamenszusatz.Visible = BisKunde
        txtNamenszusatz.Visible = BisKunde

        lblGeburtsdatum.Visible = BisKunde
        dtmGeburtsdatum.Visible = BisKunde
        suffixGeburtsdatum.Visible = BisKunde
        lblStaatsangehoerigkeit.Visible = BisKunde
        cmbStaatsangehoerigkeit.Visible = BisKunde
        lblFamilienstand.Visible = BisKunde
        cmbFamilienstand.Visible = BisKunde
        lblSteuerID.Visible = BisKunde
        txtSteuerID.Visible = BisKunde
        suffixSteuerID.Visible = BisKunde
        lblGeburtsname.Visible = BisKunde
        txtGeburtsname.Visible = BisKunde
        lblGeburtsort.Visible = BisKunde
        txtGeburtsort.Visible = BisKunde
        lblGeburtsland.Visible = BisKunde
        cmbGeburtsland.Visible = BisKunde

        ' "ohne Anrede" shows only the two company-name lines and the managing director. Legal
        ' form, register entry and sector appear only for "Firma".
        lblFirma1.Visible = bIsFirmaOhneAnrede Or bIsFirma
        txtFirma1.Visible = bIsFirmaOhneAnrede Or bIsFirma
        lblFirma2.Visible = bIsFirmaOhneAnrede Or bIsFirma
        txtFirma2.Visible = bIsFirmaOhneAnrede Or bIsFirma
        lblGeschäftsführer.Visible = bIsFirmaOhneAnrede Or bIsFirma
        txtGeschäftsführer.Visible = bIsFirmaOhneAnrede Or bIsFirma
        lblRechtsform.Visible = bIsFirma
        cmbRechtsform.Visible = bIsFirma
        lblHandelsregistereintrag.Visible = bIsFirma
        txtHandelsregistereintrag.Visible = bIsFirma
        lblBranche.Visible = bIsFirma
        cmbBranche.Visible = bIsFirma

        ' Select Case True takes the first case whose flag is True. At most one of the three flags
        ' can be True.
        Select Case True

            Case BisKunde
                ' Für normale Nutzer den Button 'Interessentensuche' auf Position cmbGeburtsland 
                cmdInteressentSuchen.Top = cmbGeburtsland.Top + cmbGeburtsland.Height + 8
            Case bIsFirma
                ' Für Firmen den Button 'Interessentensuche' auf Position cmbBranche 
                cmdInteressentSuchen.Top = cmbBranche.Top + cmbBranche.Height + 8
            Case bIsFirmaOhneAnrede
                ' Für Firmen ohne Anrede den Button 'Interessentensuche' auf Position txtGeschäftsführer 
                cmdInteressentSuchen.Top = txtGeschäftsführer.Top + txtGeschäftsführer.Height + 8
            Case Else
                cmdInteressentSuchen.Top = cmbGeburtsland.Top + cmbGeburtsland.Height + 8
        End Select

        ' The group ends 10 pixels below the repositioned search button. The resulting SizeChanged
        ' moves the groups below through the ReLocate handlers.
        grp01Interessent.Height = cmdInteressentSuchen.Top + cmdInteressentSuchen.Height + 10
    End Sub
#End Region

#Region "Combos initialisieren"
    Private Sub InitRechtsform()
        Try


            ' Load the XmlDocument with the XML.
            Dim document As XmlDocument = New XmlDocument()
            Dim sXMLFile As String

            ' Nothing is inserted between the application directory and Verzeichnis_Tarife, so the
            ' setting itself must supply the leading separator.
            sXMLFile = String.Format("{0}{1}\{2}", _
            My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, _
            "Rechtsform.xml")


            ' LoadXml parses XML text, not a path, so the file contents come back as a string from
            ' mdlCryptFiles.GetEncryptedString.
            document.LoadXml(mdlCryptFiles.GetEncryptedString(sXMLFile))

            ' Create an XPathNavigator 
            ' - an editing cursor into the XmlDocument.
            Dim navigator As XPathNavigator = document.CreateNavigator()

            Dim iterator As XPathNodeIterator = _
            navigator.Select("/partnerRechtsform/keyValue")
            ' The list is cleared before loading. If the file cannot be read or decrypted, the
            ' error is shown and the combo stays empty or partly filled.
            cmbRechtsform.Properties.Items.Clear()
            While (iterator.MoveNext())

                ' Get the XPathNavigator from the iterator's Current property.
                Dim node As XPathNavigator = iterator.Current.Clone()
                ' Each entry's text is the shortValue attribute of the first child of a keyValue
                ' element. If that attribute is missing, MoveToAttribute returns False and leaves
                ' the navigator on the child, so the child's own value is added instead.
                node.MoveToFirstChild()
                node.MoveToAttribute("shortValue", "")
                cmbRechtsform.Properties.Items.Add(node.Value)
            End While

            ' Sorting orders the entries by text, whatever their order in the file.
            cmbRechtsform.Properties.Sorted = True
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub
    Private Sub InitLaender()
        Try

            ' Load the XmlDocument with the XML.
            Dim document As XmlDocument = New XmlDocument()
            Dim sXMLFile As String

            ' The same folder rule applies as for Rechtsform.xml: the Verzeichnis_Tarife setting
            ' must bring its own separator.
            sXMLFile = String.Format("{0}{1}\{2}", _
            My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, _
            "Laenderkennzeichen.xml")


            document.LoadXml(mdlCryptFiles.GetEncryptedString(sXMLFile))

            ' Create an XPathNavigator 
            ' - an editing cursor into the XmlDocument.
            Dim navigator As XPathNavigator = document.CreateNavigator()

            Dim iterator As XPathNodeIterator = _
            navigator.Select("/partnerLaenderkennzeichen/keyValue")
            ' Both combos are cleared and filled from the same entries, so nationality and birth
            ' country always offer the same list after a successful load.
            cmbStaatsangehoerigkeit.Properties.Items.Clear()
            cmbGeburtsland.Properties.Items.Clear()
            While (iterator.MoveNext())

                ' Get the XPathNavigator from the iterator's Current property.
                Dim node As XPathNavigator = iterator.Current.Clone()
                node.MoveToFirstChild()
                node.MoveToAttribute("shortValue", "")
                ' Each shortValue is added to both combos in the same pass.
                cmbStaatsangehoerigkeit.Properties.Items.Add(node.Value)
                cmbGeburtsland.Properties.Items.Add(node.Value)
            End While

            cmbStaatsangehoerigkeit.Properties.Sorted = True
            cmbGeburtsland.Properties.Sorted = True
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try

    End Sub
#End Region

    Private Sub ucInteressent_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each fill has its own Try, so a failure in the Rechtsform list is reported and the
        ' country lists are still loaded.
        InitRechtsform()
        InitLaender()
    End Sub

    ''' <summary>
    ''' Listeners receive this control as sender, whichever group the wheel was turned over.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp01Interessent.MouseWheel, grp02Hauptanschrift.MouseWheel, grp03Kommunikation.MouseWheel, grp04Inkasso.MouseWheel
        Try
            ' Any exception thrown by a listener is swallowed, so scrolling never breaks the form.
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

#Region "Validierungsregeln für die Angebotsdaten"
    ''' <summary>
    ''' Returns True only when every rule below passes. The mode passed in is stored in
    ''' mbLastProzess, so LoadFromXML can validate again in the same mode.
    ''' </summary>
    Public Function ValidateInteressent(ByVal bAntragsprozess As Boolean) As Boolean

        Dim bAllOK As Boolean = True

        mbLastProzess = bAntragsprozess

        ' VB's And does not short-circuit, so every SetValidationError call below still runs after
        ' an earlier check has made bAllOK False.
        bAllOK = bAllOK And SetValidationError(cmbAnrede.SelectedIndex = -1, cmbAnrede)

        Dim bIsFirma As Boolean = cmbAnrede.Text = "Firma"
        Dim bIsFirmaOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
        Dim BisKunde As Boolean = Not (bIsFirmaOhneAnrede Or bIsFirma) And Not (cmbAnrede.Text = cmbAnrede.Properties.NullText)

        ' The person rules also apply while the combo shows its NullText, that is, with nothing
        ' chosen. First and last name are required, and the birth date is required only in the
        ' application process.
        If BisKunde Or cmbAnrede.Text = cmbAnrede.Properties.NullText Then
            bAllOK = bAllOK And SetValidationError(txtVorname.Text = "", txtVorname)
            bAllOK = bAllOK And SetValidationError(txtName.Text = "", txtName)
            If bAntragsprozess Then bAllOK = bAllOK And SetValidationError(dtmGeburtsdatum.Text = "", dtmGeburtsdatum)
        ElseIf bIsFirmaOhneAnrede Or bIsFirma Then
            ' Both company kinds need the first company-name line. Only "Firma" also needs a legal
            ' form, where an empty text or the NullText both count as missing.
            bAllOK = bAllOK And SetValidationError(txtFirma1.Text = "", txtFirma1)

            If bIsFirma Then
                bAllOK = bAllOK And SetValidationError((cmbRechtsform.Text = "" Or cmbRechtsform.Text = cmbRechtsform.Properties.NullText), cmbRechtsform)
            End If

        End If

        ' Street, postcode, town and payer are required whichever Anrede is chosen.
        bAllOK = bAllOK And SetValidationError(txtStrasse.Text = "", txtStrasse)
        bAllOK = bAllOK And SetValidationError(txtPLZ.Text = "", txtPLZ)
        bAllOK = bAllOK And SetValidationError(txtOrt.Text = "", txtOrt)
        bAllOK = bAllOK And SetValidationError(cmbBeitragszahler.SelectedIndex = -1, cmbBeitragszahler)

        ' The due day counts as missing only while its combo is enabled. A disabled combo with no
        ' selection passes.
        bAllOK = bAllOK And SetValidationError(cmbFaelligkeit.SelectedIndex = -1 And cmbFaelligkeit.Enabled, cmbFaelligkeit)

        ' In the application process a collection choice is required. IBAN, BIC and bank are
        ' required only when the first option (index 0) is selected, so with index 1 empty bank
        ' fields pass.
        If bAntragsprozess Then
            bAllOK = bAllOK And SetValidationError(optEinzugsermaechtigung.SelectedIndex = -1, optEinzugsermaechtigung)
            bAllOK = bAllOK And SetValidationError(txtIBAN.Text = "" And optEinzugsermaechtigung.SelectedIndex = 0, txtIBAN)
            bAllOK = bAllOK And SetValidationError(txtBIC.Text = "" And optEinzugsermaechtigung.SelectedIndex = 0, txtBIC)
            bAllOK = bAllOK And SetValidationError(txtBank.Text = "" And optEinzugsermaechtigung.SelectedIndex = 0, txtBank)
        End If

        Return bAllOK
    End Function
#End Region

    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    cmbAnrede.EditValueChanged, _
     txtName.EditValueChanged, _
     txtVorname.EditValueChanged, _
     dtmGeburtsdatum.EditValueChanged, _
     txtGeburtsort.EditValueChanged, _
     cmbGeburtsland.EditValueChanged, _
     txtFirma1.EditValueChanged, _
     txtFirma2.EditValueChanged, _
     txtGeschäftsführer.EditValueChanged, _
     cmbRechtsform.EditValueChanged, _
     txtHandelsregistereintrag.EditValueChanged, _
     cmbBranche.EditValueChanged, _
     txtStrasse.EditValueChanged, _
     txtPLZ.EditValueChanged, _
     txtOrt.EditValueChanged, _
     txtIBAN.EditValueChanged, _
     txtBIC.EditValueChanged, _
     txtBank.EditValueChanged, _
     cmbFaelligkeit.EditValueChanged, _
     cmbBeitragszahler.EditValueChanged
        Try
            ' sender is Object, so text and backcolor are resolved at run time. The white colour
            ' is set as soon as the field has text, and clearing it again does not change the
            ' colour back.
            If sender.text <> "" Then sender.backcolor = Drawing.Color.White
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEinzugsermaechtigung.SelectedIndexChanged
        Try
            ' Any change of selection resets the option group to transparent, even before
            ' validation runs again.
            sender.BackColor = Color.Transparent
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' These are the same colours the two handlers above set. LoadFromXML calls this before
    ''' validating again.
    ''' </summary>
    Private Sub UnHighlightAfterReset()
        cmbAnrede.BackColor = Drawing.Color.White
        txtVorname.BackColor = Drawing.Color.White
        txtName.BackColor = Drawing.Color.White
        dtmGeburtsdatum.BackColor = Drawing.Color.White
        txtGeburtsort.BackColor = Drawing.Color.White
        cmbGeburtsland.BackColor = Drawing.Color.White
        txtFirma1.BackColor = Drawing.Color.White
        txtFirma2.BackColor = Drawing.Color.White
        txtGeschäftsführer.BackColor = Drawing.Color.White
        cmbRechtsform.BackColor = Drawing.Color.White
        txtHandelsregistereintrag.BackColor = Drawing.Color.White
        cmbBranche.BackColor = Drawing.Color.White
        txtStrasse.BackColor = Drawing.Color.White
        txtPLZ.BackColor = Drawing.Color.White
        txtOrt.BackColor = Drawing.Color.White
        txtIBAN.BackColor = Drawing.Color.White
        txtBIC.BackColor = Drawing.Color.White
        txtBank.BackColor = Drawing.Color.White
        cmbFaelligkeit.BackColor = Drawing.Color.White
        cmbBeitragszahler.BackColor = Drawing.Color.White
        optEinzugsermaechtigung.BackColor = System.Drawing.Color.Transparent
    End Sub


End Class
