' Connects the prospect section of the form to the shared `goInteressenten` store and to XML. The
' Anrede combo decides which fields apply: "Firma" uses the company fields, "ohne Anrede" uses a
' reduced company set, and any other text means a private person. `InteressentSpeichern` and
' `InteressentLaden` copy fields between the controls and a `clsInteressent`. The Validated
' handlers and the Schnellsuchen methods look for a matching stored record and offer to load it.
' `InteressentAusDatenbank` is the shared flag that decides whether a save edits or adds and
' whether searching still runs.
Imports System.Xml

Partial Public Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Passed to `ValidateInteressent` after a record is loaded; this part of the class only reads
    ''' it.
    ''' </summary>
    Private mbLastProzess As Boolean

    ''' <summary>
    ''' Private is the fallback: every Anrede text except the two literals counts, including an
    ''' empty combo. For example, "" gives bFirma = False and bOhneAnrede = False, so the result is
    ''' True.
    ''' </summary>
    Public ReadOnly Property IstPrivatKunde() As Boolean
        Get
            Dim bFirma As Boolean = cmbAnrede.Text = "Firma"
            Dim bOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
            Return (Not bFirma And Not bOhneAnrede)
        End Get
    End Property

    ''' <summary>
    ''' Builds a fresh `clsInteressent` from the controls and hands it to `goInteressenten`. Only
    ''' the field group matching the current Anrede is copied, so values typed under another Anrede
    ''' are not stored.
    ''' </summary>
    Public Sub InteressentSpeichern()
        Dim oInteressent As New Tarifrechner.clsInteressent()
        With oInteressent
            .InteressentAnrede = Me.cmbAnrede.Text
            ' The same three-way classification as `IstPrivatKunde`. The branches below cover
            ' every case, because private is everything not caught by the other two.
            Dim bFirma As Boolean = cmbAnrede.Text = "Firma"
            Dim bOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
            Dim bPrivatkunde As Boolean = (Not bFirma And Not bOhneAnrede)

            If bPrivatkunde Then

                .InteressentTitel = txtTitel.Text
                .InteressentVorname = txtVorname.Text
                .InteressentName = txtName.Text
                .InteressentNamenszusatz = txtNamenszusatz.Text

                ' The birth date is copied only when the editor shows text, so an empty editor
                ' leaves the `clsInteressent` default in place.
                If Me.dtmGeburtsdatum.Text <> "" Then
                    .InteressentGeburtsdatum = Me.dtmGeburtsdatum.EditValue
                End If

                .InteressentStaatsangehörigkeit = Me.cmbStaatsangehoerigkeit.Text
                .InteressentFamilienstand = Me.cmbFamilienstand.Text
                .InteressentSteuerID = Me.txtSteuerID.Text
                .InteressentGeburtsname = Me.txtGeburtsname.Text
                .InteressentGeburtsort = Me.txtGeburtsort.Text
                .InteressentGeburtsland = Me.cmbGeburtsland.Text
            ElseIf bFirma Then
                .InteressentFirma1 = txtFirma1.Text
                .InteressentFirma2 = txtFirma2.Text
                .InteressentGeschaeftsfuehrer = txtGeschäftsführer.Text
                ' `If(x, "")` turns a Nothing `EditValue` into an empty string, so an unselected
                ' Rechtsform or Branche is stored as "".
                .InteressentRechtsform = If(Me.cmbRechtsform.EditValue, "")
                .InteressentHandelsregister = txtHandelsregistereintrag.Text
                .InteressentBranche = If(Me.cmbBranche.EditValue, "")
            ElseIf bOhneAnrede Then
                .InteressentFirma1 = txtFirma1.Text
                .InteressentFirma2 = txtFirma2.Text
                .InteressentGeschaeftsfuehrer = txtGeschäftsführer.Text
            End If

            .AnschriftStrasse = txtStrasse.Text
            .AnschriftZusatz = txtAdresszusatz.Text
            .AnschriftPLZ = txtPLZ.Text
            .AnschriftOrt = txtOrt.Text
            .AnschriftLand = txtLand.Text
            .Telefon = txtTelefon.Text
            .Mobil = txtMobil.Text
            .EMail = txtMail.Text

            .BankIBAN = txtIBAN.Text
            .BankBIC = txtBIC.Text
            .BankNameOrt = txtBank.Text
        End With

        ' A record that came from or was already written to the store is updated in place.
        ' Otherwise it is added once, and the flag is raised so later saves edit the returned
        ' record instead of adding duplicates.
        If Me.InteressentAusDatenbank Then
            goInteressenten.EditInteressent(Interessent, oInteressent, True)
        Else
            Me.InteressentAusDatenbank = True

            Interessent = goInteressenten.AddInteressent(oInteressent, True)
        End If
    End Sub

    ''' <summary>
    ''' Loads the stored record `iInteressent` into the controls, the reverse of
    ''' `InteressentSpeichern`.
    ''' </summary>
    Private Sub InteressentLaden(ByVal iInteressent As Int16)
        ' The flag is raised before any field changes, so `SearchAfterValidated`, if it runs while
        ' the fields are filled, skips its search.
        Me.InteressentAusDatenbank = True

        Dim oInteressent As clsInteressent = goInteressenten.GetInteressent(iInteressent)

        With oInteressent
            ' Anrede must be set first because the branch choice below reads it back from the
            ' combo.
            Me.cmbAnrede.Text = .InteressentAnrede

            Dim bFirma As Boolean = cmbAnrede.Text = "Firma"
            Dim bOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
            Dim bPrivatkunde As Boolean = (Not bFirma And Not bOhneAnrede)

            If bPrivatkunde Then
                txtTitel.Text = .InteressentTitel
                txtVorname.Text = .InteressentVorname
                txtName.Text = .InteressentName
                txtNamenszusatz.Text = .InteressentNamenszusatz
                Me.dtmGeburtsdatum.EditValue = .InteressentGeburtsdatum

                Me.cmbStaatsangehoerigkeit.Text = .InteressentStaatsangehörigkeit
                Me.cmbFamilienstand.Text = .InteressentFamilienstand
                txtSteuerID.Text = .InteressentSteuerID
                txtGeburtsname.Text = .InteressentGeburtsname
                txtGeburtsort.Text = .InteressentGeburtsort
                Me.cmbGeburtsland.Text = .InteressentGeburtsland
            ElseIf bFirma Then
                txtFirma1.Text = .InteressentFirma1
                txtFirma2.Text = .InteressentFirma2
                txtGeschäftsführer.Text = .InteressentGeschaeftsfuehrer
                Me.cmbRechtsform.EditValue = .InteressentRechtsform
                txtHandelsregistereintrag.Text = .InteressentHandelsregister
                cmbBranche.EditValue = .InteressentBranche
            ElseIf bOhneAnrede Then
                txtFirma1.Text = .InteressentFirma1
                txtFirma2.Text = .InteressentFirma2
                txtGeschäftsführer.Text = .InteressentGeschaeftsfuehrer
            End If

            txtStrasse.Text = .AnschriftStrasse
            txtAdresszusatz.Text = .AnschriftZusatz
            txtPLZ.Text = .AnschriftPLZ

            txtOrt.Text = .AnschriftOrt
            txtLand.Text = .AnschriftLand
            ' An empty stored country is shown as "Deutschland"; the stored record itself is not
            ' changed.
            If txtLand.Text = "" Then txtLand.Text = "Deutschland"
            txtTelefon.Text = .Telefon
            txtMobil.Text = .Mobil
            txtMail.Text = .EMail

            txtIBAN.Text = .BankIBAN
            txtBIC.Text = .BankBIC
            txtBank.Text = .BankNameOrt

            ' Raised only after all fields are filled, so handlers see the complete loaded name.
            RaiseEvent NameChanged()
        End With

        ' The current id and validation are updated last, after the controls hold the loaded data.
        Interessent = iInteressent
        ValidateInteressent(Me.mbLastProzess)
    End Sub

    ''' <summary>
    ''' Matches the entered person or company against the store and sets `InteressentAusDatenbank`
    ''' and `Interessent` from the search result. The person search is used when Name and Vorname
    ''' are both filled. The company search is used when Firma1 and Ort are filled. With neither,
    ''' nothing changes.
    ''' </summary>
    Public Sub InteressentenAbgleichNachLaden()
        Dim sName As String
        Dim dGeburtsdatum As Date

        sName = txtName.Text
        Dim sVorname As String = txtVorname.Text
        Dim sOrt As String
        sOrt = txtOrt.Text
        Dim sPLZ As String
        sPLZ = txtPLZ.Text

        Dim iSucheErgebnis As Int16
        Dim iSucheFirmaErgebnis As Int16

        ' With an empty editor, `dGeburtsdatum` keeps the Date default of 01/01/0001, and that
        ' value is passed to the search.
        If Me.dtmGeburtsdatum.Text <> "" Then dGeburtsdatum = Me.dtmGeburtsdatum.EditValue

        If sName <> "" And sVorname <> "" Then
            iSucheErgebnis = goInteressenten.SucheInteressent(sName, sVorname, sOrt, dGeburtsdatum, sPLZ)
            ' A result of -1 saves the entry as a new record. The flag is cleared first so
            ' `InteressentSpeichern` takes its add branch, which stores the new id in
            ' `Interessent`.
            If iSucheErgebnis = -1 Then
                Me.InteressentAusDatenbank = False
                Me.InteressentSpeichern()
                Me.InteressentAusDatenbank = True
            ElseIf iSucheErgebnis = 0 Then
                Me.InteressentAusDatenbank = False
            Else
                Me.InteressentAusDatenbank = True
                Interessent = iSucheErgebnis
            End If
        Else
            ' Reuses the person variables for the company search: Firma1 takes Name's place and
            ' Firma2 takes Vorname's. `sPLZ` still holds the postcode read above.
            sName = txtFirma1.Text
            sVorname = txtFirma2.Text
            sOrt = txtOrt.Text
            If sName <> "" And sOrt <> "" Then
                iSucheFirmaErgebnis = goInteressenten.SucheInteressentFirma(sName, sVorname, sOrt, sPLZ)
                If iSucheFirmaErgebnis = -1 Then
                    Me.InteressentAusDatenbank = False

                    Me.InteressentSpeichern()

                    Me.InteressentAusDatenbank = True

                ElseIf iSucheFirmaErgebnis = 0 Then
                    Me.InteressentAusDatenbank = False
                Else
                    Me.InteressentAusDatenbank = True
                    Interessent = iSucheFirmaErgebnis
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers to load a stored person matching the entered data. Only a positive search result
    ''' leads to a prompt, and the record is loaded only when the user confirms with OK.
    ''' </summary>
    Private Sub InteressentSchnellsuchen()
        Dim sName As String
        Dim dGeburtsdatum As Date

        sName = txtName.Text
        Dim sVorname As String = txtVorname.Text
        Dim sOrt As String
        sOrt = txtOrt.Text
        Dim sPLZ As String
        sPLZ = txtPLZ.Text

        Dim iSucheErgebnis As Int16

        ' Unlike `InteressentAbgleichNachLaden`, this checks the `EditValue` with `IsDate`, so a
        ' non-date value leaves the 01/01/0001 default.
        If IsDate(Me.dtmGeburtsdatum.EditValue) Then dGeburtsdatum = Me.dtmGeburtsdatum.EditValue

        If sName <> "" And sVorname <> "" Then
            iSucheErgebnis = goInteressenten.SucheInteressent(sName, sVorname, sOrt, dGeburtsdatum, sPLZ)
            If iSucheErgebnis > 0 Then
                With goInteressenten.GetInteressent(iSucheErgebnis)
                    ' The message shows the found record's values, not the typed ones, so the user
                    ' can compare before the form fields are overwritten. `{7}` is the line break.
                    If RentadorMsgBox(String.Format("Es wurde ein {0} {1}, wohnhaft {2}, {3} {4}, geboren am {5:d} in {6} gefunden.{7}{7}Sollen diese Interessentendaten übernommen werden?{7}{7}Eventuell veraltete Stammdaten können direkt im Antrag aktualisiert werden.", .InteressentVorname, .InteressentName, .AnschriftStrasse, .AnschriftPLZ, .AnschriftOrt, .InteressentGeburtsdatum, .InteressentGeburtsort, vbNewLine), MsgBoxStyle.Question, "Interessent gefunden") = MsgBoxResult.Ok Then
                        InteressentLaden(iSucheErgebnis)
                    End If
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' The company version of the quick search. It needs only Firma1; Firma2, Ort and the postcode
    ''' are passed along even when empty.
    ''' </summary>
    Private Sub InteressentSchnellsuchenFirma()
        Dim sName As String
        Dim sVorname As String
        Dim sOrt As String
        Dim sPLZ As String

        sName = txtFirma1.Text
        sVorname = txtFirma2.Text
        sOrt = txtOrt.Text
        sPLZ = txtPLZ.Text

        Dim iSucheFirmaErgebnis As Int16

        If sName <> "" Then
            iSucheFirmaErgebnis = goInteressenten.SucheInteressentFirma(sName, sVorname, sOrt, sPLZ)
            If iSucheFirmaErgebnis > 0 Then
                With goInteressenten.GetInteressent(iSucheFirmaErgebnis)
                    ' Only placeholders 0 to 4 and 7 appear in the text, so the birth values
                    ' passed as 5 and 6 are not shown.
                    If RentadorMsgBox(String.Format("Es wurde eine Firma {0} {1}, {2}, {3} {4} gefunden.{7}{7}Sollen diese Interessentendaten übernommen werden?{7}{7}Eventuell veraltete Stammdaten können direkt im Antrag aktualisiert werden.", .InteressentFirma1, .InteressentFirma2, .AnschriftStrasse, .AnschriftPLZ, .AnschriftOrt, .InteressentGeburtsdatum, .InteressentGeburtsort, vbNewLine), MsgBoxStyle.Question, "Interessent gefunden") = MsgBoxResult.Ok Then
                        InteressentLaden(iSucheFirmaErgebnis)
                    End If
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after any of the name, birth date, place or company fields is validated. The search
    ''' runs only while the entry is not yet tied to a stored record, so after a load or a match no
    ''' further prompts appear.
    ''' </summary>
    Private Sub SearchAfterValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Validated, txtVorname.Validated, dtmGeburtsdatum.Validated, txtOrt.Validated, txtFirma2.Validated, txtFirma1.Validated
        If Not Me.InteressentAusDatenbank Then
            Dim bFirma As Boolean = cmbAnrede.Text = "Firma"
            Dim bOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
            Dim bPrivatkunde As Boolean = (Not bFirma And Not bOhneAnrede)

            If bPrivatkunde Then
                InteressentSchnellsuchen()
            Else
                InteressentSchnellsuchenFirma()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Concatenates one `ExportValue` fragment per control into a single string. Anrede is included
    ''' in every branch, because the three branches cover every Anrede.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim msg As String = ""

        ' Any exception is swallowed, and the text built up to the failing field is returned,
        ' which can be an empty string.
        Try
            With Me
                Dim bFirma As Boolean = cmbAnrede.Text = "Firma"
                Dim bOhneAnrede As Boolean = cmbAnrede.Text = "ohne Anrede"
                Dim bPrivatkunde As Boolean = (Not bFirma And Not bOhneAnrede)

                If bPrivatkunde Then
                    msg += mdlCommonFunction.ExportValue("Anrede", .cmbAnrede)
                    msg += mdlCommonFunction.ExportValue("Titel", .txtTitel)
                    msg += mdlCommonFunction.ExportValue("Vorname", .txtVorname)
                    msg += mdlCommonFunction.ExportValue("Name", .txtName)
                    msg += mdlCommonFunction.ExportValue("Namenszusatz", .txtNamenszusatz)
                    msg += mdlCommonFunction.ExportValue("Geburtsdatum", .dtmGeburtsdatum)
                    msg += mdlCommonFunction.ExportValue("Staatsangehörigkeit", .cmbStaatsangehoerigkeit)
                    msg += mdlCommonFunction.ExportValue("Familienstand", .cmbFamilienstand)
                    msg += mdlCommonFunction.ExportValue("SteuerID", .txtSteuerID)
                    msg += mdlCommonFunction.ExportValue("Geburtsname", .txtGeburtsname)
                    msg += mdlCommonFunction.ExportValue("Geburtsort", .txtGeburtsort)
                    msg += mdlCommonFunction.ExportValue("Geburtsland", .cmbGeburtsland)
                ElseIf bFirma Then
                    msg += mdlCommonFunction.ExportValue("Anrede", .cmbAnrede)
                    msg += mdlCommonFunction.ExportValue("Firma1", .txtFirma1)
                    msg += mdlCommonFunction.ExportValue("Firma2", .txtFirma2)
                    msg += mdlCommonFunction.ExportValue("Geschäftsführer", .txtGeschäftsführer)
                    msg += mdlCommonFunction.ExportValue("Rechtsform", .cmbRechtsform)
                    msg += mdlCommonFunction.ExportValue("Handelsregister", .txtHandelsregistereintrag)

                    msg += mdlCommonFunction.ExportValue("Branche", .cmbBranche)
                ElseIf bOhneAnrede Then
                    msg += mdlCommonFunction.ExportValue("Anrede", .cmbAnrede)
                    msg += mdlCommonFunction.ExportValue("Firma1", .txtFirma1)
                    msg += mdlCommonFunction.ExportValue("Firma2", .txtFirma2)
                    msg += mdlCommonFunction.ExportValue("Geschäftsführer", .txtGeschäftsführer)
                End If
                msg += mdlCommonFunction.ExportValue("StrasseNr", .txtStrasse)
                msg += mdlCommonFunction.ExportValue("Adresszusatz", .txtAdresszusatz)
                msg += mdlCommonFunction.ExportValue("PLZ", .txtPLZ)
                msg += mdlCommonFunction.ExportValue("Ort", .txtOrt)
                msg += mdlCommonFunction.ExportValue("Land", .txtLand)
                msg += mdlCommonFunction.ExportValue("Telefon", .txtTelefon)
                msg += mdlCommonFunction.ExportValue("Mobil", .txtMobil)
                msg += mdlCommonFunction.ExportValue("EMail", .txtMail)

                ' These payment fields are exported here but are not written to `clsInteressent`
                ' by `InteressentSpeichern`.
                msg += mdlCommonFunction.ExportValue("Beitragszahler", .cmbBeitragszahler)
                msg += mdlCommonFunction.ExportValue("Einzugsermächtigung", .optEinzugsermaechtigung)
                msg += mdlCommonFunction.ExportValue("Abbuchungstag", .cmbFaelligkeit)
                msg += mdlCommonFunction.ExportValue("IBAN", .txtIBAN)
                msg += mdlCommonFunction.ExportValue("BIC", .txtBIC)
                msg += mdlCommonFunction.ExportValue("Bank", .txtBank)
            End With
        Catch ex As Exception
        End Try

        Return msg
    End Function

    ''' <summary>
    ''' Fills the controls from an XML document read into `oXMLDoc`. Only a subset of the fields is
    ''' read; the others keep their current values.
    ''' </summary>
    Public Sub LoadFromXML2050(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")
        ' Every failing statement below is printed to the debug output and skipped, so one bad
        ' node or conversion does not stop the remaining fields from loading.
        On Error GoTo L0

        ' sBasenode must be empty or end with "/" because "PersDaten/..." is appended directly;
        ' for example "Vn/" gives "/RENTADOR/Antrag/Vn/PersDaten/Name".
        sBasenode = "/RENTADOR" & "/Antrag" & "/" & sBasenode
        ' Anrede is stored as a code: 0 to 3 map to Herr, Frau, Firma and ohne Anrede. Any other
        ' value, including a missing node, clears the combo.
        Select Case GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Anrede"))
            Case "0"
                Me.cmbAnrede.EditValue = "Herr"
            Case "1"
                Me.cmbAnrede.EditValue = "Frau"
            Case "2"
                Me.cmbAnrede.EditValue = "Firma"
            Case "3"
                Me.cmbAnrede.EditValue = "ohne Anrede"
            Case Else
                Me.cmbAnrede.EditValue = Nothing
        End Select

        Me.txtTitel.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Titel"))
        Me.txtName.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Name"))
        Me.txtVorname.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Vorname"))
        Me.txtAdresszusatz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Zustellvermerk"))
        Me.txtStrasse.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/StrasseNr"))
        Me.txtPLZ.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/PLZ"))
        Me.txtOrt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Wohnort"))
        ' The private phone node fills Telefon, and the TelefonG node fills the Mobil field.
        Me.txtTelefon.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/TelefonP"))
        Me.txtMobil.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/TelefonG"))
        Me.txtMail.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Mail"))

        ' The birth date is assigned as text, not through `EditValue`.
        Me.dtmGeburtsdatum.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Geburtsdatum"))
        txtHandelsregistereintrag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Handelsregister"))
        cmbStaatsangehoerigkeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Nationalitaet"))
        cmbRechtsform.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PersDaten/Rechtsform"))

        ' The node text is converted implicitly to an index. If the conversion fails, the error
        ' handler skips this line and the selection stays unchanged.
        Me.optEinzugsermaechtigung.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bankverbindung/Einzugsermächtigung"))
        txtBank.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bankverbindung/Bank"))


        Exit Sub

L0:
        Debug.Print(Err.Description)
        Resume Next

    End Sub


End Class
