' Fills a one-row DataTable with values from a frmAntragLWFeuer form and removes bookmarked
' passages from a RichEditDocumentServer document, driven by what the form's controls hold. The
' shared helpers turn booleans and option indices into German words, many with a trailing space so
' they can be placed directly before the next word. FormData works in two passes: every
' column-adding call runs first, then the row's fields are filled and the row is appended.
' DeleteSelections stores the document in m_oRTF, and every removal step goes through
' RemoveSelection, which depends on that field. The removal routines use On Error handlers that
' resume at the next statement, so one failing check does not stop the others.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors

Partial Public Class clsRTFAusgabeLandwirtschaft
#Region "PROPERTIES"
	Public Property RTFString As String
#End Region

	''' <summary>
	''' Builds a single-row table for the form. The columns are created first, then one row is
	''' filled. An exception in either phase shows a message box and ends that phase early, but the
	''' row is still appended and the table returned, so callers can get a row with some fields
	''' unset.
	''' </summary>
	Public Shared Function FormData(ByRef oAntrag As frmAntragLWFeuer) As DataTable

		' The table lives inside a new DataSet under the name "Geschaeftsversicherung", so the
		' caller can reach it through DataTable.DataSet.
		Dim ds As DataSet = New DataSet()
		Dim dataTable As DataTable = ds.Tables.Add("Geschaeftsversicherung")
		Dim tableRow As DataRow

		Try

			Dokument_AddCol(dataTable)
			Antrag_AddCol(dataTable)

			Dokument_AddAnschrift(dataTable)
			Dokument_AddAntragskopf(dataTable)

			Vermittler_AddCol(dataTable)

			Geschaeft_AddCol(dataTable)

			Beitragsberechnung_AddCol(dataTable)
			Rechenweg_AddCol(dataTable)

			Beitragsabsenkung_AddCol(dataTable)

			FragebogenAllgemein_AddCol(dataTable)
			FragebogenVorschaeden_AddCol(dataTable)

			FragebogenA_AddCol(dataTable)
			FragebogenB_AddCol(dataTable)
			FragebogenSK_AddCol(dataTable)
			FragebogenC_AddCol(dataTable)
			FragebogenGaststaette_AddCol(dataTable)


		Catch ex As Exception
			MsgBox(ex.Message)
		End Try

		' The row is created only after all column-adding calls, so it carries every column the
		' InsertFields methods write to.
		tableRow = dataTable.NewRow()

		Try

			' Add the text to a column in a new row.
			Dokument_InsertFields(oAntrag, tableRow)
			Antrag_InsertFields(oAntrag, tableRow)

			Dokument_InsertAnschrift(oAntrag, tableRow)
			Dokument_InsertAntragskopf(oAntrag, tableRow)

			Vermittler_InsertFields(oAntrag, tableRow)

			Geschaeft_InsertFields(oAntrag, tableRow)
			Beitragsberechnung_InsertFields(oAntrag, tableRow)
			Rechenweg_InsertFields(oAntrag, tableRow)

			Beitragsabsenkung_InsertFields(oAntrag, tableRow)

			FragebogenAllgemein_InsertFields(oAntrag, tableRow)
			FragebogenVorschaeden_InsertFields(oAntrag, tableRow)

			FragebogenA_InsertFields(oAntrag, tableRow)
			FragebogenB_InsertFields(oAntrag, tableRow)
			FragebogenSK_InsertFields(oAntrag, tableRow)
			FragebogenC_InsertFields(oAntrag, tableRow)
			FragebogenGaststaette_InsertFields(oAntrag, tableRow)

		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
		' Reports how many columns were created, which helps check that every AddCol group ran
		' before the row was filled.
		Debug.Print(String.Format("{0} Felder stehen bereit!", dataTable.Columns.Count))

		' Add the row to the rows collection.
		dataTable.Rows.Add(tableRow)

		Return dataTable
	End Function

