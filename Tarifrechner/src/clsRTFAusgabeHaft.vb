' Builds the data for a liability insurance application document and removes the parts of its
' template that the answers make irrelevant. FormData reads frmAntragHaft into a single-row
' DataTable: a chain of helpers first adds the columns, then a matching chain fills one row,
' section by section in the same order. Small shared helpers turn booleans and radio-group indices
' into German words such as "ja", "nicht " or "keine " for the text. DeleteSelections stores the
' RichEditDocumentServer in m_oRTF and then runs one routine per section. Each routine deletes
' bookmarked blocks through RemoveSelection, which works only after that field is set.
Imports System.String
Imports System.StringComparison
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class clsRTFAusgabeHaft

    ''' <summary>
    ''' Document whose bookmarks RemoveSelection deletes. It is Nothing until DeleteSelections
    ''' assigns it, and it is replaced on every DeleteSelections call.
    ''' </summary>
    Private m_oRTF As DevExpress.XtraRichEdit.RichEditDocumentServer

    Public Property RTFString As String

#Region "Events"

    ''' <summary>
    ''' Daten für TemplateDokument aufbereiten (Haftpflicht)
    ''' </summary>
    ''' <param name="oAntrag">Quellformular</param>
    ''' <returns>DataTable</returns>
    ''' <remarks></remarks>
    Public Shared Function FormData(ByRef oAntrag As frmAntragHaft) As DataTable
        ''Daten aus frmAntragHaft in DataTable schaufeln und diese als Quelldaten an ein Textdokument übergeben
        Dim ds As New DataSet 'Dataset
        ' The table is created inside a local DataSet, so the returned table still belongs to that
        ' DataSet.
        Dim DTVal As DataTable = ds.Tables.Add("Haftpflichtversicherung") 'Tabelle mit den ausgabe Werten
        Dim row As DataRow 'Zeile der Daten 

        ' All column-adding helpers must run before NewRow below, so that the row is created with
        ' every column the insert helpers write to.
        Try
            Dokument_AddCol(DTVal) 'Spalten anlegen
            Dokument_AddAnschrift(DTVal)
            Dokument_AddVermittler(DTVal)
            Dokument_AddAntragskopf(DTVal)
            Dokument_AddRisiko(DTVal)
            Dokument_AddHauptWagnis(DTVal)
            Dokument_AddZusatzwagnisse(DTVal)
            Dokument_AddAllgFragen(DTVal)
            Dokument_AddPHV(DTVal)
            Dokument_AddCalc(DTVal)
            Dokument_AddProdHaft(DTVal)
            Dokument_AddUmwelt(DTVal)
            Dokument_AddDeckungserweiterungen(DTVal)
            Dokument_AddBeitragsberechnung(DTVal)
        Catch ex As Exception
            ' An exception here only shows a message. The remaining Add calls in this block are
            ' skipped, but the row is still built and returned with whatever columns exist.
            MsgBox(ex.Message) 'Meldung anzeigen
        End Try
        ' Exactly one row is built. Each column holds one field of the application for the
        ' template merge.
        row = DTVal.NewRow 'Neue Zeile anlegen

        ' Same section order as the column block. An exception stops the remaining inserts, but
        ' the partly filled row is still added below.
        Try
            Dokument_InsertFields(oAntrag, row)
            Dokument_InsertAnschrift(oAntrag, row)
            Dokument_InsertVermittler(oAntrag, row)
            Dokument_InsertAntragskopf(oAntrag, row)
            Dokument_InsertRisiko(oAntrag, row)
            Dokument_Insertauptwagnis(oAntrag, row)
            Dokument_InsertZusatzwagnisse(oAntrag, row)
            Dokument_InsertAllgFragen(oAntrag, row)
            Dokument_InsertPHV(oAntrag, row)
            Dokument_InsertCalc(oAntrag, row)
            Dokument_InsertProdHaft(oAntrag, row)
            Dokument_InsertUmwelt(oAntrag, row)
            Dokument_InsertDeckungserweiterungen(oAntrag, row)
            Dokument_InsertBeitragsberechnung(oAntrag, row)
        Catch ex As Exception
            MsgBox(ex.Message) 'Meldung anzeigen
        End Try

        ' Column count written to debug output only, as a quick check of how many merge fields
        ' were created.
        Debug.Print(String.Format("{0} Felder stehen bereit!", DTVal.Columns.Count))

        ' The row is attached only after all inserts, so the table never holds an empty row even
        ' if an insert helper failed.
        DTVal.Rows.Add(row) 'Neue Zeile anhängen
        FormData = DTVal 'Rückgabe
    End Function

    ''' <summary>
    ''' DevExpress.utils.frmOption Text heraussuchen
    ''' </summary>
    Shared Function GetOptionString(ByRef oOption As DevExpress.XtraEditors.RadioGroup) As String
        ' SelectedIndex -1 means no option is chosen. This returns an empty string instead of
        ' indexing the item list with -1.
        If oOption.SelectedIndex = -1 Then
            Return ""
        Else
            Return oOption.Properties.Items.Item(oOption.SelectedIndex).Description
        End If
    End Function

    ''' <summary>
    ''' Boolean to the lowercase words "ja" or "nein" for direct use in the document text.
    ''' </summary>
    Shared Function JaNein(ByVal bValue As Boolean) As String
        If bValue Then
            Return "ja"
        Else
            Return "nein"
        End If
    End Function

    ''' <summary>
    ''' Soll der Text "vereinbart" oder "nicht vereinbart" eingefügt werden.
    ''' </summary>
    Shared Function VereinbartNicht(ByVal bValue As Boolean) As String
        If bValue Then
            Return "vereinbart"
        Else
            Return "nicht vereinbart"
        End If
    End Function

    ''' <summary>
    ''' Soll der Text "nicht" angefügt werden
    ''' </summary>
    Shared Function NICHTbeiOptionNein(ByVal iSelectedIndex As Short) As String

        ' Index 1 is treated as the "nein" option. The trailing space lets the word sit directly
        ' before the next word; any other index, including -1, adds nothing.
        If iSelectedIndex = 1 Then Return "nicht "

        Return ""
    End Function

    ''' <summary>
    ''' Soll der Text "nicht" angefügt werden
    ''' </summary>
    Shared Function NICHTbeiNot(ByVal b As Boolean) As String

        ' False yields "nicht " with a trailing space, and True yields an empty string, so the
        ' caller can always concatenate the result.
        If b = False Then Return "nicht "

        Return ""
    End Function

    ''' <summary>
    ''' Soll der Text "keine" angefügt werden
    ''' </summary>
    Shared Function KEINEbeiNot(ByVal b As Boolean) As String

        ' Same pattern as NICHTbeiNot, but with "keine ".
        If b = False Then Return "keine "

        Return ""
    End Function

    ''' <summary>
    ''' Soll der Text "keine" angefügt werden
    ''' </summary>
    Shared Function KEINEbeiOptionJa(ByVal iSelectedIndex As Short) As String

        ' Unlike the "Nein" variants, index 0 triggers "keine " here. For example, index 0 gives
        ' "keine " and index 1 gives "".
        If iSelectedIndex = 0 Then Return "keine "

        Return ""
    End Function


    ''' <summary>
    ''' Soll der Text "keine" angefügt werden
    ''' </summary>
    Shared Function KEINEbeiOptionNein(ByVal iSelectedIndex As Short) As String

        ' Both index 1 and index 2 give "keine ". Index 0 and -1 (nothing selected) give an empty
        ' string.
        If iSelectedIndex = 1 Or iSelectedIndex = 2 Then Return "keine "

        Return ""
    End Function


    ''' <summary>
    ''' Soll der Text "kein" angefügt werden
    ''' </summary>
    Shared Function KEINbeiOptionNein(ByVal iSelectedIndex As Short) As String

        ' Masculine/neuter form of KEINEbeiOptionNein with the same index rule: 1 or 2 give "kein
        ' ".
        If iSelectedIndex = 1 Or iSelectedIndex = 2 Then Return "kein "

        Return ""
    End Function

    ''' <summary>
    ''' Angabe "ein" oder "kein"
    ''' </summary>
    ''' <param name="iSelectedIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Shared Function EINKEIN(ByVal iSelectedIndex As Short) As String

        ' Only index 0 gives "ein ". Every other value, including -1 for an unanswered group,
        ' falls through to "kein ".
        If iSelectedIndex = 0 Then Return "ein "

        Return "kein "
    End Function

    ''' <summary>
    ''' Angabe "eine" oder "keine"
    ''' </summary>
    ''' <param name="iSelectedIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Shared Function EINEKEINE(ByVal iSelectedIndex As Short) As String

        ' Feminine form of EINKEIN. Index 0 gives "eine ", and anything else gives "keine ".
        If iSelectedIndex = 0 Then Return "eine "

        Return "keine "
    End Function


    ''' <summary>
    ''' Angabe "einen" oder "keinen"
    ''' </summary>
    ''' <param name="iSelectedIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Shared Function EINENKEINEN(ByVal iSelectedIndex As Short) As String

        ' Accusative masculine form. Index 0 gives "einen ", and anything else gives "keinen ".
        If iSelectedIndex = 0 Then Return "einen "

        Return "keinen "
    End Function

    ''' <summary>
    ''' Bereich löschen
    ''' </summary>
    ''' <param name="sBookmark">Bezeichnung des Bereichs</param>
    Private Sub RemoveSelection(ByVal sBookmark As String)
        ' Deletes the text covered by a named bookmark in m_oRTF. DeleteSelections must have set
        ' m_oRTF before this is called.
        Dim bmRange As DevExpress.XtraRichEdit.API.Native.Bookmark 'Bookmark

        Try
            ' Lookup by bookmark name. When it yields Nothing, the template is left unchanged.
            bmRange = m_oRTF.Document.Bookmarks(sBookmark) 'Setze den definierten Bereich vor dem ColonStart
            If Not bmRange Is Nothing Then
                '' Lösche den Text im definierten Bereich
                m_oRTF.Document.SelectBookmark(bmRange)
                ' Selecting the bookmark first makes the Selection cover exactly the bookmarked
                ' range, so the Delete removes that block and nothing else.
                m_oRTF.Document.Delete(m_oRTF.Document.Selection)

                '' Frei geben
                bmRange = Nothing 'Freigeben
            End If
        Catch ex As Exception
            ' Errors are only written to debug output. A failed removal therefore never stops the
            ' calling Del routine, which continues with its next bookmark.
            Debug.Print(ex.Message) 'Für erste Fehleranzeige
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Überflüssige Bereiche entfernen
    ''' </summary>
    ''' <param name="oAntrag"></param>
    ''' <remarks></remarks>
    Public Sub DeleteSelections(ByRef oAntrag As frmAntragHaft, ByRef oRTF As RichEditDocumentServer)

        ' Every later RemoveSelection call in this pass acts on this document.
        m_oRTF = oRTF

        ' Each section routine only removes bookmarks. A bookmark already deleted earlier, or one
        ' absent from the template, is skipped inside RemoveSelection.
        DelSelectionsAllg(oAntrag)
        DelSelectionsVersicherterBetrieb(oAntrag)
        DelSelectionsDeckungskonzept(oAntrag)
        DelSelectionsPHV(oAntrag)
        DelSelectionsProdHaft(oAntrag)
        DelSelectionsUmwelt(oAntrag)
        DelSelectionsDeckungserweiterungen(oAntrag)
        DelSelectionsBeitragsberechnung(oAntrag)

    End Sub

    ''' <summary>
    ''' Erledigung von "Überflüssigen Selections" innerhalb des RTF-Documents
    ''' </summary>
    ''' <param name="oAntrag"></param>
    ''' <remarks></remarks>
    Private Sub DelSelectionsAllg(ByRef oAntrag As frmAntragHaft)
        ' With Resume Next in the handler below, a failing statement shows a message and execution
        ' continues with the following statement, so one bad check does not skip the rest.
        On Error GoTo L0

        With oAntrag

            ''### Allgemeine Angaben 1
            If .objInteressent.IstPrivatKunde Then
                ' Keeps only the address block that matches the customer type: private customers
                ' lose the company block, and all others lose the private block.
                RemoveSelection("BlockAnschriftFirma")
            Else
                RemoveSelection("BlockAnschriftPrivat")
            End If

            ' The direct-debit block stays only when option 0 is selected. Any other choice, or no
            ' choice (-1), removes it.
            If .objInteressent.optEinzugsermaechtigung.SelectedIndex <> 0 Then
                RemoveSelection("BlockLastschrift")
            End If

            ' The reservation about previous claims is removed either when previous claims are not
            ' answered with option 0, or when IsGID is set, even if option 0 was chosen.
            If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> 0 Or _
             .IsGID Then
                RemoveSelection("AnnahmevorbehaltVorschäden")
            End If

            If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
                RemoveSelection("BlockVorschäden")
            End If

            ' An unanswered previous-insurance question (-1) removes all three related blocks. The
            ' same condition is checked once per bookmark.
            If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen")
            End If

            If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen1")
            End If

            If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("BlockVorversicherungen2")
            End If

            '' temp für objAnzProd
            With .objAllgemeineFragen
                ''### Allgemeine Angaben 2
                If .optFrage01_03.SelectedIndex <> 0 Then
                    RemoveSelection("optFrage01_03_Detail")
                End If
                If .optFrage03_01.SelectedIndex <> 0 Then
                    RemoveSelection("optFrage03_01_Detail")
                End If
                If .optFrage03_02.SelectedIndex <> 0 Then
                    RemoveSelection("optFrage03_02_Detail")
                End If
                ' The acceptance reservation stays only when ApplicationLevel is not 1 and the
                ' percentage is above 10. For example, 15 keeps it and 10 removes it.
                If ApplicationLevel = 1 _
                 Or .perFrage03_02a3.DecimalValue <= 10 Then
                    RemoveSelection("optFrage03_02_Annahmevorbehalt")
                End If
            End With

            ' Index 2 or an unanswered group (-1) keeps the Vorschlag block and drops both check
            ' marks. Index 0 keeps ja_Check and nein_Box, and index 1 keeps ja_Box and nein_Check.
            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
                RemoveSelection("Antrag_Vorversicherung_ja_Check")
                RemoveSelection("Antrag_Vorversicherung_nein_Check")
            Else
                RemoveSelection("Vorschlag_Vorversicherung")

                If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Vorversicherung_ja_Box")
                    RemoveSelection("Antrag_Vorversicherung_nein_Check")
                Else
                    If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Box")
                    Else
                        RemoveSelection("Antrag_Vorversicherung_ja_Check")
                        RemoveSelection("Antrag_Vorversicherung_nein_Check")
                    End If
                End If
            End If
            ' Same Box/Check selection as for previous insurance, applied to previous claims.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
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
                        RemoveSelection("Antrag_Vorschäden_ja_Check")
                        RemoveSelection("Antrag_Vorschäden_nein_Check")
                    End If
                End If
            End If


            ' The combined block is removed only when both questions are at index 2. One other
            ' answer is enough to keep it.
            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 And oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Then
                RemoveSelection("BlockVorversicherungVorschäden")
            End If


            ' The SEPA block is removed only when the payment mode is not index 3 and the
            ' direct-debit option is at index 1. Payment mode 3 always keeps it.
            If .objAllgemeineFragen.optZahlweise.SelectedIndex <> 3 And .objInteressent.optEinzugsermaechtigung.SelectedIndex = 1 Then
                RemoveSelection("Antrag_SEPA")
            End If

            ' The payer's SEPA block stays only when the payer combo has index 1 selected.
            If .objInteressent.cmbBeitragszahler.SelectedIndex <> 1 Then
                RemoveSelection("Antrag_SEPABeitragszahler")
            End If

            ''### Produkthaftpflichtversicherung
            If Not .objAllgemeineFragen.HatProdukthaft Then
                ' Without product liability, both the application section and its second
                ' questionnaire are removed.
                RemoveSelection("Antrag_Produkthaftpflichtversicherung")
                RemoveSelection("Fragebogen_ProdHaft2")
            Else
                ' The follow-up questionnaire is dropped only when both questions are answered
                ' with 0 or 1 and each "ja" (0) has its details. For example, 03_01 at 0 with an
                ' empty memo keeps it.
                If (.objAllgemeineFragen.optFrage03_01.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage03_01.SelectedIndex = 1) And (.objAllgemeineFragen.optFrage03_02.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage03_02.SelectedIndex = 1) And _
                    (.objAllgemeineFragen.optFrage03_01.SelectedIndex = 1 Or .objAllgemeineFragen.memoFrage03_01a.Text <> "") And _
                    (.objAllgemeineFragen.optFrage03_02.SelectedIndex = 1 Or (.objAllgemeineFragen.txtFrage03_02a1.Text <> "" And _
                    .objAllgemeineFragen.txtFrage03_02a2.Text <> "" And .objAllgemeineFragen.perFrage03_02a3.Text <> "")) Then
                    RemoveSelection("Fragebogen_ProdHaft2")
                End If

                ' For index 2 or -1, both Check bookmarks are removed and both empty Boxes remain.
                If .objAllgemeineFragen.optFrage03_01.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Produkthaft_ja_Box")
                Else
                    RemoveSelection("Antrag_Produkthaft_ja_Check")
                End If

                If .objAllgemeineFragen.optFrage03_01.SelectedIndex = 1 Then
                    RemoveSelection("Antrag_Produkthaft_nein_Box")
                Else
                    RemoveSelection("Antrag_Produkthaft_nein_Check")
                End If

                ' Three-way Box/Check choice for the second product liability question. Any index
                ' other than 0 or 1 removes both Check marks.
                If .objAllgemeineFragen.optFrage03_02.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Produkthaft2_ja_Box")
                    RemoveSelection("Antrag_Produkthaft2_nein_Check")
                Else
                    If .objAllgemeineFragen.optFrage03_02.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_Produkthaft2_ja_Check")
                        RemoveSelection("Antrag_Produkthaft2_nein_Box")
                    Else
                        RemoveSelection("Antrag_Produkthaft2_ja_Check")
                        RemoveSelection("Antrag_Produkthaft2_nein_Check")
                    End If
                End If

            End If

            ''### Subunternehmer
            If Not .objAllgemeineFragen.HatSubunternehmer Then
                RemoveSelection("Antrag_Subunternehmer")
                RemoveSelection("Fragebogen_Subunternehmer2")
            Else
                ' The subcontractor questionnaire is removed when question 01_03 is answered 1, or
                ' answered 0 with percentage, amount and memo all filled. An answer of -1 or 2
                ' keeps it.
                If Not .objAllgemeineFragen.optFrage01_03.SelectedIndex = -1 And _
                 Not .objAllgemeineFragen.optFrage01_03.SelectedIndex = 2 And _
                 (.objAllgemeineFragen.optFrage01_03.SelectedIndex <> 0 Or _
                 (.objAllgemeineFragen.perFrage01_04.Text <> "" And _
                 .objAllgemeineFragen.curFrage01_05.Text <> "" And _
                 .objAllgemeineFragen.memoFrage01_06.Text <> "")) Then
                    RemoveSelection("Fragebogen_Subunternehmer2")
                End If
                If .objAllgemeineFragen.optFrage01_03.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Subunternehmer_ja_Box")
                Else
                    RemoveSelection("Antrag_Subunternehmer_ja_Check")
                End If
                If .objAllgemeineFragen.optFrage01_03.SelectedIndex = 1 Then
                    RemoveSelection("Antrag_Subunternehmer_nein_Box")
                Else
                    RemoveSelection("Antrag_Subunternehmer_nein_Check")
                End If
            End If

            ''### Umweltrisiken
            If Not .objAllgemeineFragen.HatUmweltrisiken Then
                RemoveSelection("Antrag_Umweltrisiken")
                RemoveSelection("Antrag_Umweltrisiken2")
            Else
                ' When all three environmental questions are answered and each "ja" on questions 2
                ' and 3 has its text, the whole follow-up block goes. Otherwise, only the fully
                ' answered questions are removed, leaving the incomplete ones to be filled in.
                If (.objAllgemeineFragen.optFrage04_01.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_01.SelectedIndex = 1) And (.objAllgemeineFragen.optFrage04_02.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_02.SelectedIndex = 1) And _
                    (.objAllgemeineFragen.optFrage04_02.SelectedIndex = 1 Or .objAllgemeineFragen.txtFrage04_02a.Text <> "") And (.objAllgemeineFragen.optFrage04_03.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_03.SelectedIndex = 1) And _
                    (.objAllgemeineFragen.optFrage04_03.SelectedIndex = 1 Or .objAllgemeineFragen.txtFrage04_03a.Text <> "") Then
                    RemoveSelection("Antrag_Umweltrisiken2")
                Else
                    ' Question 1 needs only an answer of 0 or 1, because it has no detail field.
                    If .objAllgemeineFragen.optFrage04_01.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_01.SelectedIndex = 1 Then
                        RemoveSelection("Antrag_UmweltrisikenFrage1")
                    End If
                    If (.objAllgemeineFragen.optFrage04_02.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_02.SelectedIndex = 1) And _
                        (.objAllgemeineFragen.optFrage04_02.SelectedIndex = 1 Or .objAllgemeineFragen.txtFrage04_02a.Text <> "") Then
                        RemoveSelection("Antrag_UmweltrisikenFrage2")
                    End If
                    If (.objAllgemeineFragen.optFrage04_03.SelectedIndex = 0 Or .objAllgemeineFragen.optFrage04_03.SelectedIndex = 1) And _
                        (.objAllgemeineFragen.optFrage04_03.SelectedIndex = 1 Or .objAllgemeineFragen.txtFrage04_03a.Text <> "") Then
                        RemoveSelection("Antrag_UmweltrisikenFrage3")
                    End If
                End If
                ' Same ja/nein Box/Check pattern as for product liability, applied to each of the
                ' three environmental questions in turn.
                If .objAllgemeineFragen.optFrage04_01.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Umweltrisiken_ja_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken_ja_Check")
                End If
                If .objAllgemeineFragen.optFrage04_01.SelectedIndex = 1 Then
                    RemoveSelection("Antrag_Umweltrisiken_nein_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken_nein_Check")
                End If
                If .objAllgemeineFragen.optFrage04_02.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Umweltrisiken2_ja_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken2_ja_Check")
                End If
                If .objAllgemeineFragen.optFrage04_02.SelectedIndex = 1 Then
                    RemoveSelection("Antrag_Umweltrisiken2_nein_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken2_nein_Check")
                End If
                If .objAllgemeineFragen.optFrage04_03.SelectedIndex = 0 Then
                    RemoveSelection("Antrag_Umweltrisiken3_ja_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken3_ja_Check")
                End If
                If .objAllgemeineFragen.optFrage04_03.SelectedIndex = 1 Then
                    RemoveSelection("Antrag_Umweltrisiken3_nein_Box")
                Else
                    RemoveSelection("Antrag_Umweltrisiken3_nein_Check")
                End If
            End If
        End With
        ' Keeps the normal path from running into the error handler.
        Exit Sub
L0:
        ' Shows the failing routine, error number and description, then Resume Next continues
        ' after the statement that failed.
        MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, _
         Err().Number, Err().Description), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, _
         "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

End Class
