' Turns the state of the group accident insurance application form (frmAntragGruppenunfall and its
' panels) into a one-row DataTable of display strings, and deletes bookmarked passages that do not
' apply from a RichEditDocumentServer document. FormData and FormData2 first add all columns
' through the *_AddCol methods and only then fill one new row through the *_InsertFields methods,
' because fill methods write into columns created by other groups. DeleteSelections stores the
' document server in m_oRTF before any RemoveSelection call, then runs removal passes keyed by
' bookmark name, including per-group names with the suffixes g01 to g20 and v01 to v20. Most fill
' and removal methods use On Error with Resume Next, so a failing field shows a message box and
' the remaining fields are still processed. Small Shared helpers turn booleans and radio-group
' indexes into the German wording used in these fields.
Imports Tarifrechner.mdlCommonFunction

Public Class clsRTFAusgabeUnfall

    Public Property RTFString As String

    ''' <summary>
    ''' Document whose bookmarks are deleted; only DeleteSelections assigns it, so RemoveSelection
    ''' and every DelSelections/Remove method depend on DeleteSelections having run first in the
    ''' same instance.
    ''' </summary>
    Private m_oRTF As DevExpress.XtraRichEdit.RichEditDocumentServer

    ''' <summary>
    ''' Builds the full application table named "Unfallversicherung" with one row. Every column is
    ''' created through Columns.Add(name), which gives String columns, so numbers and dates written
    ''' later are stored as their string form. Columns that no fill method touches for the chosen
    ''' product stay DBNull in the returned row.
    ''' </summary>
    Public Shared Function FormData(ByRef oAntrag As frmAntragGruppenunfall) As DataTable
        Dim oDS As New DataSet
        Dim oDT As DataTable = oDS.Tables.Add("Unfallversicherung")
        Dim oRow As DataRow
        Try
            ' All column groups are added before any value is written: fill methods cross groups,
            ' for example Antrag_InsertFields writes "Rechtsform" and Dokument_InsertAnschrift
            ' writes "Ansprache_Kunde", both created by Dokument_AddAntragskopf, and indexing a
            ' DataRow by an unknown column name throws.
            Dokument_AddCol(oDT)
            Antrag_AddCol(oDT)
            Dokument_AddAnschrift(oDT)
            Dokument_AddAntragskopf(oDT)
            Vermittler_AddCol(oDT)

            FragebogenVorschaeden_AddCol(oDT)
            Gruppen_AddCol(oDT)
        Catch exError As Exception
            MsgBox(exError.Message)
        End Try

        ' NewRow creates a row with the table's schema but does not attach it; it only becomes
        ' part of the table at Rows.Add after all fill methods have run.
        oRow = oDT.NewRow

        Dim iGruppe As Int16
        Dim iVerein As Int16
        Try
            Dokument_InsertFields(oAntrag, oRow)
            Antrag_InsertFields(oAntrag, oRow)
            Dokument_InsertAnschrift(oAntrag, oRow)
            Dokument_InsertAntragskopf(oAntrag, oRow)
            Vermittler_InsertFields(oAntrag, oRow)

            FragebogenVorschaeden_InsertFields(oAntrag, oRow)
            ' Visits all 20 group slots; Gruppen_InsertFields and Verein_InsertFields return at
            ' once for slots whose group does not exist, leaving those columns DBNull.
            For iGruppe = 1 To 20
                Gruppen_InsertFields(oAntrag, oRow, iGruppe)
            Next
            For iVerein = 1 To 20
                Verein_InsertFields(oAntrag, oRow, iVerein)
            Next
            ' Runs after the Verein loop on purpose: for the Bauhelfer product it writes into the
            ' v01 columns and blanks Kundengruppe and Umsatzsumme, so its values are the final
            ' ones for those fields.
            Bauhelfer_InsertFields(oAntrag, oRow)
        Catch exError As Exception
            MsgBox(exError.Message)
        End Try
        ' Debug output only; prints the number of columns created, which is the number of fields
        ' the row offers.
        Debug.Print(String.Format("{0} Felder stehen bereit!", oDT.Columns.Count))
        oDT.Rows.Add(oRow)

        Return oDT
    End Function

    ''' <summary>
    ''' Builds a smaller single-row table for one insured person: only the general document columns
    ''' and the person columns are created, then filled by Dokument_InsertFields and PersonDoc. The
    ''' customer passed in oAntrag supplies only the general fields and the Versicherungsnehmer
    ''' name.
    ''' </summary>
    Public Shared Function FormData2(ByRef oAntrag As frmAntragGruppenunfall, ByRef oPerson As ucDetailPersonen) As DataTable
        Dim oDS As New DataSet
        Dim oDT As DataTable = oDS.Tables.Add("Unfallversicherung")
        Dim oRow As DataRow

        Try
            Dokument_AddCol(oDT)
            Dokument_AddColPerson(oDT)
        Catch exError As Exception
            MsgBox(exError.Message)
        End Try

        oRow = oDT.NewRow

        Try
            Dokument_InsertFields(oAntrag, oRow)
            PersonDoc(oAntrag, oRow, oPerson)
        Catch exError As Exception
            MsgBox(exError.Message)
        End Try

        Debug.Print(String.Format("{0} Felder stehen bereit!", oDT.Columns.Count))
        oDT.Rows.Add(oRow)

        Return oDT
    End Function

    ''' <summary>
    ''' Creates the eight columns that PersonDoc fills; both must stay in step, since PersonDoc
    ''' indexes these names directly.
    ''' </summary>
    Private Shared Sub Dokument_AddColPerson(ByRef oDT As DataTable)
        oDT.Columns.Add("VersPersonName")
        oDT.Columns.Add("VersPersonVorname")
        oDT.Columns.Add("VersPersonGebDatum")
        oDT.Columns.Add("VersPersonFrage1")
        oDT.Columns.Add("VersPersonFrage2")
        oDT.Columns.Add("VersPersonFrage3")
        oDT.Columns.Add("Bezugsberechtigter")
        oDT.Columns.Add("Versicherungsnehmer")
    End Sub

    ''' <summary>
    ''' Fills the insured-person columns from the person panel and the policyholder name from the
    ''' application's customer panel. The three health questions are encoded as numbers where 1
    ''' selects the negative wording; any other value selects the positive wording plus the panel's
    ''' detail text.
    ''' </summary>
    Public Shared Sub PersonDoc(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow, ByRef oPerson As ucDetailPersonen)

        Dim bFirma As Boolean
        Dim bNoAnrede As Boolean
        Dim bPrivat As Boolean

        Dim sAnredeKurz As String = ""
        Dim sName As String = ""
        Dim sFirmenzusatz As String = ""
        Dim sGeschäftsführer As String = ""
        Dim sStrasse As String = ""
        Dim sAdresszusatz As String = ""
        Dim sPLZOrt As String = ""

        'Versicherte Person
        With oPerson
            oRow("VersPersonName") = .txtNachname.Text
            oRow("VersPersonVorname") = .txtVorname.Text
            oRow("VersPersonGebDatum") = .dtmGeburtsdatum.Text

            ' Frage1 = 1 yields the "no illnesses" sentence; every other value, including 0,
            ' yields the "has illnesses" sentence followed by a line break and the entered
            ' Krankheiten text.
            If .Frage1 = 1 Then
                oRow("VersPersonFrage1") = "Die zu versichernde Person hat keine erheblichen Krankheiten oder Gebrechen."
            Else
                oRow("VersPersonFrage1") = "Die zu versichernde Person hat erheblichen Krankheiten oder Gebrechen." & vbNewLine & .Krankheiten
            End If

            If .Frage2 = 1 Then
                oRow("VersPersonFrage2") = "Die zu versichernde Person hat in den letzten 5 Jahren keine Unfallverletzungen erlitten."
            Else
                ' Placeholder {3} is the line break, so the detail part becomes three lines:
                ' number of accidents, year of the last accident, and the description of injuries.
                oRow("VersPersonFrage2") = "Die zu versichernde Person hat in den letzten 5 Jahren Unfallverletzungen erlitten." & vbNewLine & String.Format("Anzahl der Unfälle: {0}{3}Jahr des letzten Unfalls {1}{3}Art und Umfang zu den Unfallverletzungen: {2}", .AnzahlUnfälle, .JahrUnfall, .Unfall, vbNewLine)
            End If

            If .Frage3 = 1 Then
                oRow("VersPersonFrage3") = "Bei der zu versichernden Person besteht keine Kurzsichtigkeit ab -8 Dioptrien."
            Else
                ' The entered Sehstärke is inserted as-is between fixed text, so an empty entry
                ' still produces the sentence with a blank value.
                oRow("VersPersonFrage3") = "Bei der zu versichernden Person besteht eine Kurzsichtigkeit ab -8 Dioptrien; Sehstärke " & .Sehstärke & " Dioptrin."
            End If

            ' Joined as "Vorname Name" with a single space, so two empty fields give a value of
            ' one space rather than an empty string.
            oRow("Bezugsberechtigter") = .BezugsberechtigterVorname() & " " & .BezugsberechtigterName()
        End With


        'Versicherungsnehmer
        With oAntrag.objInteressent
            ' A customer counts as private unless the salutation text is exactly "Firma" or "ohne
            ' Anrede"; an empty salutation therefore also takes the private branch.
            bFirma = (.cmbAnrede.Text = "Firma")
            bNoAnrede = (.cmbAnrede.Text = "ohne Anrede")
            bPrivat = ((Not bFirma) And (Not bNoAnrede))
            If bPrivat Then
                ' Title, first name and last name are joined in that order and trimmed, so an
                ' empty title leaves no leading space, e.g. "" + "Vorname" + "Name" gives "Vorname
                ' Name".
                sName = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
                oRow("Versicherungsnehmer") = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim

            Else
                sName = .txtFirma1.Text
                sFirmenzusatz = .txtFirma2.Text
                sGeschäftsführer = .txtGeschäftsführer.Text
                ' Company customers use both company lines joined by one space and trimmed, so an
                ' empty second line leaves just the first.
                oRow("Versicherungsnehmer") = String.Format("{0} {1}", .txtFirma1.Text, .txtFirma2.Text).Trim
            End If

        End With


    End Sub

    ''' <summary>
    ''' Returns the Description of the selected radio item, or an empty string when nothing is
    ''' selected (SelectedIndex -1), which would otherwise be an invalid index into Items.
    ''' </summary>
    Public Shared Function GetOptionString(ByRef oOption As DevExpress.XtraEditors.RadioGroup) As String
        If oOption.SelectedIndex = -1 Then Return ""
        Return oOption.Properties.Items(oOption.SelectedIndex).Description
    End Function

    ''' <summary>
    ''' Maps a condition to the German "ja"/"nein" wording used in the document fields.
    ''' </summary>
    Public Shared Function JaNein(ByVal bValue As Boolean) As String
        If bValue = True Then Return "ja"
        Return "nein"
    End Function

    ''' <summary>
    ''' Maps a condition to "vereinbart"/"nicht vereinbart", the wording used for agreed or not
    ''' agreed coverage items.
    ''' </summary>
    Public Shared Function VereinbartNicht(ByVal bValue As Boolean) As String
        If bValue = True Then Return "vereinbart"
        Return "nicht vereinbart"
    End Function

    Public Shared Function NICHTbeiOptionNein(ByVal iSelectedIndex As Int16) As String
        ' This text is added if the condition is True. 
        'Selected Index 1 --- nein
        If iSelectedIndex = 1 Then Return "nicht "
        ' Index 0, 2 and -1 (no selection) all fall through here, so only an explicit second
        ' option inserts the negation.
        Return ""
    End Function

    Public Shared Function NICHTbeiNot(ByVal b As Boolean) As String
        ' This text is added if the condition is not True. 
        If Not b Then Return "nicht "
        Return ""
    End Function

    Public Shared Function KEINEbeiNot(ByVal b As Boolean) As String
        ' This text is added if the condition is not True. 
        If Not b Then Return "keine "
        ' The trailing space lets callers concatenate the result directly before a noun; the True
        ' case contributes nothing.
        Return ""
    End Function

    Public Shared Function KEINEbeiOptionJa(ByVal iSelectedIndex As Int16) As String
        ' This text is added if the condition is True. 
        'Selected Index 0 --- ja
        If iSelectedIndex = 0 Then Return "keine "
        ' Any index other than 0, including -1 when nothing is selected, contributes nothing.
        Return ""
    End Function

    Public Shared Function KEINEbeiOptionNein(ByVal iSelectedIndex As Int16) As String
        ' This text is added if the condition is True. 
        'Selected Index 1 --- nein
        If iSelectedIndex = 1 Then Return "keine "
        ' As with the other option helpers, only index 1 produces text; 0, 2 and -1 yield an empty
        ' string.
        Return ""
    End Function

    ''' <summary>
    ''' Index 0 gives "ein ", every other index including -1 gives "kein ", so an unanswered option
    ''' reads as the negative article; both results end with a space for direct concatenation.
    ''' </summary>
    Public Shared Function EINKEIN(ByVal iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "ein "
        Return "kein "
    End Function

    ''' <summary>
    ''' Same mapping as EINKEIN for feminine nouns: only index 0 gives "eine ".
    ''' </summary>
    Public Shared Function EINEKEINE(ByVal iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "eine "
        Return "keine "
    End Function

    ''' <summary>
    ''' Same mapping as EINKEIN for the masculine accusative: only index 0 gives "einen ".
    ''' </summary>
    Public Shared Function EINENKEINEN(ByVal iSelectedIndex As Int16) As String
        If iSelectedIndex = 0 Then Return "einen "
        Return "keinen "
    End Function

    ''' <summary>
    ''' Deletes the whole range of the named bookmark from m_oRTF. A missing bookmark is tolerated:
    ''' a Nothing result skips the deletion, and any exception is only written to debug output, so
    ''' callers may ask for names that a template does not contain or that were already removed.
    ''' </summary>
    Private Sub RemoveSelection(ByVal sBookmark As String)
        Try
            Dim RTFBMk As DevExpress.XtraRichEdit.API.Native.Bookmark = m_oRTF.Document.Bookmarks(sBookmark)

            If Not RTFBMk Is Nothing Then
                ' The deletion goes through the document selection, so the bookmark is selected
                ' first and then the current selection is deleted; the two calls must stay in this
                ' order.
                m_oRTF.Document.SelectBookmark(RTFBMk)
                m_oRTF.Document.Delete(m_oRTF.Document.Selection)
                RTFBMk = Nothing
            End If
        Catch exError As Exception
            Debug.Print(exError.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point for pruning the template. It stores the document server first, then runs
    ''' the general, special-line, deductible and product-specific passes, then the per-group passes
    ''' for all 20 slots, and finally decides on the service appendix.
    ''' </summary>
    Public Sub DeleteSelections(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRTF As DevExpress.XtraRichEdit.RichEditDocumentServer)
        Dim iGruppe As Int16
        ' Must come before any removal call, because RemoveSelection reads only the field and
        ' never the parameter.
        m_oRTF = oRTF
        DelSelectionsAllg(oAntrag)
        DelSelectionsBesondereZeilen(oAntrag)
        DelSelectionsSelbstbehalte(oAntrag)
        DelSelectionsGUV(oAntrag)

        ' Gruppen_Remove checks existence of each company and club group itself, so all 20 slots
        ' are passed without filtering.
        For iGruppe = 1 To 20
            Gruppen_Remove(oAntrag, iGruppe)
        Next

        RemoveAnlageService(oAntrag)

    End Sub

    ''' <summary>
    ''' Removes passages that depend on the product variant, customer type, payment method and the
    ''' prior-insurance and prior-claims answers.
    ''' </summary>
    Private Sub DelSelectionsAllg(ByRef oAntrag As frmAntragGruppenunfall)
        ' The handler reports the error and resumes with the next statement, so one failing test
        ' does not stop the remaining removals.
        On Error GoTo lbl_Error
        Dim iVerein As Int16

        With oAntrag
            ' For the Bauhelfer product the recurring-payment and non-Bauhelfer passages go,
            ' together with every club and company group block; for all other products the
            ' Bauhelfer-only passages and the one-off payment text go.
            If .Modell4 Then
                RemoveSelection("Bauhelfer_1")
                RemoveSelection("Bauhelfer_2")
                RemoveSelection("Bauhelfer_3")
                RemoveSelection("Bauhelfer_5")
                RemoveSelection("Bauhelfer_6")
                RemoveSelection("Bauhelfer_7")
                RemoveSelection("Zahlung_wiederkehrend")
                RemoveSelection("Bauhelfer_9")
                ' Bookmark names carry a two-digit suffix, e.g. slot 7 gives "Verein_v07" and
                ' "Betrieb_g07".
                For iVerein = 1 To 20
                    RemoveSelection(String.Format("Verein_v{0:00}", iVerein))
                    RemoveSelection(String.Format("Betrieb_g{0:00}", iVerein))
                Next
            Else
                RemoveSelection("ProduktinfoBauhelfer")
                RemoveSelection("BauhelferInformationsblatt")
                RemoveSelection("Bauhelfer_4")
                RemoveSelection("Bauhelfer")
                RemoveSelection("Bauhelfer_8")
                RemoveSelection("Zahlung_einmalig")
                RemoveSelection("Bauhelfer_10")
            End If

            ' Salutation index 2 or 3 is treated as a company customer here; indexes 0 and 1 as
            ' private. This test is independent of IstPrivatKunde used below.
            If .objInteressent.cmbAnrede.SelectedIndex = 2 Or oAntrag.objInteressent.cmbAnrede.SelectedIndex = 3 Then
                'Firma oder 'Frau & Herr'  -- Anrede 'ohne') Firmenkunden
                RemoveSelection("Privatkunde")
            Else
                'Herr oder Frau
                'Privatkunden
                RemoveSelection("Firmenkunde")
            End If

            ' Keeps exactly one of the two address blocks: the private one for private customers,
            ' the company one otherwise.
            If oAntrag.objInteressent.IstPrivatKunde Then
                'Privatkunden
                RemoveSelection("BlockAnschriftFirma")
            Else
                'Firmenkunden
                RemoveSelection("BlockAnschriftPrivat")
            End If

            If oAntrag.objInteressent.IstPrivatKunde Then
                'Privatkunden
                RemoveSelection("Firmenkunde")
            Else
                'Firmenkunden
                RemoveSelection("Privatkunde")
            End If


            ' Only option 0 of the direct-debit question keeps the direct-debit block; any other
            ' index, including no selection, removes it.
            If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex <> 0 Then
                'keine Einzugsermächtigung
                RemoveSelection("BlockLastschrift")
            End If

            ' The acceptance reservation for prior claims is kept only when prior claims were
            ' answered with option 0 and the application is not in GID mode.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> 0 Or oAntrag.IsGID Then
                'bei Vorschäden oder bei GID kein Anahmevorbehalt vorsehen
                RemoveSelection("AnnahmevorbehaltVorschäden")
            End If

            ' An unanswered prior-claims question removes the whole prior-claims block.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
                RemoveSelection("BlockVorschäden")
            End If

            ' The three prior-insurance blocks are removed under the same unanswered condition,
            ' each by its own bookmark name.
            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen")
            End If

            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen1")
            End If

            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen2")
            End If


            ' Each answer has a checked and an empty box in the template; removal leaves one of
            ' them. For option 2 or no answer both checked boxes go, so both boxes print empty and
            ' the proposal wording stays; for option 0 or 1 the proposal wording goes instead.
            If (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2) Or (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1) Then
                RemoveSelection("Antrag_Vorversicherung_ja_Check")
                RemoveSelection("Antrag_Vorversicherung_nein_Check")
            Else
                RemoveSelection("Vorschlag_Vorversicherung")
                ' Option 0 removes the empty "ja" box and the checked "nein" box, leaving "ja"
                ' checked and "nein" empty; option 1 below does the mirror image.
                If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Vorversicherung_ja_Box")
                    RemoveSelection("Antrag_Vorversicherung_nein_Check")
                Else
                    If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Box")
                    Else
                        'Fehler
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Check")
                    End If
                End If
            End If

            ' Same box logic as for prior insurance, applied to the prior-claims answer with its
            ' own bookmark names.
            If (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2) Or (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1) Then
                RemoveSelection("Antrag_Vorschäden_ja_Check")
                RemoveSelection("Antrag_Vorschäden_nein_Check")
            Else
                RemoveSelection("Vorschlag_Vorschäden")
                If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Vorschäden_ja_Box")
                    RemoveSelection("Antrag_Vorschäden_nein_Check")
                Else
                    If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Vorschäden_ja_Check")
                        RemoveSelection("Antrag_Vorschäden_nein_Box")
                    Else
                        'Fehler
                        RemoveSelection("Antrag_Vorschäden_ja_Check")
                        RemoveSelection("Antrag_Vorschäden_nein_Check")
                    End If
                End If
            End If


            ' The combined proposal text is removed only when both questions were answered with
            ' option 0 or 1; if either is open or has option 2 it stays.
            If (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex <> -1) And (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> -1) Then
                If (Not (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2)) And (Not (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2)) Then
                    RemoveSelection("Vorschlag_VorversicherungVorschäden")
                End If
            End If


            ' Removed unconditionally, whatever the answers.
            RemoveSelection("Vorschlag_Annahme")

            If (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex <> -1) And (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> -1) Then
                If (Not (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2)) And (Not (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2)) Then
                    RemoveSelection("BlockVorversicherungVorschäden")
                End If
            End If

            ' The SEPA block is removed only when the payment mode index is not 3 and the
            ' direct-debit answer is option 1; other combinations keep it.
            If .objAllgemeineFragen.optZahlweise.SelectedIndex <> 3 And oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 1 Then
                RemoveSelection("Antrag_SEPA")
            End If

            ' The separate-payer SEPA passage stays only when the payer combo has index 1.
            If oAntrag.objInteressent.cmbBeitragszahler.SelectedIndex <> 1 Then
                RemoveSelection("Antrag_SEPABeitragszahler")
            End If

            ' When the application needs no health questions, the ownership passage and the
            ' site-plan attachment are removed together.
            If Not oAntrag.GesundheitsfragenErforderlich() Then
                RemoveSelection("Antrag_Besitzverhältnisse")
                RemoveSelection("AnlageFB_Lageplan")
            End If

        End With

        Exit Sub
lbl_Error:
        ' Reports through the message helper of mdlCommonFunction and then resumes after the
        ' failing statement.
        mdlCommonFunction.RentadorMsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Removes the long-term discount lines when no Laufzeitrabatt applies and always removes the
    ''' special discount line.
    ''' </summary>
    Private Sub DelSelectionsBesondereZeilen(ByRef oAntrag As frmAntragGruppenunfall)
        On Error GoTo lbl_Error

        With oAntrag
            'beim Laufzeitrabatt
            If Not .objAllgemeineFragen.Laufzeitrabatt Then
                RemoveSelection("Dauernachlasszeile")
            End If

            If Not .objAllgemeineFragen.Laufzeitrabatt Then
                RemoveSelection("Antrag_Dauernachlasszeile")
            End If

            ' Removed regardless of any discount value.
            RemoveSelection("Sondernachlasszeile")

        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("DelSelectionsTransport: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Product-specific pruning: discount and surcharge lines first, then per product the
    ''' risk-question boxes and the club or company group blocks, then the same discount lines as
    ''' DelSelectionsBesondereZeilen. Repeated names are harmless because RemoveSelection tolerates
    ''' bookmarks that are no longer present.
    ''' </summary>
    Private Sub DelSelectionsGUV(ByRef oAntrag As frmAntragGruppenunfall)
        On Error GoTo lbl_Error

        Dim iVerein As Int16
        Dim iGruppe As Int16

        With oAntrag
            ' The long-term discount lines survive only when a discount amount other than 0
            ' exists; special discount and risk surcharge lines are always removed.
            If oAntrag.Dauernachlass = 0 Then
                RemoveSelection("Dauernachlass1")
            End If
            RemoveSelection("Sondernachlass1")
            RemoveSelection("Risikozuschlag1")
            If oAntrag.Dauernachlass = 0 Then
                RemoveSelection("Dauernachlass2")
            End If
            RemoveSelection("Sondernachlass2")
            RemoveSelection("Risikozuschlag2")
            ' A payment-mode surcharge rate of 0 removes the instalment surcharge line.
            If .ZahlweiseZuschlagSatz = 0 Then
                RemoveSelection("Ratenzahlungszuschlag")
            End If

            ' Company product: all club blocks go, company blocks only for slots without a company
            ' group.
            If oAntrag.Modell1 Then

                RemoveSelection("Verein")

                ' When residence in Germany is required, the checked "ja" box and the empty "nein"
                ' box are removed, so "nein" prints checked; otherwise "ja" prints checked.
                If .AnfragePflichtWohnsitz Then
                    'Nur Personen, die ihren Wohnsitz in Deutschland haben, können versichert werden -> nein
                    RemoveSelection("Angestellte_ja_Check")
                    RemoveSelection("Angestellte_nein_Box")
                Else
                    'Nur Personen, die ihren Wohnsitz in Deutschland haben, können versichert werden -> ja
                    RemoveSelection("Angestellte_ja_Box")
                    RemoveSelection("Angestellte_nein_Check")
                End If


                ' Option 0 of the first risk question removes its empty box and the checked box of
                ' the second question, plus both checked boxes of the follow-up, so the follow-up
                ' prints unanswered. Any other option keeps the follow-up and marks it by the
                ' second risk answer.
                If oAntrag.objGUVBetrieb.optGUB03_01.SelectedIndex = 0 Then
                    RemoveSelection("Risikoangaben11_box")
                    RemoveSelection("Risikoangaben12_check")
                    RemoveSelection("Risikoangaben121_check_nein")
                    RemoveSelection("Risikoangaben121_check_ja")
                Else

                    RemoveSelection("Risikoangaben12_box")
                    RemoveSelection("Risikoangaben11_check")
                    If oAntrag.objGUVBetrieb.optGUB03_02.SelectedIndex = 0 Then
                        RemoveSelection("Risikoangaben121_box_ja")
                        RemoveSelection("Risikoangaben121_check_nein")
                    Else
                        RemoveSelection("Risikoangaben121_box_nein")
                        RemoveSelection("Risikoangaben121_check_ja")
                    End If

                End If
                ' Checks all 20 slots; a company group keeps its block only if it exists.
                For iVerein = 1 To 20
                    RemoveSelection(String.Format("Verein_v{0:00}", iVerein))

                    If Not oAntrag.ExistiertBetrieb(iVerein) Then
                        RemoveSelection(String.Format("Betrieb_g{0:00}", iVerein))
                    End If
                Next

            ElseIf oAntrag.Modell2 Then
                ' Club products remove the company block and fix the members question: the empty
                ' "ja" box and checked "nein" box go, so "ja" prints checked.
                RemoveSelection("Betrieb")
                RemoveSelection("Mitglieder_ja_Box")
                RemoveSelection("Mitglieder_nein_Check")

                If oAntrag.objGUVSportvereine.optGUB03_01.SelectedIndex = 0 Then
                    RemoveSelection("Risikoangaben11_box")
                    RemoveSelection("Risikoangaben12_check")
                    RemoveSelection("Risikoangaben121_check_nein")
                    RemoveSelection("Risikoangaben121_check_ja")
                Else

                    RemoveSelection("Risikoangaben12_box")
                    RemoveSelection("Risikoangaben11_check")
                    If oAntrag.objGUVSportvereine.optGUB03_02.SelectedIndex = 0 Then
                        RemoveSelection("Risikoangaben121_box_ja")
                        RemoveSelection("Risikoangaben121_check_nein")
                    Else
                        RemoveSelection("Risikoangaben121_box_nein")
                        RemoveSelection("Risikoangaben121_check_ja")
                    End If

                End If

                ' The member variant of the risk questions always keeps the second answer, and its
                ' follow-up is marked by optGUB03_02Mitglieder: option 0 leaves "ja" checked,
                ' anything else "nein".
                RemoveSelection("Risikoangaben12V_box")
                RemoveSelection("Risikoangaben11V_check")
                If oAntrag.objGUVSportvereine.optGUB03_02Mitglieder.SelectedIndex = 0 Then
                    RemoveSelection("Risikoangaben121V_box_ja")
                    RemoveSelection("Risikoangaben121V_check_nein")
                Else
                    RemoveSelection("Risikoangaben121V_box_nein")
                    RemoveSelection("Risikoangaben121V_check_ja")
                End If

                ' Club and company blocks are each kept only for existing groups in that slot.
                For iVerein = 1 To 20
                    If Not oAntrag.ExistiertVerein(iVerein) Then
                        RemoveSelection(String.Format("Verein_v{0:00}", iVerein))
                    End If
                    If Not oAntrag.ExistiertBetrieb(iVerein) Then
                        RemoveSelection(String.Format("Betrieb_g{0:00}", iVerein))
                    End If
                Next
            ElseIf oAntrag.Modell3 Then
                ' Same pruning as the sports-club branch, but every answer is read from the
                ' objGUVVereine panel instead of objGUVSportvereine.
                RemoveSelection("Betrieb")
                RemoveSelection("Mitglieder_ja_Box")
                RemoveSelection("Mitglieder_nein_Check")

                If oAntrag.objGUVVereine.optGUB03_01.SelectedIndex = 0 Then
                    RemoveSelection("Risikoangaben11_box")
                    RemoveSelection("Risikoangaben12_check")
                    RemoveSelection("Risikoangaben121_check_nein")
                    RemoveSelection("Risikoangaben121_check_ja")
                Else

                    RemoveSelection("Risikoangaben12_box")
                    RemoveSelection("Risikoangaben11_check")
                    If oAntrag.objGUVVereine.optGUB03_02.SelectedIndex = 0 Then
                        RemoveSelection("Risikoangaben121_box_ja")
                        RemoveSelection("Risikoangaben121_check_nein")
                    Else
                        RemoveSelection("Risikoangaben121_box_nein")
                        RemoveSelection("Risikoangaben121_check_ja")
                    End If

                End If

                RemoveSelection("Risikoangaben12V_box")
                RemoveSelection("Risikoangaben11V_check")
                If oAntrag.objGUVVereine.optGUB03_02Mitglieder.SelectedIndex = 0 Then
                    RemoveSelection("Risikoangaben121V_box_ja")
                    RemoveSelection("Risikoangaben121V_check_nein")
                Else
                    RemoveSelection("Risikoangaben121V_box_nein")
                    RemoveSelection("Risikoangaben121V_check_ja")
                End If

                For iGruppe = 1 To 20
                    If Not oAntrag.ExistiertVerein(iGruppe) Then
                        RemoveSelection(String.Format("Verein_v{0:00}", iGruppe))
                    End If
                    If Not oAntrag.ExistiertBetrieb(iGruppe) Then
                        RemoveSelection(String.Format("Betrieb_g{0:00}", iGruppe))
                    End If
                Next
            End If


        End With

        'beim Laufzeitrabatt
        If Not oAntrag.objAllgemeineFragen.Laufzeitrabatt Then
            ' Repeats the discount-line removal of DelSelectionsBesondereZeilen; with the bookmark
            ' already gone the second call changes nothing.
            RemoveSelection("Dauernachlasszeile")
        End If

        If Not oAntrag.objAllgemeineFragen.Laufzeitrabatt Then
            RemoveSelection("Antrag_Dauernachlasszeile")
        End If

        RemoveSelection("Sondernachlasszeile")

        Exit Sub
lbl_Error:
        MsgBox(String.Format("DelSelectionsTransport: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    Private Sub DelSelectionsSelbstbehalte(ByRef oAntrag As frmAntragGruppenunfall)
        On Error GoTo lbl_Error

        Exit Sub
lbl_Error:
        MsgBox(String.Format("DelSelectionsSelbstbehalte: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Builds tab-separated lines "Ziffer, Klartext, Erhöhung" from the grid, one per row with a
    ''' non-empty increase. Example: a row with Ziffer "1", Klartext "Text" and Erhöhung " 500 € "
    ''' yields tab, "1", tab, "Text", tab, "500 EUR" and a line break.
    ''' </summary>
    Private Shared Function GetPDTexte(ByRef oGrid As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Dim sText As String = ""

        Try
            Dim iRow As Int16
            Dim sZiffer As String
            Dim sKlartext As String
            Dim sErhoehung As String

            ' Rows whose increase cell is DBNull or blank after trimming are skipped completely,
            ' so they add no line.
            For iRow = 0 To oGrid.RowCount - 1
                sZiffer = oGrid.GetRowCellValue(iRow, "cZiffer")
                sKlartext = oGrid.GetRowCellValue(iRow, "cKlartext")
                sErhoehung = ""
                If Not IsDBNull(oGrid.GetRowCellValue(iRow, "cErhoehung")) Then
                    sErhoehung = oGrid.GetRowCellValue(iRow, "cErhoehung")
                    ' The euro sign is replaced by the letters "EUR" before trimming, so the
                    ' comparison with "" sees the trimmed text.
                    sErhoehung = Replace(sErhoehung, "€", "EUR")
                    sErhoehung = Trim(sErhoehung)

                    If Not sErhoehung = "" Then
                        sText = sText & vbTab & sZiffer & vbTab & sKlartext & vbTab & sErhoehung & vbNewLine
                    End If
                End If
            Next
        Catch exError As Exception
            ' Any exception ends the loop; the text built from earlier rows is still returned.
            Debug.Print(exError.Message)
        End Try

        Return sText

    End Function

    Private Shared Function Entschaedigungsgrenzen(ByRef oAntrag As frmAntragGruppenunfall) As String
        On Error Resume Next
        Dim sText As String = ""

        With oAntrag

        End With

        Return sText

    End Function

    ''' <summary>
    ''' Creates the general columns needed by both FormData and FormData2: footer, version, tariff
    ''' metadata, current date and the truthfulness hint.
    ''' </summary>
    Private Shared Sub Dokument_AddCol(ByRef oDT As DataTable)
        'Zeilen aufbauen
        oDT.Columns.Add("Footer_Left")
        oDT.Columns.Add("Footer_Right")

        oDT.Columns.Add("Version")
        oDT.Columns.Add("Tarifstand")
        oDT.Columns.Add("Tarifierung")
        oDT.Columns.Add("Aufsichtsrat")
        oDT.Columns.Add("Vorstand1")
        oDT.Columns.Add("Vorstand2")
        oDT.Columns.Add("Datum")

        oDT.Columns.Add("HinweisWahrheit")
    End Sub

    ''' <summary>
    ''' Fills the general columns from the application form and module-level settings; values not
    ''' covered by a branch remain DBNull.
    ''' </summary>
    Private Shared Sub Dokument_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        With oAntrag
            ' With FremdLogo set, the right footer keeps only the lead-in phrase without a group
            ' name.
            If FremdLogo Then
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der "
            Else
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der Rentador Gruppe"
            End If

            ' ApplicationLevel 1, 2 or 3 appends a short suffix to the assembly version; any other
            ' level leaves Version empty.
            If ApplicationLevel = 1 Then
                oRow("Version") = String.Format("{0} {1}", My.Application.Info.Version.ToString, "gid")
            ElseIf ApplicationLevel = 2 Then
                oRow("Version") = String.Format("{0} {1}", My.Application.Info.Version.ToString, "gso")
            ElseIf ApplicationLevel = 3 Then
                oRow("Version") = String.Format("{0} {1}", My.Application.Info.Version.ToString, "vfs")
            End If

            oRow("Tarifstand") = .KonditionenStand
            oRow("Tarifierung") = .Vorgang
            oRow("Aufsichtsrat") = .Aufsichtsrat
            oRow("Vorstand1") = .Vorstand1
            oRow("Vorstand2") = .Vorstand2
            ' Today's date in day.month.year form, e.g. the 5th of March is written "05.03."
            ' followed by the four-digit year.
            oRow("Datum") = Format(Today, "dd.MM.yyyy")

            ' Only prior-claims option 0 gives the short hint; every other index, including no
            ' answer, adds the requirement of no claims in the last five years.
            If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten voraus."
            Else
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten und die Schadensfreiheit bei dem zu versichernden Risiko in den letzten 5 Jahren voraus."
            End If

        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Creates the product, contract-term, payment, risk, premium and text columns that
    ''' Antrag_InsertFields and Bauhelfer_InsertFields fill.
    ''' </summary>
    Private Shared Sub Antrag_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("Produkt")
        oDT.Columns.Add("ProduktGeschaeftsversicherung")
        oDT.Columns.Add("ProduktGeschaeftsversicherungKlein")
        oDT.Columns.Add("Produkt_Zielgruppe")
        oDT.Columns.Add("Abgelehnt")
        oDT.Columns.Add("Versicherungen")
        oDT.Columns.Add("Vorschaeden")
        oDT.Columns.Add("Versicherungsbeginn")
        oDT.Columns.Add("Versicherungsablauf")
        oDT.Columns.Add("Vertragsbeginn")
        oDT.Columns.Add("VertragsbeginnPlus3Monate")
        oDT.Columns.Add("Laufzeit")
        oDT.Columns.Add("Laufzeit_Einheit")

        oDT.Columns.Add("Zahlungsweise")
        oDT.Columns.Add("Betriebsart")
        oDT.Columns.Add("Gründungsjahr")
        oDT.Columns.Add("Existenzgruender")
        oDT.Columns.Add("Betriebsartenbeschreibung")

        oDT.Columns.Add("KompetenztraegerBeitrag")
        oDT.Columns.Add("KompetenztraegerAnnahme")

        oDT.Columns.Add("RKZ")
        oDT.Columns.Add("Risikogruppe")
        oDT.Columns.Add("Zone_ED")
        oDT.Columns.Add("Sicherheitsklasse")

        oDT.Columns.Add("Risiko_Strasse")
        oDT.Columns.Add("Risiko_PLZ_Ort")
        oDT.Columns.Add("Risiko_PLZ")
        oDT.Columns.Add("Risiko_Ort")

        oDT.Columns.Add("Anlagenliste")
        oDT.Columns.Add("AnlagenlisteKurz")
        oDT.Columns.Add("Bestandsvertrag")

        oDT.Columns.Add("Beitrag")
        oDT.Columns.Add("Dauernachlass")
        oDT.Columns.Add("Sondernachlass")
        oDT.Columns.Add("Risikozuschlag")
        oDT.Columns.Add("Jahresnettobeitrag")
        oDT.Columns.Add("BeitragZW")
        oDT.Columns.Add("VersSteuerZW")
        oDT.Columns.Add("GesamtbeitragZW")
        oDT.Columns.Add("Ratenzahlungszuschlag")
        oDT.Columns.Add("Gesamtbeitrag360")
        oDT.Columns.Add("WichtigeHinweise")
        oDT.Columns.Add("Gesundheitsfragen")

        oDT.Columns.Add("Jahresnettobeitrag_Text")
        oDT.Columns.Add("SN_RiZ")
        oDT.Columns.Add("Kundengruppe")
        oDT.Columns.Add("Umsatzsumme")

    End Sub

    ''' <summary>
    ''' Fills product, premium, term, payment, business and agreement fields. The first matching
    ''' product model wins; each field falls back to an empty string or stays DBNull when no branch
    ''' applies.
    ''' </summary>
    Private Shared Sub Antrag_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        Dim sMemo As String

        With oAntrag
            oRow("Produkt") = "Gruppen-Unfallversicherung"

            ' Checks Modell1 to Modell4 in order; if none is set the target group stays DBNull.
            If .Modell1 Then
                oRow("Produkt_Zielgruppe") = "für Betriebe"
            Else
                If .Modell2 Then
                    oRow("Produkt_Zielgruppe") = "für Vereine mit Sportbetrieb"
                Else
                    If .Modell3 Then
                        oRow("Produkt_Zielgruppe") = "für Vereine ohne Sportbetrieb"
                    Else
                        If .Modell4 Then
                            oRow("Produkt_Zielgruppe") = "für Bauhelfer"
                        End If
                    End If
                End If
            End If

            ' Shown premium is net sum plus surcharge minus discount, e.g. 1000 + 50 - 20 = 1030,
            ' formatted by FormatCurrency with the regional currency settings ("1.030,00 €" under
            ' German settings).
            oRow("Beitrag") = FormatCurrency(.NettoBeitragsSumme + .Risikozuschlag - .Sondernachlass, , , , )
            oRow("Dauernachlass") = FormatCurrency(.Dauernachlass, , , , )
            oRow("Jahresnettobeitrag") = FormatCurrency(.NettoJahresBeitrag, , , , )
            oRow("BeitragZW") = FormatCurrency(.NettoZahlBeitrag, , , , )
            oRow("VersSteuerZW") = FormatCurrency(.VersStZahlBeitrag, , , , )
            oRow("GesamtbeitragZW") = FormatCurrency(.BruttoZahlBeitrag, , , , )
            ' The Bauhelfer product always shows the one-off net premium label; other products
            ' show the minimum-premium label only when Mindestbeitrag is set.
            If .Modell4 Then
                oRow("Jahresnettobeitrag_Text") = "Nettoeinmalbeitrag"
            Else
                If .Mindestbeitrag Then
                    oRow("Jahresnettobeitrag_Text") = "Mindestbeitrag"
                Else
                    oRow("Jahresnettobeitrag_Text") = "Jahresnettobeitrag (Mindestbeitrag 100 EUR)"
                End If
            End If

            ' Rates are fractions shown as whole percentages: discount 0.1 and surcharge 0.15 give
            ' "GUV 10 +15"; surcharge only gives "GUV +15"; discount only gives "GUV 10"; neither
            ' gives an empty string.
            If .Risikozuschlagssatz > 0 And .Sondernachlasssatz > 0 Then
                oRow("SN_RiZ") = String.Format("GUV {0:n0} +{1:n0}", .Sondernachlasssatz * 100, .Risikozuschlagssatz * 100)
            Else
                If .Risikozuschlagssatz > 0 Then
                    oRow("SN_RiZ") = String.Format("GUV +{1:n0}", .Sondernachlasssatz * 100, .Risikozuschlagssatz * 100)
                Else
                    If .Sondernachlasssatz > 0 Then
                        oRow("SN_RiZ") = String.Format("GUV {0:n0}", .Sondernachlasssatz * 100, .Risikozuschlagssatz * 100)
                    Else
                        oRow("SN_RiZ") = String.Format("")
                    End If
                End If
            End If

            ' The surcharge rate is multiplied by 100 and stored as its string form, e.g. 0.02
            ' becomes "2".
            oRow("Ratenzahlungszuschlag") = .ZahlweiseZuschlagSatz * 100
            ' Gross instalment divided by 360 and rounded half away from zero to two decimals,
            ' e.g. 1234.56 / 360 = 3.4293... gives 3.43.
            oRow("Gesamtbeitrag360") = System.Math.Round((.BruttoZahlBeitrag / 360), 2, MidpointRounding.AwayFromZero)
            ' Written here from the combo text; Dokument_InsertAntragskopf runs later and
            ' overwrites it only when an entry is selected.
            oRow("Rechtsform") = .objInteressent.cmbRechtsform.Text
            ' "ja" only for option 0; options 1, 2 and no answer all print "nein".
            oRow("Versicherungen") = JaNein(.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0)
            oRow("Vorschaeden") = JaNein(.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0)
            oRow("Versicherungsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text
            oRow("Versicherungsablauf") = .objAllgemeineFragen.dtmVertragsende.Text
            ' The start date text gets the fixed time suffix " 12 Uhr".
            oRow("Vertragsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text & " 12 Uhr"
            ' AddMonths keeps the day where possible and otherwise clamps to the month end, e.g. a
            ' start on a 30th of November becomes the last day of February.
            oRow("VertragsbeginnPlus3Monate") = .objAllgemeineFragen.dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 12 Uhr"

            ' Duration option 0 gives "1", option 1 gives "3", option 2 an individual term, any
            ' other index an empty value.
            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then
                oRow("Laufzeit") = "3"
            Else
                If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then
                    oRow("Laufzeit") = "1"
                Else
                    If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then
                        oRow("Laufzeit") = ""
                        ' The individual term is marked as at least three years only when the end
                        ' date is not before start plus three years; a two-year contract prints
                        ' "individuell", an exactly three-year one "individuell (mind. 3 Jahre)".
                        If CDate(.objAllgemeineFragen.dtmVertragsende.EditValue) < DateAdd(DateInterval.Year, 3, CDate(.objAllgemeineFragen.dtmVertragsbeginn.EditValue)) Then
                            oRow("Laufzeit") = "individuell"
                        Else
                            oRow("Laufzeit") = "individuell (mind. 3 Jahre)"
                        End If
                    Else
                        oRow("Laufzeit") = ""
                    End If
                End If
            End If
            ' Unit text follows the same duration options, "Jahr" for one year and "Jahre" for
            ' three.
            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then
                oRow("Laufzeit_Einheit") = "Jahre"
            Else
                If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then
                    oRow("Laufzeit_Einheit") = "Jahr"
                Else
                    If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then
                        If CDate(.objAllgemeineFragen.dtmVertragsende.EditValue) < DateAdd(DateInterval.Year, 3, CDate(.objAllgemeineFragen.dtmVertragsbeginn.EditValue)) Then
                            oRow("Laufzeit_Einheit") = "individuell"
                        Else
                            oRow("Laufzeit_Einheit") = "individuell (mind. 3 Jahre)"
                        End If
                        oRow("Laufzeit_Einheit") = ""
                    Else
                        oRow("Laufzeit_Einheit") = ""
                    End If
                End If
            End If

            ' Bauhelfer overrides both fields from the duration combo: the first two characters
            ' are the number and the rest the unit, e.g. "12 Monate" gives "12" and "Monate", "6
            ' Monate" gives "6" after TrimEnd and "Monate".
            If .Modell4 Then
                oRow("Laufzeit") = .cmbBauhelferDauer.Text.Substring(0, 2).TrimEnd()
                oRow("Laufzeit_Einheit") = .cmbBauhelferDauer.Text.Substring(2).TrimStart()
            End If

            ' A one-off premium takes precedence; otherwise an unanswered payment mode leaves the
            ' field empty.
            If .objAllgemeineFragen.Einmalbeitrag Then
                oRow("Zahlungsweise") = "Einmalbeitrag"
            Else
                If .objAllgemeineFragen.optZahlweise.SelectedIndex = -1 Then
                    oRow("Zahlungsweise") = ""
                Else
                    If .objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                        ' The number of payments minus one selects the text: 1 payment gives case
                        ' 0 (annual), 2 gives 1 (half-yearly), 4 gives 3 (quarterly), 12 gives 11
                        ' (monthly); any other count prints nothing.
                        Select Case .objAllgemeineFragen.AnzahlZahlungen - 1
                            Case 0
                                oRow("Zahlungsweise") = "jährlich (per SEPA - Lastschriftmandat)"
                            Case 1
                                oRow("Zahlungsweise") = "halbjährlich (per SEPA - Lastschriftmandat)"
                            Case 3
                                oRow("Zahlungsweise") = "vierteljährlich (per SEPA - Lastschriftmandat)"
                            Case 11
                                oRow("Zahlungsweise") = "monatlich (per SEPA - Lastschriftmandat)"
                            Case Else
                                oRow("Zahlungsweise") = ""
                        End Select
                    Else
                        Select Case .objAllgemeineFragen.AnzahlZahlungen - 1
                            Case 0
                                oRow("Zahlungsweise") = "jährlich"
                            Case 1
                                oRow("Zahlungsweise") = "halbjährlich"
                            Case 3
                                oRow("Zahlungsweise") = "vierteljährlich"
                            Case 11
                                ' Without direct debit the monthly option is still printed, but
                                ' with the note that it requires a SEPA mandate.
                                oRow("Zahlungsweise") = "monatlich (nur bei SEPA - Lastschriftmandat möglich)"
                            Case Else
                                oRow("Zahlungsweise") = ""
                        End Select
                    End If
                End If
            End If


            ' Each model reads business type, founding text and turnover from its own panel; the
            ' Bauhelfer model reuses Betriebsart for the duration text and Gründungsjahr for the
            ' risk address.
            If oAntrag.Modell1 Then
                oRow("Betriebsart") = oAntrag.BetriebsartBetrieb

                If oAntrag.BetriebsartBetrieb = "Landwirtschaft und Weinbau" Then
                    ' Placeholder {1} is a line break, producing three sentences on separate lines
                    ' for this business type only.
                    oRow("Gründungsjahr") = String.Format("Der Betrieb besteht seit {0}.{1}Es handelt sich um einen Großbetrieb mit hauptberuflich angestellten Mitarbeitern.{1}Das Unternehmen hat seinen Sitz in Deutschland.", oAntrag.BetriebsartGründungsjahr, vbNewLine)
                Else
                    oRow("Gründungsjahr") = String.Format("Der Betrieb hat seinen Sitz in Deutschland und besteht seit {0}.", oAntrag.BetriebsartGründungsjahr, vbNewLine)
                End If

                ' A turnover of at least 5,000,000 or option 0 of the MidCorp question selects the
                ' MidCorp customer group; otherwise the SME group.
                If oAntrag.objGUVBetrieb.curUmsatzsumme.DecimalValue >= 5000000 Or oAntrag.objGUVBetrieb.optMidCorp.SelectedIndex = 0 Then
                    oRow("Kundengruppe") = "MidCorp-Kunde (MS)"
                Else
                    oRow("Kundengruppe") = "SME-Kunde (GK)"
                End If
                ' Whole-number format with grouping and the unit appended, e.g. 1234567.8 prints
                ' "1.234.568 EUR" under German settings.
                oRow("Umsatzsumme") = Format(oAntrag.objGUVBetrieb.curUmsatzsumme.DecimalValue, "#,##0 EUR")

            Else
                If oAntrag.Modell2 Then
                    oRow("Betriebsart") = oAntrag.BetriebsartSportVerein
                    oRow("Gründungsjahr") = oAntrag.SportVereinGründungsjahr
                    If oAntrag.objGUVSportvereine.curUmsatzsumme.DecimalValue >= 5000000 Or oAntrag.objGUVSportvereine.optMidCorp.SelectedIndex = 0 Then
                        oRow("Kundengruppe") = "MidCorp-Kunde (MS)"
                    Else
                        oRow("Kundengruppe") = "SME-Kunde (GK)"
                    End If
                    oRow("Umsatzsumme") = Format(oAntrag.objGUVSportvereine.curUmsatzsumme.DecimalValue, "#,##0 EUR")
                Else
                    If oAntrag.Modell3 Then
                        oRow("Betriebsart") = oAntrag.BetriebsartVerein
                        oRow("Gründungsjahr") = oAntrag.VereinGründungsjahr

                        If oAntrag.objGUVVereine.curUmsatzsumme.DecimalValue >= 5000000 Or oAntrag.objGUVVereine.optMidCorp.SelectedIndex = 0 Then
                            oRow("Kundengruppe") = "MidCorp-Kunde (MS)"
                        Else
                            oRow("Kundengruppe") = "SME-Kunde (GK)"
                        End If
                        oRow("Umsatzsumme") = Format(oAntrag.objGUVVereine.curUmsatzsumme.DecimalValue, "#,##0 EUR")
                    Else
                        ' Bauhelfer risk address is assembled as "PLZ Ort, Strasse" from the
                        ' general-questions panel.
                        If oAntrag.Modell4 Then
                            oRow("Betriebsart") = oAntrag.cmbBauhelferDauer.Text
                            oRow("Gründungsjahr") = oAntrag.objAllgemeineFragen.txtPLZ.Text & " " & oAntrag.objAllgemeineFragen.txtOrt.Text & ", " & oAntrag.objAllgemeineFragen.txtStrasse.Text
                        End If
                    End If
                End If
            End If

            ' Non-empty agreement fields are collected as "Label value," pieces; the trailing
            ' comma is cut and a prefix added. Example: Beitrag "5%" and Annahme "ok" give
            ' "Beitrag 5%,Annahme ok," and then "Absprache Beitrag 5%,Annahme ok". All empty
            ' leaves an empty string.
            Dim sVereinbarungKO As String = ""
            If Not .objAllgemeineFragen.txtVereinbarung1.Text = "" Then sVereinbarungKO = sVereinbarungKO & String.Format("Beitrag {0},", .objAllgemeineFragen.txtVereinbarung1.Text)
            If Not .objAllgemeineFragen.txtVereinbarung2.Text = "" Then sVereinbarungKO = sVereinbarungKO & String.Format("Tagegeld {0},", .objAllgemeineFragen.txtVereinbarung2.Text)
            If Not .objAllgemeineFragen.txtVereinbarung3.Text = "" Then sVereinbarungKO = sVereinbarungKO & String.Format("VersSummen {0},", .objAllgemeineFragen.txtVereinbarung3.Text)
            If Not .objAllgemeineFragen.txtVereinbarung4.Text = "" Then sVereinbarungKO = sVereinbarungKO & String.Format("Annahme {0},", .objAllgemeineFragen.txtVereinbarung4.Text)
            If Not sVereinbarungKO = "" Then sVereinbarungKO = "Absprache " & sVereinbarungKO.Substring(0, sVereinbarungKO.Length - 1)
            oRow("KompetenztraegerBeitrag") = sVereinbarungKO

            oRow("Anlagenliste") = oAntrag.ListeAllerAnlage
            oRow("AnlagenlisteKurz") = oAntrag.ListeAllerAnlageKurz
            ' An existing contract number gets the "zu Vertrag" prefix; otherwise the field is set
            ' to an empty string instead of DBNull.
            If Not oAntrag.objAllgemeineFragen.txtVertrag.Text = "" Then
                oRow("Bestandsvertrag") = "zu Vertrag " & oAntrag.objAllgemeineFragen.txtVertrag.Text
            Else
                oRow("Bestandsvertrag") = ""
            End If

            sMemo = ""

            ' Option 0 of the first risk question extends the health-question wording to all
            ' insured persons; any other option limits it to named groups and persons with known
            ' illnesses. The Bauhelfer model writes nothing here.
            If .Modell1() Then
                If .objGUVBetrieb.optGUB03_01.SelectedIndex = 0 Then
                    oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen"
                Else
                    oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen der jeweiligen Gruppe(n) mit Namensnennung sowie für alle zu versichernden Personen, bei denen Ihnen erhebliche Krankheiten und Gebrechen bekannt sind"
                End If
            Else
                If .Modell2() Then
                    If .objGUVSportvereine.optGUB03_01.SelectedIndex = 0 Then
                        oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen"
                    Else
                        oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen der jeweiligen Gruppe(n) mit Namensnennung sowie für alle zu versichernden Personen, bei denen Ihnen erhebliche Krankheiten und Gebrechen bekannt sind"
                    End If
                Else
                    If .Modell3() Then
                        If .objGUVVereine.optGUB03_01.SelectedIndex = 0 Then
                            oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen"
                        Else
                            oRow("Gesundheitsfragen") = ", und zwar für alle zu versichernden Personen der jeweiligen Gruppe(n) mit Namensnennung sowie für alle zu versichernden Personen, bei denen Ihnen erhebliche Krankheiten und Gebrechen bekannt sind"
                        End If
                    End If
                End If
            End If
            ' sMemo starts empty, so it holds exactly the agreements memo text.
            sMemo = sMemo & .objAllgemeineFragen.memoVereinbarungen.Text

            ' An empty memo is replaced by a fixed sentence stating that no further agreements
            ' exist.
            If sMemo = "" Then
                oRow("WichtigeHinweise") = "Es sind keine weitere Vereinbarungen getroffen."
            Else
                oRow("WichtigeHinweise") = sMemo
            End If

        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Creates 68 columns per slot, 32 for the company group (suffix g01 to g20) and 36 for the
    ''' club group (suffix v01 to v20), 1360 in all; the fill and removal methods build the same
    ''' names with the same format strings.
    ''' </summary>
    Private Shared Sub Gruppen_AddCol(ByRef oDT As DataTable)
        Dim iGruppe As Int16
        Dim sGruppeG As String
        Dim sGruppeV As String

        For iGruppe = 1 To 20

            ' "{0:00}" pads to two digits, so slot 3 yields "g03" and "v03".
            sGruppeG = String.Format("g{0:00}", iGruppe)
            sGruppeV = String.Format("v{0:00}", iGruppe)

            oDT.Columns.Add("GUV_Name_" & sGruppeG)
            oDT.Columns.Add("GUV_Tätigkeit_" & sGruppeG)
            oDT.Columns.Add("GUV_AnzPersonen_" & sGruppeG)
            oDT.Columns.Add("GUV_AbwGruppe_" & sGruppeG)
            oDT.Columns.Add("GUV_IG_" & sGruppeG)
            oDT.Columns.Add("GUV_IL_" & sGruppeG)
            oDT.Columns.Add("GUV_UT_" & sGruppeG)
            ' Each benefit has a value column ("GUV_UT_g01") and a text column without the
            ' underscore ("GUV_UTvg01"); fill methods write the amount into one or "nicht
            ' vereinbart" into the other, leaving the unused one DBNull.
            oDT.Columns.Add("GUV_UTv" & sGruppeG)
            oDT.Columns.Add("GUV_UR_" & sGruppeG)
            oDT.Columns.Add("GUV_URv" & sGruppeG)
            oDT.Columns.Add("GUV_ÜL_" & sGruppeG)
            oDT.Columns.Add("GUV_ÜLv" & sGruppeG)
            oDT.Columns.Add("GUV_KHTG_" & sGruppeG)
            oDT.Columns.Add("GUV_KHTGv" & sGruppeG)
            oDT.Columns.Add("GUV_TG_" & sGruppeG)
            oDT.Columns.Add("GUV_TGv" & sGruppeG)
            oDT.Columns.Add("GUV_KO_" & sGruppeG)
            oDT.Columns.Add("GUV_KOv" & sGruppeG)
            oDT.Columns.Add("GUV_KB_" & sGruppeG)

            oDT.Columns.Add("GUV_JNB_" & sGruppeG)
            oDT.Columns.Add("GUV_Tag_" & sGruppeG)

            oDT.Columns.Add("GUV_IV_" & sGruppeG)
            oDT.Columns.Add("GUV_GT_" & sGruppeG)
            oDT.Columns.Add("GUV_WL_" & sGruppeG)
            oDT.Columns.Add("GUV_UH_" & sGruppeG)
            oDT.Columns.Add("GUV_RH_" & sGruppeG)

            oDT.Columns.Add("GUV_Personenliste_" & sGruppeG)
            oDT.Columns.Add("GUV_Deckungsumfang_" & sGruppeG)
            oDT.Columns.Add("GUV_Personenangabe_" & sGruppeG)
            oDT.Columns.Add("GUV_BekannteKrankheiten_" & sGruppeG)
            oDT.Columns.Add("GUV_Anfrage_" & sGruppeG)
            oDT.Columns.Add("GUV_BeitragssatzText_" & sGruppeG)


            ' The club set adds function, branch, sport, risk class and age group, and has no
            ' activity column.
            oDT.Columns.Add("GUV_Name_" & sGruppeV)
            oDT.Columns.Add("GUV_AbwGruppe_" & sGruppeV)
            oDT.Columns.Add("GUV_Funktion_" & sGruppeV)
            oDT.Columns.Add("GUV_Sparte_" & sGruppeV)
            oDT.Columns.Add("GUV_Sportart_" & sGruppeV)
            oDT.Columns.Add("GUV_Risikoklasse_" & sGruppeV)
            oDT.Columns.Add("GUV_Altersgruppe_" & sGruppeV)
            oDT.Columns.Add("GUV_AnzPersonen_" & sGruppeV)
            oDT.Columns.Add("GUV_IG_" & sGruppeV)
            oDT.Columns.Add("GUV_IL_" & sGruppeV)
            oDT.Columns.Add("GUV_UT_" & sGruppeV)
            oDT.Columns.Add("GUV_UTv" & sGruppeV)
            oDT.Columns.Add("GUV_UR_" & sGruppeV)
            oDT.Columns.Add("GUV_URv" & sGruppeV)
            oDT.Columns.Add("GUV_ÜL_" & sGruppeV)
            oDT.Columns.Add("GUV_ÜLv" & sGruppeV)
            oDT.Columns.Add("GUV_KHTG_" & sGruppeV)
            oDT.Columns.Add("GUV_KHTGv" & sGruppeV)
            oDT.Columns.Add("GUV_TG_" & sGruppeV)
            oDT.Columns.Add("GUV_TGv" & sGruppeV)
            oDT.Columns.Add("GUV_KO_" & sGruppeV)
            oDT.Columns.Add("GUV_KOv" & sGruppeV)
            oDT.Columns.Add("GUV_KB_" & sGruppeV)

            oDT.Columns.Add("GUV_JNB_" & sGruppeV)
            oDT.Columns.Add("GUV_Tag_" & sGruppeV)

            oDT.Columns.Add("GUV_IV_" & sGruppeV)
            oDT.Columns.Add("GUV_GT_" & sGruppeV)
            oDT.Columns.Add("GUV_WL_" & sGruppeV)
            oDT.Columns.Add("GUV_UH_" & sGruppeV)
            oDT.Columns.Add("GUV_RH_" & sGruppeV)

            oDT.Columns.Add("GUV_Personenliste_" & sGruppeV)
            oDT.Columns.Add("GUV_Deckungsumfang_" & sGruppeV)
            oDT.Columns.Add("GUV_Personenangabe_" & sGruppeV)
            oDT.Columns.Add("GUV_BekannteKrankheiten_" & sGruppeV)
            oDT.Columns.Add("GUV_Anfrage_" & sGruppeV)
            oDT.Columns.Add("GUV_BeitragssatzText_" & sGruppeV)

        Next

    End Sub

    ''' <summary>
    ''' Fills slot v01 with the Bauhelfer group; returns at once for every other product.
    ''' </summary>
    Private Shared Sub Bauhelfer_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        Dim sGruppeV As String
        Dim iGruppe As Int16 = 1
        Dim iProzent As Decimal

        sGruppeV = String.Format("v{0:00}", iGruppe)

        ' The suffix is computed before the product check, so nothing is written unless Modell4 is
        ' set.
        If Not oAntrag.Modell4 Then Exit Sub
        With oAntrag
            oRow("Kundengruppe") = ""
            oRow("Umsatzsumme") = ""
            oRow("GUV_Name_" & sGruppeV) = "Bauhelfer"
            ' CStr of the decimal gives plain digits, e.g. 12 prints "12 Personen"; the plural is
            ' used for every count here.
            oRow("GUV_AnzPersonen_" & sGruppeV) = FormatUnit(CStr(.txtBauhelferAnzVP.DecimalValue), "Personen")
            oRow("GUV_IV_" & sGruppeV) = VereinbartNicht(.BauhelferInvaliditätGrundsumme > 0)
            ' A basic invalidity sum of 0 leaves both invalidity columns DBNull; the
            ' agreed/not-agreed text above still reports it.
            If .BauhelferInvaliditätGrundsumme = 0 Then
            Else
                oRow("GUV_IG_" & sGruppeV) = Format(.BauhelferInvaliditätGrundsumme, "#,##0 EUR")

                ' The factor is fixed at 3.5 for this product, so a basic sum of 100,000 prints a
                ' benefit of 350,000 EUR.
                iProzent = 1
                iProzent = 3.5
                oRow("GUV_IL_" & sGruppeV) = "Invaliditätsleistung mit progressiver Invaliditätsstaffel 350%" & vbTab & vbTab & Format(iProzent * .BauhelferInvaliditätGrundsumme, "#,##0 EUR")
            End If


            ' A zero amount writes the text column; otherwise the amount column gets the formatted
            ' sum.
            If .BauhelferTodesfall = 0 Then
                oRow("GUV_UTv" & sGruppeV) = "nicht vereinbart"
            Else
                oRow("GUV_UT_" & sGruppeV) = Format(.BauhelferTodesfall, "#,##0 EUR")
            End If

            If .BauhelferKHTGG = 0 Then
                oRow("GUV_KHTGv" & sGruppeV) = "nicht vereinbart"
            Else
                oRow("GUV_KHTG_" & sGruppeV) = Format(.BauhelferKHTGG, "#,##0 EUR")
            End If

            ' Only when both percentages are 0 is the rate text empty; otherwise both appear with
            ' two decimals, e.g. surcharge 10 and discount 5 give "RiZ 10,00, SNL 5,00" under
            ' German settings.
            If (.perBauhelferSondernachlass.DecimalValue = 0) And (.perBauhelferRisikozuschlag.DecimalValue = 0) Then
                oRow("GUV_BeitragssatzText_" & sGruppeV) = ""
            Else
                oRow("GUV_BeitragssatzText_" & sGruppeV) = String.Format("RiZ {0:n2}, SNL {1:n2}", .perBauhelferRisikozuschlag.DecimalValue, .perBauhelferSondernachlass.DecimalValue)
            End If
            ' Uses the total annual net premium of the application, since the Bauhelfer product
            ' has one group only.
            oRow("GUV_JNB_" & sGruppeV) = Format(.NettoJahresBeitrag, "#,##0.00 EUR")

            ' Option 1 means unnamed cover with an empty list; every other index, including no
            ' selection, prints the named-cover text with the person list of group 1.
            If .optBauhelferNamentlich.SelectedIndex = 1 Then
                oRow("GUV_Personenangabe_" & sGruppeV) = "Versicherung ohne Namensangabe"
                oRow("GUV_Personenliste_" & sGruppeV) = ""
            Else
                oRow("GUV_Personenangabe_" & sGruppeV) = "Versicherung mit expliziter Namensangabe gem. nachfolgendem Namensverzeichnis"
                oRow("GUV_Personenliste_" & sGruppeV) = "Namensverzeichnis" & oAntrag.objAllgemeineFragen.GetListePersonen(iGruppe)
            End If
        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Fills the club columns for one slot from its panelGUVKalkulationVerein; slots without a club
    ''' group are skipped.
    ''' </summary>
    Private Shared Sub Verein_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow, ByVal iGruppe As Int16)
        On Error GoTo lbl_Error
        Dim sGruppeV As String
        Dim iProzent As Decimal
        Dim oGruppe As panelGUVKalkulationVerein
        Dim sAbweichendeBezeichnung As String

        ' Returns before any column is touched, so a missing group leaves all its v-columns
        ' DBNull.
        If Not oAntrag.ExistiertVerein(iGruppe) Then Exit Sub

        sGruppeV = String.Format("v{0:00}", iGruppe)
        oGruppe = oAntrag.GruppeVerein(iGruppe)

        With oAntrag
            ' The display name is a fixed label with the running number of the slot.
            oRow("GUV_Name_" & sGruppeV) = String.Format("Organe und Mitglieder lfd. Nr. {0}", iGruppe)
            oRow("GUV_Funktion_" & sGruppeV) = .FunktionVerein(iGruppe)
            oRow("GUV_Sportart_" & sGruppeV) = .SportartVerein(iGruppe)
            oRow("GUV_Risikoklasse_" & sGruppeV) = .RisikoklasseVerein(iGruppe)
            oRow("GUV_Altersgruppe_" & sGruppeV) = ""

            ' Exactly one person takes the singular unit; 0 and larger counts take the plural.
            If oGruppe.AnzahlPersonen = 1 Then
                oRow("GUV_AnzPersonen_" & sGruppeV) = FormatUnit(CStr(oGruppe.AnzahlPersonen), "Person")
            Else
                oRow("GUV_AnzPersonen_" & sGruppeV) = FormatUnit(CStr(oGruppe.AnzahlPersonen), "Personen")
            End If

            oRow("GUV_IV_" & sGruppeV) = VereinbartNicht(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue > 0)

            ' Option 2 asks the customer to report illnesses later; option 0 adds the
            ' extra-declaration requirement and the acceptance reservation; option 1 writes
            ' neither text.
            If oGruppe.optGUB01_02.SelectedIndex = 2 Then
                oRow("GUV_BekannteKrankheiten_" & sGruppeV) = "Teilen Sie uns spätestens bei Antragstellung mit, ob eine der zu versichernden Personen dieser Gruppe erhebliche Krankheiten oder Gebrechen hat oder ob in den letzten fünf Jahren Unfallverletzungen aufgetreten sind." & vbNewLine
            Else
                If oGruppe.optGUB01_02.SelectedIndex = 0 Then
                    oRow("GUV_BekannteKrankheiten_" & sGruppeV) = "Für die betreffenden Personen ist jeweils die Zusatzerklärung 11112 zusätzlich auszufüllen und beizufügen. "
                    oRow("GUV_Anfrage_" & sGruppeV) = "Annahmevorbehalt! Direktionsvorlage!" & vbNewLine
                End If
            End If

            ' Uses the panel's displayed Text for the basic sum, so its formatting is kept; only
            ' the computed benefit below is formatted here.
            If oGruppe.curGUBInvaliditätGrundsumme.DecimalValue = 0 Then
            Else
                oRow("GUV_IG_" & sGruppeV) = FormatUnit(oGruppe.curGUBInvaliditätGrundsumme.Text, "EUR")
                ' Progression option 0 multiplies by the selected scale, option 1 pays the basic
                ' sum, option 2 uses the additional-benefit model; any other index leaves the
                ' benefit column empty.
                Select Case oGruppe.optGUBProgression.SelectedIndex
                    Case 0
                        iProzent = 1
                        ' Unknown scale texts keep the factor 1, e.g. "350%" on 100,000 prints
                        ' 350,000 EUR while an unlisted text prints 100,000 EUR.
                        Select Case oGruppe.cmbGUBProgressionsstaffel.Text
                            Case "225%"
                                iProzent = 2.25
                            Case "300%"
                                iProzent = 3
                            Case "350%"
                                iProzent = 3.5
                            Case "540%"
                                iProzent = 5.4
                            Case Else
                        End Select
                        oRow("GUV_IL_" & sGruppeV) = "Invaliditätsleistung mit progressiver Invaliditätsstaffel " & oGruppe.cmbGUBProgressionsstaffel.Text & vbTab & vbTab & Format(iProzent * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                    Case 1
                        oRow("GUV_IL_" & sGruppeV) = "Invaliditätsleistung ohne Progression" & vbTab & vbTab & Format(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                    Case 2
                        ' Twice the basic sum decides the formula: 150,000 gives 300,000 >
                        ' 200,000, so 150,000 + 200,000 = 350,000; 80,000 gives 160,000, so 3 ×
                        ' 80,000 = 240,000. At 100,000 both formulas give 300,000.
                        If 2 * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then
                            oRow("GUV_IL_" & sGruppeV) = "Invaliditätsleistung nach Mehrleistungsmodell 70/90" & vbTab & vbTab & Format(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue + 200000, "#,##0 EUR")
                        Else
                            oRow("GUV_IL_" & sGruppeV) = "Invaliditätsleistung nach Mehrleistungsmodell 70/90" & vbTab & vbTab & Format(3 * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                        End If
                    Case Else
                End Select
            End If

            ' Death, transition benefit and hospital allowance follow the same pattern: zero
            ' writes the not-agreed text, anything else the amount text with "EUR" appended.
            If oGruppe.curGUBUnfalltod.DecimalValue = 0 Then
                oRow("GUV_UTv" & sGruppeV) = "nicht vereinbart"
            Else
                oRow("GUV_UT_" & sGruppeV) = FormatUnit(oGruppe.curGUBUnfalltod.Text, "EUR")
            End If

            If oGruppe.curGUBÜbergangsleistung.DecimalValue = 0 Then
                oRow("GUV_ÜLv" & sGruppeV) = "nicht vereinbart"
            Else
                oRow("GUV_ÜL_" & sGruppeV) = FormatUnit(oGruppe.curGUBÜbergangsleistung.Text, "EUR")
            End If

            If oGruppe.curGUBKrankenhaustagegeld.DecimalValue = 0 Then
                oRow("GUV_KHTGv" & sGruppeV) = "nicht vereinbart"
            Else
                oRow("GUV_KHTG_" & sGruppeV) = FormatUnit(oGruppe.curGUBKrankenhaustagegeld.Text, "EUR")
            End If

            ' The panel's net premium, computed with the discount factor passed in, is then raised
            ' by the surcharge rate and lowered by the special-discount rate; e.g. 1000 × 1.1 ×
            ' 0.95 = 1045, formatted as currency.
            oRow("GUV_JNB_" & sGruppeV) = FormatCurrency(oGruppe.BeitragNetto(oAntrag.SNL_RiZ_Faktor * (1 - oAntrag.DauernachlassSatz)) * (1 + oAntrag.Risikozuschlagssatz) * (1 - oAntrag.Sondernachlasssatz), , , , )
            oRow("GUV_BeitragssatzText_" & sGruppeV) = oGruppe.Beitragssätze

            ' Left as Nothing when no alternative name exists; VB's & treats Nothing as an empty
            ' string, so the texts below then start directly with the cover wording.
            If Not oGruppe.txtGruppenBezeichnungAbweichend.Text = "" Then
                sAbweichendeBezeichnung = String.Format("Abweichende Bezeichnung der Gruppe: {0}{1}", oGruppe.txtGruppenBezeichnungAbweichend.Text, vbNewLine)
            End If
            ' Option 1 means unnamed cover; named cover is split by the second option into "list
            ' follows" (1) and "list attached" (0). Other combinations leave both columns DBNull.
            If oGruppe.optGUB01_01.SelectedIndex = 1 Then
                oRow("GUV_Personenangabe_" & sGruppeV) = sAbweichendeBezeichnung & "Versicherung ohne Namensangabe"
                oRow("GUV_Personenliste_" & sGruppeV) = ""
            Else
                If oGruppe.optGUB01_01.SelectedIndex = 0 And oGruppe.optGUB01_01b.SelectedIndex = 1 Then
                    oRow("GUV_Personenangabe_" & sGruppeV) = sAbweichendeBezeichnung & "Versicherung mit expliziter Namensangabe; Namensverzeichnis wird nachgeliefert"
                    oRow("GUV_Personenliste_" & sGruppeV) = ""
                Else
                    If oGruppe.optGUB01_01.SelectedIndex = 0 And oGruppe.optGUB01_01b.SelectedIndex = 0 Then
                        oRow("GUV_Personenangabe_" & sGruppeV) = sAbweichendeBezeichnung & "Versicherung mit expliziter Namensangabe gem. nachfolgendem Namensverzeichnis"
                        oRow("GUV_Personenliste_" & sGruppeV) = "Namensverzeichnis" & oAntrag.objAllgemeineFragen.GetListePersonen(iGruppe)
                    End If
                End If
            End If

            ' Non-sport clubs distinguish only helpers ("Figurant(en)") from all other functions;
            ' every other product checks active members, passive members, the special tariff,
            ' helpers and then a generic text, in that order.
            If oAntrag.Modell3 Then
                If .FunktionVerein(iGruppe) = "Figurant(en)" Then
                    oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung erstreckt sich im Rahmen der Allgemeinen Unfallversicherungsbedingungen (AUB) auf alle Unfälle, die dem jeweiligen Helfer (Figuranten, Hetzer oder Versuchsverbrecher) bei Ausübung seiner Helfertätigkeit im Auftrag der Versicherungsnehmerin innerhalb und im Bedarfsfall auch außerhalb des Übungsplatzes zustoßen, sofern der Helfer im Sinne der AUB versicherungsfähig ist. Unfälle auf dem Weg von und zur Dressurtätigkeit sind durch diese Versicherung nicht gedeckt. Voraussetzung für die Gültigkeit des Vertrages ist, dass gleichzeitig nicht mehr Helfer beschäftigt werden, wie zur Versicherung angemeldet sind und dass diese mit einem ausreichenden Körperschutz (bissfester Dressuranzug oder üblicher Schutzarm) versehen sind. Für Junghunde und am Anfang der Ausbildung stehende Hunde genügt die zum Anhetzen übliche Hetzrolle. In diesem Fall hat der Helfer einen festen Lederhandschuh zu tragen."
                Else
                    oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung umfasst nur die Unfälle, von denen die antragsgemäß in die Versicherung einbezogenen Personen bei der Ausübung der im Versicherungsschein/Nachtrag bezeichneten Tätigkeit(en) betroffen werden. Unfälle auf den direkten Wegen nach und von der versicherten Tätigkeit sind eingeschlossen, ausgenommen bei Fahrten mit Luftfahrzeugen. Der Versicherungsschutz entfällt, wenn die normale Dauer des Weges verlängert oder der Weg selbst durch rein private und eigenwirtschaftliche Maßnahmen (z.B. Einkauf, Besuch von Wirtschaften zu Privatzwecken) unterbrochen wird."
                End If
            Else
                If oAntrag.FunktionVerein(iGruppe) = "Aktives Mitglied" Then
                    oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung umfasst im Rahmen der Allgemeinen Unfallversicherungs-Bedingungen (AUB 2012) nur die Unfälle, von denen die Mitglieder bei der (den) vom Verein oder von seinen dazu berechtigten Organen veranstalteten oder angeordneten und beaufsichtigten im Antrag näher bezeichneten Sportart(en) betroffen werden. Unfälle anlässlich von Übungen in anderen als der (den) genannten Sportart(en) sind mitversichert, wenn sie als Vorbereitung für die Ausübung der genannten Sportart(en) zweckdienlich und vom Verein oder von seinen dazu berechtigten Organen ausdrücklich angeordnet und beaufsichtigt sind. Unfälle auf den direkten Wegen nach und von örtlich durchgeführten Übungen oder Wettkämpfen und während der gemeinsamen Fahrten zu auswärtigen Sportveranstaltungen, die im Auftrage des Vereins unternommen werden, sind eingeschlossen, ausgenommen Fahrten mit Luftfahrzeugen. Der Versicherungsschutz entfällt, wenn die normale Dauer des Weges verlängert oder der Weg selbst durch rein private und eigenwirtschaftliche Maßnahmen (z.B. Einkauf, Besuch von Wirtschaften zu Privatzwecken) unterbrochen wird."
                Else
                    If oAntrag.FunktionVerein(iGruppe) = "Passives Mitglied" Then
                        oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung umfasst nur die Unfälle, von denen die passiven Mitglieder bei Vereinsversammlungen, Festlichkeiten und Festzügen, an denen sie im Auftrage des Vereins teilnehmen und die dem Zwecke des Vereins entsprechen, betroffen werden. Unfälle bei der Ausübung jeglichen Sports sind ausgeschlossen."
                    Else
                        ' The special club tariff is tested before the helper function, so outside
                        ' Modell3 a helper group under the special tariff gets the general
                        ' activity text.
                        If oAntrag.SondertarifVerein Then
                            oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung umfasst nur die Unfälle, von denen die antragsgemäß in die Versicherung einbezogenen Personen bei der Ausübung der im Versicherungsschein bezeichneten Tätigkeit(en) betroffen werden. Unfälle auf den direkten Wegen nach und von der versicherten Tätigkeit sind eingeschlossen, ausgenommen bei Fahrten mit Luftfahrzeugen. Der Versicherungsschutz entfällt, wenn die normale Dauer des Weges verlängert oder der Weg selbst durch rein private und eigenwirtschaftliche Maßnahmen (z.B. Einkauf, Besuch von Wirtschaften zu Privatzwecken) unterbrochen wird."
                        Else
                            If oAntrag.FunktionVerein(iGruppe) = "Figurant(en)" Then
                                oRow("GUV_Deckungsumfang_" & sGruppeV) = "Die Versicherung erstreckt sich im Rahmen der Allgemeinen Unfallversicherungsbedingungen (AUB) auf alle Unfälle, die dem jeweiligen Helfer (Figuranten, Hetzer oder Versuchsverbrecher) bei Ausübung seiner Helfertätigkeit im Auftrag der Versicherungsnehmerin innerhalb und im Bedarfsfall auch außerhalb des Übungsplatzes zustoßen, sofern der Helfer im Sinne der AUB versicherungsfähig ist. Unfälle auf dem Weg von und zur Dressurtätigkeit sind durch diese Versicherung nicht gedeckt. Voraussetzung für die Gültigkeit des Vertrages ist, dass gleichzeitig nicht mehr Helfer beschäftigt werden, wie zur Versicherung angemeldet sind und dass diese mit einem ausreichenden Körperschutz (bissfester Dressuranzug oder üblicher Schutzarm) versehen sind. Für Junghunde und am Anfang der Ausbildung stehende Hunde genügt die zum Anhetzen übliche Hetzrolle. In diesem Fall hat der Helfer einen festen Lederhandschuh zu tragen."
                            Else
                                oRow("GUV_Deckungsumfang_" & sGruppeV) = "Der Umfang des Versicherungsschutzes ist auf die jeweilige Vereinstätigkeit beschränkt. Unfälle auf dem direkten Weg nach und von örtlich durchgeführten Übungen, Wettkämpfen und Veranstaltungen, die im Auftrage des Vereins unternommen werden, sind eingeschlossen."
                            End If
                        End If

                    End If
                End If
            End If

        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Fills the company columns for one slot from its panelGUVKalkulationBetrieb; compared with
    ''' clubs it also writes pension, daily allowance, cosmetic surgery, fractures and the optional
    ''' benefits.
    ''' </summary>
    Private Shared Sub Gruppen_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow, ByVal iGruppe As Int16)
        On Error GoTo lbl_Error
        Dim sGruppeG As String
        Dim iProzent As Decimal
        Dim oGruppe As panelGUVKalkulationBetrieb
        Dim sAbweichendeBezeichnung As String

        If Not oAntrag.ExistiertBetrieb(iGruppe) Then Exit Sub

        sGruppeG = String.Format("g{0:00}", iGruppe)
        oGruppe = oAntrag.GruppeBetrieb(iGruppe)

        With oAntrag

            ' Same health-question mapping as for clubs: 2 asks for later notice, 0 adds
            ' declaration and reservation, 1 writes nothing.
            If oGruppe.optGUB01_02.SelectedIndex = 2 Then
                oRow("GUV_BekannteKrankheiten_" & sGruppeG) = "Teilen Sie uns spätestens bei Antragstellung mit, ob eine der zu versichernden Personen dieser Gruppe erhebliche Krankheiten oder Gebrechen hat oder ob in den letzten fünf Jahren Unfallverletzungen aufgetreten sind." & vbNewLine
            Else
                If oGruppe.optGUB01_02.SelectedIndex = 0 Then
                    oRow("GUV_BekannteKrankheiten_" & sGruppeG) = "Für die betreffenden Personen ist jeweils die Zusatzerklärung 11112 zusätzlich auszufüllen und beizufügen. "
                    oRow("GUV_Anfrage_" & sGruppeG) = "Annahmevorbehalt! Direktionsvorlage!" & vbNewLine
                End If
            End If

            oRow("GUV_Name_" & sGruppeG) = String.Format("Mitarbeiter lfd. Nr. {0}", iGruppe)
            oRow("GUV_Tätigkeit_" & sGruppeG) = .TätigkeitBetrieb(iGruppe)
            If oGruppe.AnzahlPersonen = 1 Then
                oRow("GUV_AnzPersonen_" & sGruppeG) = FormatUnit(CStr(oGruppe.AnzahlPersonen), "Person")
            Else
                oRow("GUV_AnzPersonen_" & sGruppeG) = FormatUnit(CStr(oGruppe.AnzahlPersonen), "Personen")
            End If
            oRow("GUV_IV_" & sGruppeG) = VereinbartNicht(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue > 0)

            ' A basic sum of 0 leaves the invalidity amounts DBNull, while the agreed/not-agreed
            ' column above already says "nicht vereinbart".
            If oGruppe.curGUBInvaliditätGrundsumme.DecimalValue = 0 Then
            Else
                oRow("GUV_IG_" & sGruppeG) = FormatUnit(oGruppe.curGUBInvaliditätGrundsumme.Text, "EUR")
                ' Same progression logic as Verein_InsertFields: scale factor for option 0, basic
                ' sum for 1, additional-benefit model for 2.
                Select Case oGruppe.optGUBProgression.SelectedIndex
                    Case 0
                        iProzent = 1
                        Select Case oGruppe.cmbGUBProgressionsstaffel.Text
                            Case "225%"
                                iProzent = 2.25
                            Case "300%"
                                iProzent = 3
                            Case "350%"
                                iProzent = 3.5
                            Case "540%"
                                iProzent = 5.4
                            Case Else
                        End Select
                        oRow("GUV_IL_" & sGruppeG) = "Invaliditätsleistung mit progressiver Invaliditätsstaffel " & oGruppe.cmbGUBProgressionsstaffel.Text & vbTab & vbTab & Format(iProzent * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                    Case 1
                        oRow("GUV_IL_" & sGruppeG) = "Invaliditätsleistung ohne Progression" & vbTab & vbTab & Format(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                    Case 2
                        ' E.g. a basic sum of 120,000: 240,000 exceeds 200,000, so the benefit
                        ' shown is 320,000 EUR.
                        If 2 * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue > 200000 Then
                            oRow("GUV_IL_" & sGruppeG) = "Invaliditätsleistung nach Mehrleistungsmodell 70/90" & vbTab & vbTab & Format(oGruppe.curGUBInvaliditätGrundsumme.DecimalValue + 200000, "#,##0 EUR")
                        Else
                            oRow("GUV_IL_" & sGruppeG) = "Invaliditätsleistung nach Mehrleistungsmodell 70/90" & vbTab & vbTab & Format(3 * oGruppe.curGUBInvaliditätGrundsumme.DecimalValue, "#,##0 EUR")
                        End If

                    Case Else
                End Select
            End If

            If oGruppe.curGUBUnfalltod.DecimalValue = 0 Then
                oRow("GUV_UTv" & sGruppeG) = "nicht vereinbart"
            Else
                oRow("GUV_UT_" & sGruppeG) = FormatUnit(oGruppe.curGUBUnfalltod.Text, "EUR")
            End If

            If oGruppe.curGUBUnfallrente.DecimalValue = 0 Then
                oRow("GUV_URv" & sGruppeG) = "nicht vereinbart"
            Else
                oRow("GUV_UR_" & sGruppeG) = FormatUnit(oGruppe.curGUBUnfallrente.Text, "EUR")
            End If

            If oGruppe.curGUBÜbergangsleistung.DecimalValue = 0 Then
                oRow("GUV_ÜLv" & sGruppeG) = "nicht vereinbart"
            Else
                oRow("GUV_ÜL_" & sGruppeG) = FormatUnit(oGruppe.curGUBÜbergangsleistung.Text, "EUR")
            End If

            If oGruppe.curGUBKrankenhaustagegeld.DecimalValue = 0 Then
                oRow("GUV_KHTGv" & sGruppeG) = "nicht vereinbart"
            Else
                oRow("GUV_KHTG_" & sGruppeG) = FormatUnit(oGruppe.curGUBKrankenhaustagegeld.Text, "EUR")
            End If

            If oGruppe.curGUBTagegeld.DecimalValue = 0 Then
                oRow("GUV_TGv" & sGruppeG) = "nicht vereinbart"
            Else
                oRow("GUV_TG_" & sGruppeG) = FormatUnit(oGruppe.curGUBTagegeld.Text, "EUR")
            End If

            ' Cosmetic surgery uses its own wording: zero prints "keine Erhöhung vereinbart",
            ' otherwise the amount prefixed with "weitere".
            If oGruppe.curGUBKosmOperationen.DecimalValue = 0 Then
                oRow("GUV_KOv" & sGruppeG) = "keine Erhöhung vereinbart"
            Else
                oRow("GUV_KO_" & sGruppeG) = "weitere " & FormatUnit(oGruppe.curGUBKosmOperationen.Text, "EUR")
            End If
            ' Written without a zero check; FormatUnit returns an empty string only when the text
            ' itself is empty, so a displayed zero still prints with "EUR".
            oRow("GUV_KB_" & sGruppeG) = FormatUnit(oGruppe.curGUB05_04.Text, "EUR")

            oRow("GUV_JNB_" & sGruppeG) = FormatCurrency(oGruppe.BeitragNetto(oAntrag.SNL_RiZ_Faktor * (1 - oAntrag.DauernachlassSatz)) * (1 + oAntrag.Risikozuschlagssatz) * (1 - oAntrag.Sondernachlasssatz), , , , )
            oRow("GUV_BeitragssatzText_" & sGruppeG) = oGruppe.Beitragssätze
            ' Takes the start-day text of the daily allowance directly from the combo.
            oRow("GUV_Tag_" & sGruppeG) = oGruppe.cmbGUBTagegeldAb.Text
            ' Options with index 0 count as agreed; every other index, including no selection,
            ' prints "nicht vereinbart".
            oRow("GUV_GT_" & sGruppeG) = VereinbartNicht(oGruppe.optGUBGliedertaxe.SelectedIndex = 0)
            oRow("GUV_WL_" & sGruppeG) = VereinbartNicht(oGruppe.optGUB05_01.SelectedIndex = 0)
            oRow("GUV_UH_" & sGruppeG) = VereinbartNicht(oGruppe.optGUB05_05.SelectedIndex = 0)
            ' Travel assistance counts as agreed only when the accident-help option is also 0,
            ' because it depends on that benefit.
            oRow("GUV_RH_" & sGruppeG) = VereinbartNicht(oGruppe.optGUB05_05a.SelectedIndex = 0 And oGruppe.optGUB05_05.SelectedIndex = 0)

            If Not oGruppe.txtGruppenBezeichnungAbweichend.Text = "" Then
                sAbweichendeBezeichnung = String.Format("Abweichende Bezeichnung der Gruppe: {0}{1}", oGruppe.txtGruppenBezeichnungAbweichend.Text, vbNewLine)
            End If

            If oGruppe.optGUB01_01.SelectedIndex = 1 Then
                oRow("GUV_Personenangabe_" & sGruppeG) = sAbweichendeBezeichnung & "Versicherung ohne Namensangabe"
                oRow("GUV_Personenliste_" & sGruppeG) = ""
            Else
                If oGruppe.optGUB01_01.SelectedIndex = 0 And oGruppe.optGUB01_01b.SelectedIndex = 1 Then
                    oRow("GUV_Personenangabe_" & sGruppeG) = sAbweichendeBezeichnung & "Versicherung mit expliziter Namensangabe; Namensverzeichnis wird nachgeliefert"
                    oRow("GUV_Personenliste_" & sGruppeG) = ""
                Else
                    If oGruppe.optGUB01_01.SelectedIndex = 0 And oGruppe.optGUB01_01b.SelectedIndex = 0 Then
                        oRow("GUV_Personenangabe_" & sGruppeG) = sAbweichendeBezeichnung & "Versicherung mit expliziter Namensangabe gem. nachfolgendem Namensverzeichnis"
                        ' Under the club models the company person lists are read at slot + 20,
                        ' e.g. company group 3 reads list 23, keeping them apart from club group
                        ' 3, which reads list 3.
                        If oAntrag.Modell1 Then
                            oRow("GUV_Personenliste_" & sGruppeG) = "Namensverzeichnis" & oAntrag.objAllgemeineFragen.GetListePersonen(iGruppe)
                        Else
                            If oAntrag.Modell2 Or oAntrag.Modell3 Then
                                oRow("GUV_Personenliste_" & sGruppeG) = "Namensverzeichnis" & oAntrag.objAllgemeineFragen.GetListePersonen(iGruppe + 20)
                            End If
                        End If
                    End If
                End If
            End If


            ' Cover option 0 is all accidents, 1 work accidents with commuting, 2 work accidents
            ' without commuting; other indexes leave the field DBNull.
            Select Case oGruppe.optGUBDeckungsumfang.SelectedIndex
                Case 1
                    oRow("GUV_Deckungsumfang_" & sGruppeG) = "Zu versichern sind Berufsunfälle; eingeschlossen sind die direkten Wege zwischen der Wohnung und der Arbeitsstätte. Der Versicherungsschutz auf den direkten Wegen von und zur Arbeitsstelle entfällt, wenn die normale Dauer des Weges verlängert oder der Weg selbst durch rein private und eigenwirtschaftliche Maßnahmen (z.B. Einkauf, Besuch von Gaststätten zu Privatzwecken) unterbrochen wird."
                Case 0
                    oRow("GUV_Deckungsumfang_" & sGruppeG) = "Zu versichern sind berufliche und außerberufliche Unfälle."
                Case 2
                    oRow("GUV_Deckungsumfang_" & sGruppeG) = "Zu versichern sind Berufsunfälle; die Wege von und zur Arbeitsstätte sind nicht versichert."
            End Select
        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Keeps the service appendix only if at least one existing company group has the accident-help
    ''' option at index 0; club groups are not considered.
    ''' </summary>
    Private Sub RemoveAnlageService(ByRef oAntrag As frmAntragGruppenunfall)
        On Error GoTo lbl_Error
        Dim bOnSite As Boolean = False
        Dim i As Int16

        For i = 1 To 20
            If oAntrag.ExistiertBetrieb(i) Then
                ' Accumulates with Or over the existing slots, e.g. slots 1 and 3 exist and only
                ' slot 3 has index 0: the result is True and the appendix stays.
                bOnSite = bOnSite Or (oAntrag.GruppeBetrieb(i).optGUB05_05.SelectedIndex = 0)
            End If
        Next

        If Not bOnSite Then
            RemoveSelection("AnlageServiceleistung")
        End If
        GoTo lbl_Exit

' On error the removal is skipped and the appendix remains in the document.
lbl_Error:
        'nicht kritisch
        Resume lbl_Exit
lbl_Exit:

    End Sub

    ''' <summary>
    ''' Prunes per-slot bookmarks for the company group (suffix g) and then the club group (suffix
    ''' v) of the same slot number; each part runs only if that group exists.
    ''' </summary>
    Private Sub Gruppen_Remove(ByRef oAntrag As frmAntragGruppenunfall, ByVal iGruppe As Int16)
        On Error GoTo lbl_Error
        Dim sGruppeG As String

        sGruppeG = String.Format("g{0:00}", iGruppe)
        If oAntrag.ExistiertBetrieb(iGruppe) Then

            With oAntrag.GruppeBetrieb(iGruppe)
                ' Three-way health-answer boxes: 0 leaves "ja" checked, 1 leaves "nein" checked,
                ' any other index removes both checked boxes so both print empty.
                If .optGUB01_02.SelectedIndex = 0 Then
                    RemoveSelection("GUV_GF_ja_Box_" & sGruppeG)
                    RemoveSelection("GUV_GF_nein_Check_" & sGruppeG)
                Else
                    If .optGUB01_02.SelectedIndex = 1 Then
                        RemoveSelection("GUV_GF_ja_Check_" & sGruppeG)
                        RemoveSelection("GUV_GF_nein_Box_" & sGruppeG)
                    Else
                        RemoveSelection("GUV_GF_ja_Check_" & sGruppeG)
                        RemoveSelection("GUV_GF_nein_Check_" & sGruppeG)
                    End If
                End If

                ' The invalidity section disappears when no basic sum is set.
                If .curGUBInvaliditätGrundsumme.DecimalValue = 0 Then
                    RemoveSelection("Invalidität_" & sGruppeG)
                End If

                ' The additional-benefit section stays only for progression option 2, matching the
                ' formula used in Gruppen_InsertFields.
                If Not .optGUBProgression.SelectedIndex = 2 Then
                    RemoveSelection("Mehrleistungsmodell_" & sGruppeG)
                End If

                ' GliedertaxeMöglich and StatWahlleistungen are read from the group panel; when
                ' false the related sections are removed regardless of the selected options.
                If Not .GliedertaxeMöglich Then
                    RemoveSelection("Gliedertaxe_" & sGruppeG)
                End If

                ' Without optional benefits all three optional-benefit bookmarks go; when they
                ' exist, only the agreed variant is removed for an option other than 0.
                If Not .StatWahlleistungen Then
                    RemoveSelection("Wahlleistung_" & sGruppeG)
                    RemoveSelection("Wahlleistung_v_" & sGruppeG)
                    RemoveSelection("Wahlleistung_nv_" & sGruppeG)
                End If

                If .optGUB05_01.SelectedIndex <> 0 Then
                    RemoveSelection("Wahlleistung_v_" & sGruppeG)
                End If

                ' The fractures section is tied to a non-zero amount, even though the amount
                ' column itself is always filled.
                If .curGUB05_04.DecimalValue = 0 Then
                    RemoveSelection("Knochenbrüche_" & sGruppeG)
                End If

                ' Accident help and travel assistance sections are removed for any option other
                ' than 0, mirroring the agreed/not-agreed texts.
                If .optGUB05_05.SelectedIndex <> 0 Then
                    RemoveSelection("Unfallhilfeplus_" & sGruppeG)
                End If

                If .optGUB05_05a.SelectedIndex <> 0 Then
                    RemoveSelection("Reisehilfe_" & sGruppeG)
                End If

                ' A group that is not option 0 on the naming question loses its block named "GUV_"
                ' plus suffix.
                If .optGUB01_01.SelectedIndex <> 0 Then
                    RemoveSelection("GUV_" & sGruppeG)
                End If

            End With
        End If

        'Vereine löschen
        sGruppeG = String.Format("v{0:00}", iGruppe)
        ' The suffix switches to "v" so the same slot number addresses the club bookmarks.
        If oAntrag.ExistiertVerein(iGruppe) Then

            With oAntrag.GruppeVerein(iGruppe)
                ' Clubs use a two-way choice: only option 0 leaves "ja" checked; every other
                ' index, including 2 and -1, leaves "nein" checked.
                If .optGUB01_02.SelectedIndex = 0 Then
                    RemoveSelection("GUV_GF_ja_Box_" & sGruppeG)
                    RemoveSelection("GUV_GF_nein_Check_" & sGruppeG)
                Else
                    RemoveSelection("GUV_GF_ja_Check_" & sGruppeG)
                    RemoveSelection("GUV_GF_nein_Box_" & sGruppeG)
                End If

                If Not .optGUBProgression.SelectedIndex = 2 Then
                    RemoveSelection("Mehrleistungsmodell_" & sGruppeG)
                End If

                ' Club groups never keep the Gliedertaxe section.
                RemoveSelection("Gliedertaxe_" & sGruppeG)

                If .optGUB01_01.SelectedIndex <> 0 Then
                    RemoveSelection("GUV_" & sGruppeG)
                End If

            End With
        End If

        GoTo lbl_exit

' Reports the error, then Resume Next continues after the failing statement and reaches the exit
' label.
lbl_Error:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
lbl_exit:
    End Sub

    ''' <summary>
    ''' Fills the salutation line and six address lines, moving empty lines upward so the printed
    ''' address has no gaps.
    ''' </summary>
    Private Shared Sub Dokument_InsertAnschrift(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        Dim bFirma As Boolean
        Dim bNoAnrede As Boolean
        Dim bPrivat As Boolean
        Dim sAnredeKurz As String = ""
        Dim sName As String = ""
        Dim sFirmenzusatz As String = ""
        Dim sGeschäftsführer As String = ""
        Dim sStrasse As String = ""
        Dim sAdresszusatz As String = ""
        Dim sPLZOrt As String = ""

        With oAntrag.objInteressent
            ' The short salutation is taken only when one is selected and it is not "ohne Anrede";
            ' "Firma" is kept as a salutation line.
            If (.cmbAnrede.SelectedIndex <> -1) And (Not .cmbAnrede.Text = "ohne Anrede") Then
                sAnredeKurz = .cmbAnrede.Text
            End If

            bFirma = (.cmbAnrede.Text = "Firma")
            bNoAnrede = (.cmbAnrede.Text = "ohne Anrede")
            bPrivat = ((Not bFirma) And (Not bNoAnrede))

            ' Only "Herr" and "Frau" get a personal greeting with first and last name; every other
            ' salutation, including "Firma" and none, gets the generic greeting.
            Select Case .cmbAnrede.Text
                Case "Herr"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrter Herr {0} {1},", .txtVorname.Text, .txtName.Text)
                Case "Frau"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrte Frau {0} {1},", .txtVorname.Text, .txtName.Text)
                Case Else
                    oRow("Ansprache_Kunde") = "Sehr geehrte Damen und Herren,"
            End Select

            ' The same private/company test as in PersonDoc: company or no-salutation customers
            ' show both company lines, private customers show title and name.
            If bPrivat Then
                sName = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
                oRow("Kunde_Vorname_Name") = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
            Else
                sName = .txtFirma1.Text
                sFirmenzusatz = .txtFirma2.Text
                sGeschäftsführer = .txtGeschäftsführer.Text
                oRow("Kunde_Vorname_Name") = String.Format("{0} {1}", .txtFirma1.Text, .txtFirma2.Text).Trim
            End If

            ' PLZ and Ort are joined and trimmed, so both empty give "" and the line takes part in
            ' the gap closing.
            sStrasse = .txtStrasse.Text
            sAdresszusatz = .txtAdresszusatz.Text
            sPLZOrt = String.Format("{0} {1}", .txtPLZ.Text, .txtOrt.Text).Trim

            ' Each ZeileHoch moves a lower value into an empty upper one, and four shrinking
            ' passes repeat this. Example: Firma, Name, empty Firmenzusatz and Geschäftsführer,
            ' Strasse, empty Adresszusatz, PLZ/Ort. Pass one gives Firma, Name, "", Strasse, "",
            ' PLZ/Ort; pass two Firma, Name, Strasse, "", PLZ/Ort, ""; pass three Firma, Name,
            ' Strasse, PLZ/Ort, "", "".
            ZeileHoch(sAnredeKurz, sName)
            ZeileHoch(sName, sFirmenzusatz)
            ZeileHoch(sFirmenzusatz, sGeschäftsführer)
            ZeileHoch(sGeschäftsführer, sStrasse)
            ZeileHoch(sStrasse, sAdresszusatz)
            ZeileHoch(sAdresszusatz, sPLZOrt)

            ZeileHoch(sAnredeKurz, sName)
            ZeileHoch(sName, sFirmenzusatz)
            ZeileHoch(sFirmenzusatz, sGeschäftsführer)
            ZeileHoch(sGeschäftsführer, sStrasse)
            ZeileHoch(sStrasse, sAdresszusatz)

            ZeileHoch(sAnredeKurz, sName)
            ZeileHoch(sName, sFirmenzusatz)
            ZeileHoch(sFirmenzusatz, sGeschäftsführer)
            ZeileHoch(sGeschäftsführer, sStrasse)

            ZeileHoch(sAnredeKurz, sName)
            ZeileHoch(sName, sFirmenzusatz)
            ZeileHoch(sFirmenzusatz, sGeschäftsführer)

            ' PLZ/Ort only keeps its own value when Adresszusatz was filled during the first pass;
            ' it then takes the sixth line, replacing that line's content.
            If Not sPLZOrt = "" Then sAdresszusatz = sPLZOrt


            ' The six compacted values go to the six address columns in order.
            oRow("Anschrift1") = sAnredeKurz
            oRow("Anschrift2") = sName
            oRow("Anschrift3") = sFirmenzusatz
            oRow("Anschrift4") = sGeschäftsführer
            oRow("Anschrift5") = sStrasse
            oRow("Anschrift6") = sAdresszusatz

        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Fills the customer header, bank data and broker fields of the application, including the
    ''' split of the commission between two brokers.
    ''' </summary>
    Private Shared Sub Dokument_InsertAntragskopf(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        Dim iProzent As Int16

        With oAntrag.objInteressent
            ' Salutation, legal form and nationality are written only when something is selected,
            ' so unselected combos leave DBNull.
            If (Not .cmbAnrede.SelectedIndex = -1) And (Not .cmbAnrede.Text = "ohne Anrede") Then
                oRow("Kunde_AnredeKurz") = .cmbAnrede.Text
            End If
            oRow("Kunde_Titel") = .txtTitel.Text

            ' Private customers show "Vorname Name", others "Firma1 Firma2"; unlike the address
            ' block, no trimming is applied.
            If .IstPrivatKunde Then
                oRow("Kunde_NameAntrag") = .txtVorname.Text & " " & .txtName.Text
            Else
                oRow("Kunde_NameAntrag") = .txtFirma1.Text & " " & .txtFirma2.Text
            End If

            oRow("Kunde_Zustellvermerk") = .txtAdresszusatz.Text
            oRow("Kunde_Strasse") = .txtStrasse.Text
            oRow("Kunde_PLZ") = .txtPLZ.Text
            oRow("Kunde_Ort") = .txtOrt.Text

            If Not .cmbRechtsform.SelectedIndex = -1 Then
                oRow("Rechtsform") = .cmbRechtsform.Text
            End If

            oRow("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow("Handelsregister") = .txtHandelsregistereintrag.Text

            oRow("Geburtsdatum") = .dtmGeburtsdatum.Text

            If Not .cmbStaatsangehoerigkeit.SelectedIndex = -1 Then
                oRow("Staatsangehoerigkeit") = .cmbStaatsangehoerigkeit.Text
            End If

            oRow("Telefon_privat") = .txtTelefon.Text
            oRow("Telefon_geschaeftlich") = .txtMobil.Text
            oRow("Telefax") = ""
            oRow("EMail") = .txtMail.Text

            ' The description of the selected contract option, or empty when none is selected.
            oRow("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text

            'Bankverbindung
            oRow("IBAN") = .txtIBAN.Text
            oRow("BIC") = .txtBIC.Text
            oRow("Bank_Name") = .txtBank.Text
            oRow("Abbuchungstag") = .cmbFaelligkeit.Text
            ' Always written with the recurring-payment wording, whatever the payment mode.
            oRow("ZahlungEinmaligWiederkehrend") = "wiederkehrende Zahlungen"

        End With

        With oAntrag.objVertrieb
            oRow("Vermittler_Vermittler1") = .txtVermittlerNr1.Text
            oRow("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text

            oRow("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow("Vermittler_Inkasso") = .txtInkasso.Text
            oRow("Vermittler_PIF") = .txtPIF.Text

            ' A second broker exists when its combo does not show the null text. The track bar
            ' value is that broker's percentage; VB's "/" yields a fraction, e.g. 30 gives Ant1
            ' "0,7" and Ant2 "0,3" under German settings. At 0 only Ant1 is written ("1,0").
            If Not .cmbVermittler2.Text = .cmbVermittler2.Properties.NullText Then
                iProzent = .objTrackBarTeilung.Value
                oRow("Ant1") = Format((100 - iProzent) / 100, "#,##0.0")

                If Not iProzent = 0 Then
                    oRow("Ant2") = Format(iProzent / 100, "#,##0.0")
                End If
            Else
                '100% des Beitrages für Vermittler1: "1,0"
                oRow("Ant1") = "1,0"
                oRow("Ant2") = ""
            End If

        End With


        Exit Sub
lbl_Error:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Closes a gap between two lines: if the upper one is empty, the lower value moves up and the
    ''' lower one is cleared; otherwise both stay.
    ''' </summary>
    Private Shared Sub ZeileHoch(ByRef sA As String, ByRef sB As String)
        'Rücksetzen der Werte
        If sA = "" Then
            sA = sB
            sB = ""
        End If
    End Sub

    ''' <summary>
    ''' Six address lines, filled after gap closing by Dokument_InsertAnschrift.
    ''' </summary>
    Private Shared Sub Dokument_AddAnschrift(ByRef oDT As DataTable)
        oDT.Columns.Add("Anschrift1")
        oDT.Columns.Add("Anschrift2")
        oDT.Columns.Add("Anschrift3")
        oDT.Columns.Add("Anschrift4")
        oDT.Columns.Add("Anschrift5")
        oDT.Columns.Add("Anschrift6")
    End Sub

    ''' <summary>
    ''' Customer header, broker, bank and greeting columns; Dokument_InsertAnschrift and
    ''' Antrag_InsertFields also write into this set, so it must exist before they run.
    ''' </summary>
    Private Shared Sub Dokument_AddAntragskopf(ByRef oDT As DataTable)
        oDT.Columns.Add("Kunde_AnredeKurz")
        oDT.Columns.Add("Kunde_Titel")
        oDT.Columns.Add("Kunde_NameAntrag")
        oDT.Columns.Add("Kunde_Zustellvermerk")
        oDT.Columns.Add("Kunde_Strasse")
        oDT.Columns.Add("Kunde_PLZ")
        oDT.Columns.Add("Kunde_Ort")

        oDT.Columns.Add("Rechtsform")
        oDT.Columns.Add("Geschaeftsfuehrer")
        oDT.Columns.Add("Handelsregister")
        oDT.Columns.Add("Geburtsdatum")
        oDT.Columns.Add("Staatsangehoerigkeit")
        oDT.Columns.Add("Telefon_privat")
        oDT.Columns.Add("Telefon_geschaeftlich")
        oDT.Columns.Add("Telefax")
        oDT.Columns.Add("EMail")
        oDT.Columns.Add("Neukunde")
        oDT.Columns.Add("Kunde_Nummer")
        oDT.Columns.Add("VersNr")

        oDT.Columns.Add("Vermittler_Vermittler1")
        oDT.Columns.Add("Vermittler_Partnerdaten1")
        oDT.Columns.Add("Ant1")
        oDT.Columns.Add("Vermittler_Vermittler2")
        oDT.Columns.Add("Vermittler_Partnerdaten2")
        oDT.Columns.Add("Ant2")
        oDT.Columns.Add("Vermittler_Betreuer")
        oDT.Columns.Add("Vermittler_BetreuerVD")
        oDT.Columns.Add("Vermittler_Inkasso")
        oDT.Columns.Add("Vermittler_PIF")
        oDT.Columns.Add("IBAN")
        oDT.Columns.Add("BIC")
        oDT.Columns.Add("Bank_Name")
        oDT.Columns.Add("Bank_Ort")
        oDT.Columns.Add("Abbuchungstag")
        oDT.Columns.Add("ZahlungEinmaligWiederkehrend")

        oDT.Columns.Add("Kunde_Anrede")
        oDT.Columns.Add("Kunde_Name")
        oDT.Columns.Add("Kunde_AnsprechpartnerAntrag")
        oDT.Columns.Add("Kunde_Vorname")
        oDT.Columns.Add("Kunde_Vorname_Name")
        oDT.Columns.Add("Ansprache_Kunde")

    End Sub

    ''' <summary>
    ''' Adds a column name also created by Antrag_AddCol; adding both to the same table would throw
    ''' a duplicate-name exception, so the two cannot be combined.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_AddCol(ByRef oDT As DataTable)

        oDT.Columns.Add("Gesamtbeitrag360")

    End Sub

    ''' <summary>
    ''' Writes the same customer, bank and broker columns as Dokument_InsertAntragskopf, without the
    ''' debit day and payment wording; it depends on the Dokument_AddAntragskopf columns.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error
        Dim iProzent As Int16

        With oAntrag.objInteressent
            If (Not .cmbAnrede.SelectedIndex = -1) And (Not .cmbAnrede.Text = "ohne Anrede") Then
                oRow("Kunde_AnredeKurz") = .cmbAnrede.Text
            End If
            oRow("Kunde_Titel") = .txtTitel.Text

            If .IstPrivatKunde Then
                oRow("Kunde_NameAntrag") = .txtVorname.Text & " " & .txtName.Text
            Else
                oRow("Kunde_NameAntrag") = .txtFirma1.Text & " " & .txtFirma2.Text
            End If

            oRow("Kunde_Zustellvermerk") = .txtAdresszusatz.Text
            oRow("Kunde_Strasse") = .txtStrasse.Text
            oRow("Kunde_PLZ") = .txtPLZ.Text
            oRow("Kunde_Ort") = .txtOrt.Text

            If Not .cmbRechtsform.SelectedIndex = -1 Then
                oRow("Rechtsform") = .cmbRechtsform.Text
            End If

            oRow("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow("Handelsregister") = .txtHandelsregistereintrag.Text

            oRow("Geburtsdatum") = .dtmGeburtsdatum.Text

            If Not .cmbStaatsangehoerigkeit.SelectedIndex = -1 Then
                oRow("Staatsangehoerigkeit") = .cmbStaatsangehoerigkeit.Text
            End If

            oRow("Telefon_privat") = .txtTelefon.Text
            oRow("Telefon_geschaeftlich") = .txtMobil.Text
            oRow("Telefax") = ""
            oRow("EMail") = .txtMail.Text
            oRow("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text

            'Bankverbindung
            oRow("IBAN") = .txtIBAN.Text
            oRow("BIC") = .txtBIC.Text
            oRow("Bank_Name") = .txtBank.Text

        End With

        With oAntrag.objVertrieb
            oRow("Vermittler_Vermittler1") = .txtVermittlerNr1.Text
            oRow("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text

            oRow("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow("Vermittler_Inkasso") = .txtInkasso.Text
            oRow("Vermittler_PIF") = .txtPIF.Text

            If Not .cmbVermittler2.Text = .cmbVermittler2.Properties.NullText Then
                iProzent = .objTrackBarTeilung.Value
                oRow("Ant1") = Format((100 - iProzent) / 100, "#,##0.0")

                If Not iProzent = 0 Then
                    oRow("Ant2") = Format(iProzent / 100, "#,##0.0")
                End If
            Else
                '100% des Beitrages für Vermittler1: "1,0"
                oRow("Ant1") = "1,0"
                oRow("Ant2") = ""
            End If

        End With


        Exit Sub
lbl_Error:
        MsgBox(String.Format("Versicherungsnehmer_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Contact columns of the first broker, filled by Vermittler_InsertFields.
    ''' </summary>
    Private Shared Sub Vermittler_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("Vermittler_Name")
        oDT.Columns.Add("Vermittler_Anschrift1")
        oDT.Columns.Add("Vermittler_Anschrift2")
        oDT.Columns.Add("Vermittler_PLZ_Ort")
        oDT.Columns.Add("Vermittler_Telefon")
        oDT.Columns.Add("Vermittler_Telefax")
        oDT.Columns.Add("Vermittler_Mobil")
        oDT.Columns.Add("Vermittler_Mail")
        oDT.Columns.Add("Vermittler_Internet")
    End Sub

    ''' <summary>
    ''' Copies the first broker's name, address and contact data from the sales panel one to one.
    ''' </summary>
    Private Shared Sub Vermittler_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error

        With oAntrag.objVertrieb
            oRow("Vermittler_Name") = .NameVermittler1
            oRow("Vermittler_Anschrift1") = .Anschrift1_1
            oRow("Vermittler_Anschrift2") = .Anschrift1_2
            oRow("Vermittler_PLZ_Ort") = .PLZ_Ort1
            oRow("Vermittler_Telefon") = .Telefon1
            oRow("Vermittler_Telefax") = .Telefax1
            oRow("Vermittler_Mobil") = .Mobil1
            oRow("Vermittler_Mail") = .EMail1
            oRow("Vermittler_Internet") = .Internet1
        End With

        Exit Sub
lbl_Error:
        MsgBox(String.Format("Vermittler_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Columns for the prior-insurance and prior-claims questionnaire with up to two entries each.
    ''' </summary>
    Private Shared Sub FragebogenVorschaeden_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("FB_BEREITSNOCHNICHT")
        oDT.Columns.Add("ListeVorversicherungen")
        oDT.Columns.Add("FB_Vorschaeden_KEINE")
        oDT.Columns.Add("ListeVorschäden")
        oDT.Columns.Add("Vorversicherung_Sparte1")
        oDT.Columns.Add("Vorversicherung_Gesellschaft1")
        oDT.Columns.Add("Vorversicherung_VersNr1")
        oDT.Columns.Add("Vorversicherung_Ablauf1")
        oDT.Columns.Add("Vorversicherung_Kündigung1")
        oDT.Columns.Add("Vorversicherung_Sparte2")
        oDT.Columns.Add("Vorversicherung_Gesellschaft2")
        oDT.Columns.Add("Vorversicherung_VersNr2")
        oDT.Columns.Add("Vorversicherung_Ablauf2")
        oDT.Columns.Add("Vorversicherung_Kündigung2")
        oDT.Columns.Add("Vorschäden_Sparte1")
        oDT.Columns.Add("Vorschäden_Gesellschaft1")
        oDT.Columns.Add("Vorschäden_VersNr1")
        oDT.Columns.Add("Vorschäden_Schadentag1")
        oDT.Columns.Add("Vorschäden_Schadenhöhe1")
        oDT.Columns.Add("Vorschäden_Unterbrechung1")
        oDT.Columns.Add("Vorschäden_Sparte2")
        oDT.Columns.Add("Vorschäden_Gesellschaft2")
        oDT.Columns.Add("Vorschäden_VersNr2")
        oDT.Columns.Add("Vorschäden_Schadentag2")
        oDT.Columns.Add("Vorschäden_Schadenhöhe2")
        oDT.Columns.Add("Vorschäden_Unterbrechung2")
    End Sub

    ''' <summary>
    ''' Fills questionnaire texts and the two detail entries for prior insurance and prior claims;
    ''' the request texts replace the lists when an answer is open or does not validate.
    ''' </summary>
    Private Shared Sub FragebogenVorschaeden_InsertFields(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRow As DataRow)
        On Error GoTo lbl_Error

        ' Option 2 or a failed validation prints the request to report existing contracts;
        ' otherwise the list from the panel is used.
        If (oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2) Or (Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorversicherung) Then
            oRow("ListeVorversicherungen") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken bereits bei anderen Versicherern Verträge bestehen oder bestanden."
        Else
            oRow("ListeVorversicherungen") = oAntrag.objVorversicherungenVorschaeden.GetListeVorversicherungen
        End If

        ' Option 1 prints "no prior claims", option 0 "prior claims", and option 2 or a failed
        ' validation the request text; an unanswered but valid question leaves the field DBNull.
        If (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2) Or (Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden) Then
            oRow("FB_Vorschaeden_KEINE") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken in den letzten 5 Jahren Vorschäden vorliegen."
        Else
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab keine Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            Else
                If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                    oRow("FB_Vorschaeden_KEINE") = "Es gab Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
                End If
            End If
        End If

        ' The claims list is written only for a valid answer of 0 or 1; otherwise the column stays
        ' DBNull.
        If ((oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0) Or (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1)) And (oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden) Then
            oRow("ListeVorschäden") = oAntrag.objVorversicherungenVorschaeden.GetListeVorschäden
        End If

        ' The detail entries are copied whatever the answers, so the panel decides what they
        ' contain.
        oRow("Vorversicherung_Sparte1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Sparte1
        oRow("Vorversicherung_Gesellschaft1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Gesellschaft1
        oRow("Vorversicherung_VersNr1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_VersNr1
        oRow("Vorversicherung_Ablauf1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Ablauf1
        oRow("Vorversicherung_Sparte2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Sparte2
        oRow("Vorversicherung_Gesellschaft2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Gesellschaft2
        oRow("Vorversicherung_VersNr2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_VersNr2
        oRow("Vorversicherung_Ablauf2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Ablauf2

        oRow("Vorschäden_Sparte1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Sparte1
        oRow("Vorschäden_Gesellschaft1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Gesellschaft1
        oRow("Vorschäden_VersNr1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_VersNr1
        oRow("Vorschäden_Schadentag1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadentag1
        oRow("Vorschäden_Schadenhöhe1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadenhöhe1
        oRow("Vorschäden_Unterbrechung1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Unterbrechung1
        oRow("Vorschäden_Sparte2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Sparte2
        oRow("Vorschäden_Gesellschaft2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Gesellschaft2
        oRow("Vorschäden_VersNr2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_VersNr2
        oRow("Vorschäden_Schadentag2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadentag2
        oRow("Vorschäden_Schadenhöhe2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadenhöhe2
        oRow("Vorschäden_Unterbrechung2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Unterbrechung2

        Exit Sub

lbl_Error:
        MsgBox(String.Format("Beitragsabsenkung_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Appends a unit with one space, e.g. ("100.000", "EUR") gives "100.000 EUR"; Nothing or an
    ''' empty string gives "" so no lone unit is printed. The unit defaults to "EUR".
    ''' </summary>
    Public Shared Function FormatUnit(ByVal s As String, Optional ByVal sUnit As String = "EUR") As String
        If IsNothing(s) Then
            Return ""
        Else
            If s = "" Then
                Return ""
            Else
                Return String.Format("{0} {1}", s, sUnit)
            End If
        End If
    End Function
End Class