#Region "FUNCTIONS"
	''' <summary>
	''' Returns the Description of the selected radio item. SelectedIndex -1 (no choice) returns an
	''' empty string, so a blank field can be merged without a null check.
	''' </summary>
	Public Shared Function GetOptionString(ByRef oOption As RadioGroup) As String
		If oOption.SelectedIndex = -1 Then
			Return ""
		Else
			Return (oOption.Properties.Items(oOption.SelectedIndex)).Description
		End If

	End Function
	''' <summary>
	''' Maps True to "ja" and False to "nein". Unlike the NICHT and KEINE helpers, neither result
	''' ends with a space.
	''' </summary>
	Public Shared Function JaNein(ByVal bValue As Boolean) As String
		If bValue = True Then
			Return "ja"
		Else
			Return "nein"
		End If
	End Function
	Public Shared Function VereinbartNicht(ByVal bValue As Boolean) As String
		If bValue = True Then
			Return "vereinbart"
		Else
			Return "nicht vereinbart"
		End If
	End Function

	''' <summary>
	''' Gibt "nicht" zurück, wenn iSelectedIndex = 1, ansonsten ""
	''' </summary>
	Public Shared Function NICHTbeiOptionNein(ByVal iSelectedIndex As Short) As String
		' Only index 1 produces "nicht ". Index 0, -1 and any other value return an empty string,
		' e.g. 1 gives "nicht " + "vereinbart" = "nicht vereinbart".
		If iSelectedIndex = 1 Then
			Return "nicht "
		Else
			Return ""
		End If
	End Function

	''' <summary>
	''' Gibt "nicht" zurück, wenn b = false, ansonsten ""
	''' </summary>
	Public Shared Function NICHTbeiNot(ByVal b As Boolean) As String
		' The negation is returned for False, so a checked box (True) leaves the sentence
		' positive.
		If b Then
			Return ""
		Else
			Return "nicht "
		End If
	End Function

	''' <summary>
	''' Gibt "keine " zurück, wenn b = false, ansonsten ""
	''' </summary>
	Public Shared Function KEINEbeiNot(ByVal b As Boolean) As String
		' Same pattern as NICHTbeiNot but with "keine ", for feminine or plural nouns.
		If b Then
			Return ""
		Else
			Return "keine "
		End If
	End Function

	''' <summary>
	''' Gibt "keine" zurück, wenn iSelectedIndex = 0, ansonsten ""
	''' </summary>
	Public Shared Function KEINEbeiOptionJa(ByVal iSelectedIndex As Short) As String
		' Index 0 gives "keine "; index 1, -1 and any other index give an empty string.
		If iSelectedIndex = 0 Then
			Return "keine "
		Else
			Return ""
		End If
	End Function

	''' <summary>
	''' Gibt "keine" zurück, wenn iSelectedIndex = 1, ansonsten ""
	''' </summary>
	Public Shared Function KEINEbeiOptionNein(ByVal iSelectedIndex As Short) As String
		' Mirror of KEINEbeiOptionJa: here index 1 gives "keine " and index 0 gives nothing.
		If iSelectedIndex = 1 Then
			Return "keine "
		Else
			Return ""
		End If
	End Function

	''' <summary>
	''' Only index 0 counts as yes; every other index, including -1 for no selection, yields "kein
	''' ".
	''' </summary>
	Public Shared Function EINKEIN(ByVal iSelectedIndex As Short) As String
		If iSelectedIndex = 0 Then
			Return "ein "
		Else
			Return "kein "
		End If
	End Function
	''' <summary>
	''' Same index rule as EINKEIN, with feminine article forms.
	''' </summary>
	Public Shared Function EINEKEINE(ByVal iSelectedIndex As Short) As String
		If iSelectedIndex = 0 Then
			Return "eine "
		Else
			Return "keine "
		End If
	End Function
	''' <summary>
	''' Same index rule as EINKEIN, with masculine accusative forms.
	''' </summary>
	Public Shared Function EINENKEINEN(ByVal iSelectedIndex As Short) As String
		If iSelectedIndex = 0 Then
			Return "einen "
		Else
			Return "keinen "
		End If
	End Function
#End Region

#Region "PRIVATE SUBS"
	''' <summary>
	''' The document being pruned. DeleteSelections sets it before any removal routine runs, and
	''' RemoveSelection reads it, so those routines must not be called before it is set.
	''' </summary>
	Private m_oRTF As RichEditDocumentServer

	''' <summary>
	''' Deletes the content covered by the named bookmark by selecting the bookmark and deleting the
	''' selection. When the lookup yields Nothing, the document is left unchanged. Exceptions only
	''' go to debug output, so callers can remove the same name twice or a name the template lacks
	''' without stopping.
	''' </summary>
	Private Sub RemoveSelection(ByVal sBookmark As String)
		Dim oBookmark As API.Native.Bookmark
		Try
			oBookmark = m_oRTF.Document.Bookmarks.Item(sBookmark)
			If Not oBookmark Is Nothing Then
				m_oRTF.Document.SelectBookmark(oBookmark)
				m_oRTF.Document.Delete(m_oRTF.Document.Selection)
				oBookmark = Nothing
			End If
		Catch ex As Exception
			Debug.Print(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Entry point for pruning. It stores the document and then runs each removal group in a fixed
	''' order. Several groups remove the same bookmark name, and the first removal wins because
	''' later calls find nothing to delete.
	''' </summary>
	Public Sub DeleteSelections(ByRef oAntrag As frmAntragLWFeuer, ByRef oRTF As RichEditDocumentServer)
		m_oRTF = oRTF
		DelSelectionsAllg(oAntrag)
		' now: variable selections
		'Special Beitragszeilen
		DelSelectionsBesondereZeilen(oAntrag)

		DelSelectionsGewerbe(oAntrag)
		DelSelectionsLWFeuer(oAntrag)

		DelSelectionsFragebogen(oAntrag)
		DelSelectionsLageplanVorversicherung(oAntrag)

		DelSelectionsSelbstbehalte(oAntrag)

		DelSelectionsSelbstbehalte(oAntrag)

		DelSelectionsSicherungsmassnahmen(oAntrag)
		DelSelectionsFragebogenA(oAntrag)
		DelSelectionsFragebogenB(oAntrag)
		DelSelectionsFragebogenC(oAntrag)
		DelSelectionsFragebogenGaststätten(oAntrag)
		DelSelectionsFragebogenSonstige(oAntrag)
	End Sub
	''' <summary>
	''' Removes the general-purpose passages: the customer-type blocks, the address variant, direct
	''' debit, prior insurance and prior claims, and the SEPA checkboxes.
	''' </summary>
	Private Sub DelSelectionsAllg(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag
			' privat/gewerblich
			If .objInteressent.cmbAnrede.SelectedIndex = 2 Or .objInteressent.cmbAnrede.SelectedIndex = 3 Then
				RemoveSelection("Privatkunde")
			Else
				RemoveSelection("Firmenkunde")
			End If

			' privat/gewerblich Anschrift
			If oAntrag.objInteressent.IstPrivatKunde Then
				RemoveSelection("BlockAnschriftFirma")
			Else
				RemoveSelection("BlockAnschriftPrivat")
			End If

			If oAntrag.objInteressent.IstPrivatKunde Then
				RemoveSelection("Firmenkunde")
			Else
				RemoveSelection("Privatkunde")
			End If

			' Lastschrift
			If Not oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
				RemoveSelection("BlockLastschrift")
			End If

			' Vorschläge Vorversicherungen/Vorschäden
			If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> 0 Or oAntrag.IsGID Then
				RemoveSelection("AnnahmevorbehaltVorschäden")
			End If

			' With no answer at all (-1), the whole block is removed and not just its checkbox
			' variants.
			If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
				RemoveSelection("BlockVorschäden")
			End If

			If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen")
			End If

			If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen1")
			End If

			If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen2")
			End If

			' Each answer is printed as a pair of ja/nein marks, each available as a checked or an
			' empty box. Index 2 or -1 removes both checked variants and keeps the suggestion
			' text. Index 0 keeps ja_Check with nein_Box, so "ja" appears ticked and "nein" empty.
			' Index 1 gives the reverse.
			If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("Antrag_Vorversicherung_ja_Check")
				RemoveSelection("Antrag_Vorversicherung_nein_Check")
			Else
				RemoveSelection("Vorschlag_Vorversicherung")
				' Within this branch, Vorschlag_Vorversicherung is already gone, so only the pair
				' matching the answer is left.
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

			' The same ja/nein pairing as for prior insurance, applied to the prior-claims option.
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

			' The combined heading is removed only when both options sit at index 2. If either
			' holds another value, including -1, the heading stays.
			If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 And oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Then
				RemoveSelection("BlockVorversicherungVorschäden")
			End If

			' SEPA, das Jahresabo/Halbjahresabo Ankreuzfeld nur einblenden, wenn Abbuchung per SEPA Lastschrift bei Zahlung Jahresabo/Halbjahresabo ausgewählt ist
			If oAntrag.objAllgemeineFragen.optZahlweise.SelectedIndex <> 3 And oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 1 Then
				RemoveSelection("Antrag_SEPA")
			End If

			' SEPA, das Beitragszahler Ankreuzfeld nur einblenden, wenn Beitragszahler Code 2 ausgewählt ist
			If oAntrag.objInteressent.cmbBeitragszahler.SelectedIndex <> 1 Then
				RemoveSelection("Antrag_SEPABeitragszahler")
			End If

		End With
		' Leaves before the handler label. The handler shows the error and resumes at the next
		' statement, so later checks still run.
		Exit Sub
L0:
		RentadorMsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	''' <summary>
	''' Löscht in der RTF Datei in dieser Sub als ungültig markierte variable Zeilen (Beitrag sind 0,--,...) 
	''' </summary>
	Private Sub DelSelectionsBesondereZeilen(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag
			' The two terror amounts are added before the comparison, so the rows stay when either
			' one is non-zero, e.g. 0 + 12.50 keeps them.
			If (.curRechenweg3_NB_FE_WeTerror.DecimalValue + .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue) = 0 Then RemoveSelection("Terrorzeile")
			If (.curRechenweg3_NB_FE_WeTerror.DecimalValue + .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue) = 0 Then RemoveSelection("Antrag_Terrorzeile")
			If Not .objAllgemeineFragen.Laufzeitrabatt Then RemoveSelection("Dauernachlasszeile")
			If Not .objAllgemeineFragen.Laufzeitrabatt Then RemoveSelection("Antrag_Dauernachlasszeile")

			If Not .Ratenzuschlag Then RemoveSelection("Ratenzahlungszuschlag")
			If .panelSparteLandwirtschaftFE.ZuschlagssatzFeuergefährlicherBetrieb = 0 Then RemoveSelection("ZeileZuschlagFeuer10m")
			' This bookmark is removed on every call, whatever the form holds.
			RemoveSelection("Sondernachlasszeile")
		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsTransport: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	''' <summary>
	''' The passages named here are always removed. The others are kept only when the matching
	''' amount field has text and the matching risk box is checked. The error handler resumes
	''' without any message.
	''' </summary>
	Private Sub DelSelectionsGewerbe(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag.panelSparteLandwirtschaftEDLWST
			' These four passages are removed unconditionally.
			RemoveSelection("KlauselStichtagsversicherung")
			RemoveSelection("KlauselWertzuschlagBestand")
			RemoveSelection("Bruchteilversicherung")
			RemoveSelection("VSUI1_3")
			' BUHaftzeit stays only when small or medium BU applies and at least one of the three
			' BU checkboxes (ED, LW, ST) is checked.
			If Not ((.KleinBU Or .MittlereBU) And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked)) Then
				RemoveSelection("BUHaftzeit")
			End If
			' The empty Then branch means the increase clause stays when any of the six amount
			' fields is non-empty; it is removed only when all six are blank.
			If (.curCalc_EE_ED.Text <> "" Or .curCalc_EE_LW.Text <> "" Or .curCalc_EE_ST.Text <> "" Or _
				.curCalc_EE_BU_ED.Text <> "" Or .curCalc_EE_BU_LW.Text <> "" Or .curCalc_EE_BU_ST.Text <> "") Then

			Else
				RemoveSelection("ErhoehungEntschaedigungsgrenzen")
			End If

			RemoveSelection("BesEinschluesse_1_FE")

			' Each special-inclusion line needs both a non-empty sum field and its risk box. For
			' example, text in curCalc341_VSU with only the ED box checked keeps _1_ED and removes
			' _1_LW and _1_ST.
			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_ED.Checked) Then
				RemoveSelection("BesEinschluesse_1_ED")
			End If

			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_LW.Checked) Then
				RemoveSelection("BesEinschluesse_1_LW")
			End If

			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_ST.Checked) Then
				RemoveSelection("BesEinschluesse_1_ST")
			End If

			RemoveSelection("BesEinschluesse_2_FE")

			If Not (.curCalc342_VSU.Text <> "" And .chkCalc342_LW.Checked) Then
				RemoveSelection("BesEinschluesse_2_LW")
			End If

			If Not (.curCalc342_VSU.Text <> "" And .chkCalc342_ST.Checked) Then
				RemoveSelection("BesEinschluesse_2_ST")
			End If

			If Not (.curCalc343_VSU.Text <> "" And .chkCalc343_LW.Checked) Then
				RemoveSelection("BesEinschluesse_3_LW")
			End If

			If Not (.curCalc344_VSU.Text <> "" And .chkCalc344_LW.Checked) Then
				RemoveSelection("BesEinschluesse_4_LW")
			End If

			' The panel is indexed by position 1 to 4 and by risk. A zero value removes that
			' numbered row, and VSU_ED = 0 further down removes the whole ED section.
			If oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.ED) = 0 Then
				RemoveSelection("LW_ED1")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.ED) = 0 Then
				RemoveSelection("LW_ED2")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.ED) = 0 Then
				RemoveSelection("LW_ED3")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.ED) = 0 Then
				RemoveSelection("LW_ED4")
			End If

			If .VSU_ED = 0 Then
				RemoveSelection("LW_ED")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.LW) = 0 Then
				RemoveSelection("LW_LW1")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.LW) = 0 Then
				RemoveSelection("LW_LW2")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.LW) = 0 Then
				RemoveSelection("LW_LW3")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.LW) = 0 Then
				RemoveSelection("LW_LW4")
			End If

			If .VSU_LW = 0 Then
				RemoveSelection("LW_LW")
			End If
			If oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.ST) = 0 Then
				RemoveSelection("LW_ST1")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.ST) = 0 Then
				RemoveSelection("LW_ST2")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.ST) = 0 Then
				RemoveSelection("LW_ST3")
			End If

			If oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.ST) = 0 Then
				RemoveSelection("LW_ST4")
			End If

			If .VSU_ST = 0 Then
				RemoveSelection("LW_ST")
			End If
		End With

		Exit Sub
L0:
		Resume Next
	End Sub

	Private Sub DelSelectionsLWFeuer(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag.panelSparteLandwirtschaftFE
			' The terror-clause checkbox controls two things: whether it is checked decides the
			' Stichtag clause, and whether it is enabled decides LW_Terror further down.
			If Not .chkVSeKlauselTerror.Checked Then
				RemoveSelection("KlauselStichtagsversicherung")
			End If
			If .curVSUabweichend.DecimalValue = 0 Then
				RemoveSelection("LW_hoehereVSU")
			End If

			' The machinery passage stays only while the machinery sum is non-zero.
			If .curVSUMaschinen.DecimalValue = 0 Then
				RemoveSelection("LW_Kfz")
			End If
			If Not .HatTierhaltung Then
				RemoveSelection("LW_RisikoTiere")
			End If

			' The animals passage depends on HatTierhaltung, but the "agreed" line depends on the
			' livestock value being non-zero, so the two can differ.
			If .objDetailTierhaltung.curBestandswert.DecimalValue = 0 Then
				RemoveSelection("LW_RisikoTiereVereinbart")
			End If

			' Only option index 0 keeps the EA passage; no selection (-1) removes it.
			If .optFeuerEA.SelectedIndex <> 0 Then
				RemoveSelection("LW_EA")
			End If

			If Not .chkVSeKlauselTerror.Enabled Then
				RemoveSelection("LW_Terror")
			End If

		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsLWFeuer: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	''' <summary>
	''' Prunes the general questionnaire. Each section is removed when its controlling inputs are
	''' unanswered (-1), and several passages are removed on every call.
	''' </summary>
	Private Sub DelSelectionsFragebogen(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag.objAllgemeineFragen

			RemoveSelection("FBA_Geschoss")
			RemoveSelection("FBA_WeitereBetriebe")

			' The section heading goes only when both combos are unanswered; each subsection below
			' is then checked on its own.
			If .cmbGebaeudeart.SelectedIndex = -1 And .cmbFB_Lage.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_allg")
			End If
			If .cmbGebaeudeart.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_allg1")
			End If
			RemoveSelection("Fragebogen_allg2")
			If .cmbFB_Lage.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_allg3")
			End If
			RemoveSelection("Fragebogen_allg4")
			RemoveSelection("Fragebogen_allg5")
			RemoveSelection("Fragebogen_allg6")

			If .optBesitzBetrieb.SelectedIndex = -1 And .optBesitzGebaeude.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_Besitzverhaeltnisse")
			End If
			' Subsection 2 is removed as soon as either of these holds: business option 0 or
			' building option 1.
			If .optBesitzBetrieb.SelectedIndex = 0 Or .optBesitzGebaeude.SelectedIndex = 1 Then
				RemoveSelection("Fragebogen_Besitzverhaeltnisse2")
			End If
			If .optBesitzBetrieb.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_BesitzverhaeltnisseBetrieb")
			End If
			If .optBesitzGebaeude.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_BesitzverhaeltnisseGebaeude")
			End If

			RemoveSelection("Fragebogen_FE")

			RemoveSelection("FragebogenA_Frage1")
			RemoveSelection("FragebogenA_Frage2")

			If Not (oAntrag.chkCalc_EDLWST.Checked And oAntrag.panelSparteLandwirtschaftEDLWST.Hat_ED) Then
				RemoveSelection("Fragebogen_ED")
			End If

			' The storm/elemental passages remain only when the elemental option is checked, the
			' panel has ST, and EDLWST calculation is on. Failing any one of the three removes all
			' three passages.
			If Not (oAntrag.panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked And oAntrag.panelSparteLandwirtschaftEDLWST.Hat_ST And oAntrag.chkCalc_EDLWST.Checked) Then
				RemoveSelection("Elementar1")
				RemoveSelection("Elementar2")
				RemoveSelection("Fragebogen_ST")
			End If
			' Even when elemental cover applies, the ST section is removed if neither elemental
			' question was answered, and each unanswered question loses its own line.
			If .optFB_Elementar1.SelectedIndex = -1 And .optFB_Elementar2.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_ST")
			End If
			If .optFB_Elementar1.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_ST_1")
			End If
			If .optFB_Elementar2.SelectedIndex = -1 Then
				RemoveSelection("Fragebogen_ST_2")
			End If

		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsHaft: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	Private Sub DelSelectionsLageplanVorversicherung(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0


		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsHaft: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	Private Sub DelSelectionsSelbstbehalte(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		'Selbstbehalte
		With oAntrag
			' The empty Then branch keeps the block when any of the three deductible combos is not
			' at index 0. No selection (-1) also counts as not 0, so the block stays then too.
			If .panelSparteLandwirtschaftEDLWST.cmbCalcSB_ED.SelectedIndex <> 0 Or _
			.panelSparteLandwirtschaftEDLWST.cmbCalcSB_LW.SelectedIndex <> 0 Or _
			.panelSparteLandwirtschaftEDLWST.cmbCalcSB_ST.SelectedIndex <> 0 Then

			Else
				RemoveSelection("Selbstbehalte")
			End If
		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsSelbstbehalte: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	Private Sub DelSelectionsSicherungsmassnahmen(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag.panelSparteLandwirtschaftEDLWST
			' With all six ED discount boxes unchecked, the whole block is removed. Otherwise only
			' the unchecked items go; for example, with boxes 2 and 5 checked, items 1, 3, 4 and 6
			' are removed.
			If Not .chkCalc_Rabatt1_ED.Checked And Not .chkCalc_Rabatt2_ED.Checked And Not .chkCalc_Rabatt3_ED.Checked And Not .chkCalc_Rabatt4_ED.Checked And Not .chkCalc_Rabatt5_ED.Checked And Not .chkCalc_Rabatt6_ED.Checked Then
				RemoveSelection("Sicherungsmassnahmen")
			Else
				If Not .chkCalc_Rabatt1_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen1")
				End If
				If Not .chkCalc_Rabatt2_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen2")
				End If
				If Not .chkCalc_Rabatt3_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen3")
				End If
				If Not .chkCalc_Rabatt4_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen4")
				End If
				If Not .chkCalc_Rabatt5_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen5")
				End If
				If Not .chkCalc_Rabatt6_ED.Checked Then
					RemoveSelection("Sicherungsmassnahmen6")
				End If
			End If
		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsSicherungsmassnahmen: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	Private Sub DelSelectionsFragebogenA(ByRef oAntrag As frmAntragLWFeuer)
		On Error GoTo L0
		With oAntrag
			' These two detail lines are removed on every call, before the other checks.
			RemoveSelection("FragebogenA_Frage1_Detail")
			RemoveSelection("FragebogenA_Frage2_Detail")

			'If the optional fragebogen isn't checked, not required or not filled in, the Fragebogen and its title are deleted
			If Not (.chkCalc_FE.Checked And .FragebogenErforderlich_FE And .objGewerbeFragebogenFE.Ausgefuellt) Then
				' The questionnaire and its title are dropped unless FE is checked, the
				' questionnaire is required, and it is filled in.
				RemoveSelection("FragebogenA")
				RemoveSelection("Titel_FragebogenA")
			Else
				If .objGewerbeFragebogenFE.Ausgefuellt Then
					' Option numbers and bookmark numbers differ: optFB_Frage5 controls
					' FragebogenA_Frage4_Detail. Answer index 1 removes the detail; index 0 or -1
					' keeps it.
					If .objGewerbeFragebogenFE.optFB_Frage5.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage4_Detail")
					End If

					If .objGewerbeFragebogenFE.optFB_Frage6.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage5_Detail")
					' The alarm line is considered only when Frage6 is not index 1. If it is index
					' 1, the whole Frage5 detail has already been removed.
					ElseIf .objGewerbeFragebogenFE.optFB_Frage6_5.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage5_AlarmAn")
					End If

					' Unlike the other questions, answer index 0 removes this detail, so index 1
					' keeps it.
					If .objGewerbeFragebogenFE.optFB_Frage8.SelectedIndex = 0 Then
						RemoveSelection("FragebogenA_Frage7_Detail")
					End If

					If .objGewerbeFragebogenFE.optFB_Frage11.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage9_Detail")
					End If

					If .objGewerbeFragebogenFE.optFB_Frage12.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage10_Detail")
					End If

					If .objGewerbeFragebogenFE.optFB_Frage16.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage13_Detail")
					End If

					If .objGewerbeFragebogenFE.optFB_Frage17.SelectedIndex = 1 Then
						RemoveSelection("FragebogenA_Frage14_Detail")
					End If
				Else
					RemoveSelection("FragebogenA")
				End If
			End If
		End With
		Exit Sub
L0:
		MsgBox(String.Format("DelSelectionsFragebogenA: {0}({1}) {2}", vbNewLine, Err.Number(), Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

#End Region
End Class
