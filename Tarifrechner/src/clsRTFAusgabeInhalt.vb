' Builds a one-row data table of form values for a rich-text template and trims that template by
' deleting bookmarked ranges that do not apply to the current application form. FormData first
' adds every column group through the AddCol helpers, then creates one row and fills it through
' the InsertFields helpers, with each phase in its own Try block. DeleteSelections stores the
' document server in m_oRTF, which RemoveSelection reads, and then runs the DelSelections
' routines, each of which decides from form state which bookmarks to delete. The small shared
' helpers turn check states and radio indexes into German text fragments with a trailing space so
' they can be joined directly to the next word.
Imports DevExpress.XtraEditors

Partial Public Class clsRTFAusgabeInhalt

	Public Property RTFString As String

	''' <summary>
	''' The schema is built completely before NewRow is called, so the InsertFields helpers can
	''' address every column by name in the single row that is returned.
	''' </summary>
	Public Shared Function FormData(ByRef oAntrag As frmAntragInhalt) As DataTable
		Dim dtAntrag As New DataSet
		Dim dtAntragGewerbe As DataTable
		Dim dtAntragRow As DataRow


		dtAntragGewerbe = dtAntrag.Tables.Add("Geschaeftsversicherung")
		' If one AddCol helper throws, the rest of this block is skipped and only a message box
		' appears, so later InsertFields calls that need the missing columns will fail in the
		' second block.
		Try

			Dokument_AddCol(dtAntragGewerbe)
			Antrag_AddCol(dtAntragGewerbe)
			'Dokumentanschrift
			Dokument_AddAnschrift(dtAntragGewerbe)
			Dokument_AddAntragskopf(dtAntragGewerbe)

			Vermittler_AddCol(dtAntragGewerbe)
			Geschaeft_AddCol(dtAntragGewerbe)
			' Transport, Elektronik and Haft columns are created here, but the insert block below
			' makes no matching calls, so this method writes no values into them.
			Glas_AddCol(dtAntragGewerbe)
			Transport_AddCol(dtAntragGewerbe)
			Elektronik_AddCol(dtAntragGewerbe)
			Haft_AddCol(dtAntragGewerbe)
			Beitragsberechnung_AddCol(dtAntragGewerbe)
			Rechenweg_AddCol(dtAntragGewerbe)
			Beitragsabsenkung_AddCol(dtAntragGewerbe)
			FragebogenAllgemein_AddCol(dtAntragGewerbe)
			FragebogenVorschaeden_AddCol(dtAntragGewerbe)
			FragebogenA_AddCol(dtAntragGewerbe)
			FragebogenB_AddCol(dtAntragGewerbe)
			FragebogenSK_AddCol(dtAntragGewerbe)
			FragebogenC_AddCol(dtAntragGewerbe)
			FragebogenGaststaette_AddCol(dtAntragGewerbe)

		Catch ex As Exception
			MsgBox(ex.Message)
		End Try

		dtAntragRow = dtAntragGewerbe.NewRow

		' A throw here stops the remaining inserts, but the partly filled row is still added
		' below, so the caller always gets exactly one row.
		Try

			Dokument_InsertFields(oAntrag, dtAntragRow)
			Antrag_InsertFields(oAntrag, dtAntragRow)
			Dokument_InsertAnschrift(oAntrag, dtAntragRow)
			Dokument_InsertAntragskopf(oAntrag, dtAntragRow)

			Vermittler_InsertFields(oAntrag, dtAntragRow)
			Geschaeft_InsertFields(oAntrag, dtAntragRow)
			Glas_InsertFields(oAntrag, dtAntragRow)
			Rechenweg_InsertFields(oAntrag, dtAntragRow)
			Beitragsberechnung_InsertFields(oAntrag, dtAntragRow)
			Beitragsabsenkung_InsertFields(oAntrag, dtAntragRow)
			FragebogenAllgemein_InsertFields(oAntrag, dtAntragRow)
			FragebogenVorschaeden_InsertFields(oAntrag, dtAntragRow)
			FragebogenA_InsertFields(oAntrag, dtAntragRow)
			FragebogenB_InsertFields(oAntrag, dtAntragRow)
			FragebogenSK_InsertFields(oAntrag, dtAntragRow)
			FragebogenC_InsertFields(oAntrag, dtAntragRow)
			FragebogenGaststaette_InsertFields(oAntrag, dtAntragRow)


		Catch ex As Exception
			MsgBox(ex.Message)
		End Try

		Debug.Print(String.Format("{0} Felder stehen bereit!", dtAntragGewerbe.Columns.Count))

		' Adding the row only after all inserts lets each InsertFields helper write into a
		' detached row.
		dtAntragGewerbe.Rows.Add(dtAntragRow)

		Return dtAntragGewerbe

	End Function

	''' <summary>
	''' Returns the Description of the selected radio item, or an empty string when nothing is
	''' selected (index -1); for example, SelectedIndex 1 returns the text of the second item.
	''' </summary>
	Public Shared Function GetOptionString(ByRef oOption As RadioGroup) As String

		If oOption.SelectedIndex = -1 Then
			GetOptionString = ""
		Else
			GetOptionString = oOption.Properties.Items(oOption.SelectedIndex).Description
		End If

	End Function

	Public Shared Function JaNein(bValue As Boolean) As String

		If bValue = True Then
			JaNein = "ja"
		Else
			JaNein = "nein"
		End If

	End Function

	Public Shared Function VereinbartNicht(bValue As Boolean) As String

		If bValue = True Then
			VereinbartNicht = "vereinbart"
		Else
			VereinbartNicht = "nicht vereinbart"
		End If

	End Function

	''' <summary>
	''' Only index 1 (the second option) yields "nicht "; index 0, -1 for no selection, and any
	''' other index yield an empty string.
	''' </summary>
	Public Shared Function NICHTbeiOptionNein(iSelectedIndex As Short) As String

		If iSelectedIndex = 1 Then
			NICHTbeiOptionNein = "nicht "
		Else
			NICHTbeiOptionNein = ""
		End If

	End Function

	''' <summary>
	''' False yields "nicht " and True yields an empty string, so the word is inserted only when the
	''' condition does not hold.
	''' </summary>
	Public Shared Function NICHTbeiNot(b As Boolean) As String

		If b = False Then
			NICHTbeiNot = "nicht "
		Else
			NICHTbeiNot = ""
		End If

	End Function

	Public Shared Function KEINEbeiNot(b As Boolean) As String

		If b = False Then
			KEINEbeiNot = "keine "
		Else
			KEINEbeiNot = ""
		End If

	End Function

	''' <summary>
	''' Index 0 gives "keine "; every other index, including -1, gives an empty string.
	''' </summary>
	Public Shared Function KEINEbeiOptionJa(iSelectedIndex As Short) As String

		If iSelectedIndex = 0 Then
			KEINEbeiOptionJa = "keine "
		Else
			KEINEbeiOptionJa = ""
		End If

	End Function

	Public Shared Function KEINEbeiOptionNein(iSelectedIndex As Short) As String

		If iSelectedIndex = 1 Then
			KEINEbeiOptionNein = "keine "
		Else
			KEINEbeiOptionNein = ""
		End If

	End Function

	''' <summary>
	''' Only index 0 gives "ein "; every other index, including -1 for no selection, falls to "kein
	''' ". EINEKEINE and EINENKEINEN below follow the same rule.
	''' </summary>
	Public Shared Function EINKEIN(iSelectedIndex As Short) As String

		If iSelectedIndex = 0 Then
			EINKEIN = "ein "
		Else
			EINKEIN = "kein "
		End If

	End Function

	Public Shared Function EINEKEINE(iSelectedIndex As Short) As String

		If iSelectedIndex = 0 Then
			EINEKEINE = "eine "
		Else
			EINEKEINE = "keine "
		End If

	End Function

	Public Shared Function EINENKEINEN(iSelectedIndex As Short) As String

		If iSelectedIndex = 0 Then
			EINENKEINEN = "einen "
		Else
			EINENKEINEN = "keinen "
		End If

	End Function

	''' <summary>
	''' Selects the range of the named bookmark in m_oRTF and deletes it. A missing bookmark returns
	''' Nothing and is skipped, and any exception is only printed to the debug output, so calling it
	''' twice for the same name or naming an absent bookmark never stops processing. m_oRTF must
	''' already be set by DeleteSelections.
	''' </summary>
	Private Sub RemoveSelection(sBookmark As String)

		Try

			Dim oBm As DevExpress.XtraRichEdit.API.Native.Bookmark
			oBm = m_oRTF.Document.Bookmarks(sBookmark)
			If oBm Is Nothing = False Then
				m_oRTF.Document.SelectBookmark(oBm)
				m_oRTF.Document.Delete(m_oRTF.Document.Selection)
				oBm = Nothing
			End If

		Catch ex As Exception
			Debug.Print(ex.Message)
		End Try

	End Sub

	Dim m_oRTF As DevExpress.XtraRichEdit.RichEditDocumentServer

	''' <summary>
	''' The document server is stored in the field first because every DelSelections routine removes
	''' text through RemoveSelection, which reads that field.
	''' </summary>
	Public Sub DeleteSelections(ByRef oAntrag As frmAntragInhalt, ByRef oRTF As DevExpress.XtraRichEdit.RichEditDocumentServer)
		m_oRTF = oRTF

		DelSelectionsAllg(oAntrag)
		DelSelectionsBesondereZeilen(oAntrag)
		DelSelectionsGewerbe(oAntrag)
		DelSelectionsGlas(oAntrag)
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

	Private Sub DelSelectionsAllg(ByRef oAntrag As frmAntragInhalt)
		' With Resume Next in the handler, a failing statement shows a message and processing
		' continues with the next statement, so later bookmarks are still evaluated.
		On Error GoTo L0

		Dim sngValue As Short

		With oAntrag

			' The customer-type blocks are decided twice: here by salutation index 2 or 3, and
			' again further down by IstPrivatKunde.
			If .objInteressent.cmbAnrede.SelectedIndex = 2 Or .objInteressent.cmbAnrede.SelectedIndex = 3 Then
				RemoveSelection("Privatkunde")
			Else
				RemoveSelection("Firmenkunde")
			End If

			' Each of the three tariff options removes its own contract-basis block when
			' unchecked, so only the block of the checked tariff remains.
			If .optTarifNormaltarif.Checked = False Then
				RemoveSelection("Vertragsgrundlagen")
			End If
			If .optTarifGewerbe.Checked = False Then
				RemoveSelection("VertragsgrundlagenGG")
			End If
			If .optTarifSpezial.Checked = False Then
				RemoveSelection("VertragsgrundlagenSpezial")
			End If
			If .chkCalc_GG.Checked = False And .chkCalc_GL.Checked = False Then
				RemoveSelection("Geschaeftsversicherung")
			End If

			'--> 10.03.2017: NurEinAntrag
			sngValue = 0
			If .objSparteGewerbe.chkCalc_F.Checked = True Then
				sngValue = sngValue + 1
			End If
			If .objSparteGewerbe.chkCalc_ED.Checked = True Then
				sngValue = sngValue + 1
			End If
			If .objSparteGewerbe.chkCalc_LW.Checked = True Then
				sngValue = sngValue + 1
			End If
			If .objSparteGewerbe.chkCalc_ST.Checked = True Then
				sngValue = sngValue + 1
			End If
			If .chkCalc_GL.Checked = True Then
				sngValue = sngValue + 1
			End If
			If sngValue = 1 Then
				RemoveSelection("NurEinAntrag")
			End If

			If .chkCalc_GG.Checked = False Then
				RemoveSelection("BeitragsermittlungInhalt")
				RemoveSelection("VertragsgrundlagenGG_GG")
			End If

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

			' The direct-debit block stays only when the first option (index 0) of
			' Einzugsermaechtigung is selected.
			If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex <> 0 Then
				RemoveSelection("BlockLastschrift")
			End If

			' The acceptance reservation stays only when prior losses are at index 0 and the form
			' is not IsGID.
			If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex <> 0 Or oAntrag.IsGID Then
				RemoveSelection("AnnahmevorbehaltVorschäden")
			End If
			' Index -1 means no option is selected, so the whole prior-losses block is removed.
			' The three following checks do the same for the three prior-insurance blocks.
			If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
				RemoveSelection("BlockVorschäden")
			End If
			If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen")
			End If
			If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen1")
			End If
			If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("BlockVorversicherungen2")
			End If
			If .Annahmehinweis <> "Juwelierdeklaration" Then
				RemoveSelection("DeklarationJuweliere")
			End If
			If .objSparteGewerbe.chkCalc_ED.Checked = False Then
				RemoveSelection("Antrag_Juwelierdeklaration")
			End If

			'---->
			If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or
				.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = -1 Then
				RemoveSelection("Antrag_Vorversicherung_ja_Check")
				RemoveSelection("Antrag_Vorversicherung_nein_Check")
			Else
				RemoveSelection("Vorschlag_Vorversicherung")
				If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0 Then
					RemoveSelection("Antrag_Vorversicherung_ja_Box")
					RemoveSelection("Antrag_Vorversicherung_nein_Check")
				Else
					If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 1 Then
						RemoveSelection("Antrag_Vorversicherung_ja_Check")
						RemoveSelection("Antrag_Vorversicherung_nein_Box")
					Else
						RemoveSelection("Antrag_Vorversicherung_ja_Check")
						RemoveSelection("Antrag_Vorversicherung_nein_Check")
					End If
				End If
			End If

			' Uses the same scheme as prior insurance: for example, index 1 removes ja_Check and
			' nein_Box, which leaves the empty yes box and the ticked no box.
			If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or
				.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = -1 Then
				RemoveSelection("Antrag_Vorschäden_ja_Check")
				RemoveSelection("Antrag_Vorschäden_nein_Check")
			Else
				RemoveSelection("Vorschlag_Vorschäden")
				If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
					RemoveSelection("Antrag_Vorschäden_ja_Box")
					RemoveSelection("Antrag_Vorschäden_nein_Check")
				Else
					If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
						RemoveSelection("Antrag_Vorschäden_ja_Check")
						RemoveSelection("Antrag_Vorschäden_nein_Box")
					Else
						RemoveSelection("Antrag_Vorschäden_ja_Check")
						RemoveSelection("Antrag_Vorschäden_nein_Check")
					End If
				End If
			End If

			' The combined block is removed only when both questions are answered with index 2.
			If .objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 And
				.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Then
				RemoveSelection("BlockVorversicherungVorschäden")
			End If


			' The SEPA section is removed when Zahlweise is not at index 3 and
			' Einzugsermaechtigung is at index 1.
			If .objAllgemeineFragen.optZahlweise.SelectedIndex <> 3 And
					.objInteressent.optEinzugsermaechtigung.SelectedIndex = 1 Then

				RemoveSelection("Antrag_SEPA")

			End If

			If oAntrag.objInteressent.cmbBeitragszahler.SelectedIndex <> 1 Then
				RemoveSelection("Antrag_SEPABeitragszahler")
			End If

		End With

		Exit Sub
' Reports the routine name, error number and description, then resumes after the failing
' statement.
L0:

		RentadorMsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}",
									 vbCrLf,
									 Err.Number,
									 Err.Description),
					   MsgBoxStyle.Critical,
					   "Dialog Gewerbe Tarifrechner")

		Resume Next

	End Sub

	Private Sub DelSelectionsBesondereZeilen(ByRef oAntrag As frmAntragInhalt)
		On Error GoTo L0

		With oAntrag

			' The break after the business section is needed only when at least one of TR, TV or
			' BHV is calculated.
			If .chkCalc_TR.Checked = False And
				.chkCalc_TV.Checked = False And
				.chkCalc_BHV.Checked = False Then
				RemoveSelection("Umbruch_nach_Geschaeftsversicherung")
			End If

			' The terror lines are removed when the two amounts add up to zero, for example 0 + 0.
			If .curRechenweg3_NB_FE_WeTerror.DecimalValue +
				.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = 0 Then
				RemoveSelection("Terrorzeile")
			End If

			If .curRechenweg3_NB_FE_WeTerror.DecimalValue +
				.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = 0 Then
				RemoveSelection("Antrag_Terrorzeile")
			End If

			If .objAllgemeineFragen.Laufzeitrabatt = False Then
				RemoveSelection("Dauernachlasszeile")
			End If

			If .objAllgemeineFragen.Laufzeitrabatt = False Then
				RemoveSelection("Antrag_Dauernachlasszeile")
			End If

			If Not .Buendelnachlass Then
				RemoveSelection("Buendelnachlass")
			End If

			If Not .Buendelnachlass Then
				RemoveSelection("Buendelnachlasszeile")
			End If

			If Not .Buendelnachlass Then
				RemoveSelection("Antrag_Buendelnachlasszeile")
			End If

			If Not .Existenzgruender Then
				RemoveSelection("Existenzgruendernachlass")
			End If

			If Not .Existenzgruender Then
				RemoveSelection("Existenzgruendernachlasszeile")
			End If

			If Not .Existenzgruender Then
				RemoveSelection("Antrag_Existenzgruendernachlasszeile")
			End If

			If Not .Ratenzuschlag Then
				RemoveSelection("Ratenzahlungszuschlag")
			End If
			' This line is removed every time, whatever the form state.
			RemoveSelection("Sondernachlasszeile")

			'--------------------------------------------------------------------
			If Not .SELEKTASpezialGastro Then
				RemoveSelection("VertragsgrundlagenSpezial_Gastro1")
				RemoveSelection("VertragsgrundlagenSpezial_Gastro2")
				RemoveSelection("VertragsgrundlagenSpezial_Gastro3")
			End If

			If Not .SELEKTASpezialLebensmittel Then
				RemoveSelection("VertragsgrundlagenSpezial_Lebensm1")
				RemoveSelection("VertragsgrundlagenSpezial_Lebensm2")
				RemoveSelection("VertragsgrundlagenSpezial_Lebensm3")
			End If

			If Not .SELEKTASpezialBuero Then
				RemoveSelection("VertragsgrundlagenSpezial_Buero1")
				RemoveSelection("VertragsgrundlagenSpezial_Buero2")
				RemoveSelection("VertragsgrundlagenSpezial_Buero3")
			End If

		End With

		Exit Sub
L0:

		MsgBox(String.Format("DelSelectionsTransport: {0}({1}) {2}",
					   vbCrLf,
					   Err.Number,
					   Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next

	End Sub

	Private Sub DelSelectionsGewerbe(ByRef oAntrag As frmAntragInhalt)
		On Error GoTo L0

		Dim spGwb As panelSparteGewerbe = oAntrag.objSparteGewerbe

		With spGwb


			' In the one-line If statements, the bookmark is removed only when the clause checkbox
			' is unchecked.
			If .chkVSeKlausel1.Checked = False Then RemoveSelection("KlauselStichtagsversicherung")
			If .chkVSeKlausel2.Checked = False Then RemoveSelection("KlauselWertzuschlagBestand")
			' Without clause 3 the whole fractional-insurance section goes. With it, each line
			' whose combo box is at index 0 is removed individually.
			If .chkVSeKlausel3.Checked = False Then
				RemoveSelection("Bruchteilversicherung")
			Else
				If .cmbCalc_BTR_ED.SelectedIndex = 0 Then RemoveSelection("BruchteilversicherungED")
				If .cmbCalc_BTR_LW.SelectedIndex = 0 Then RemoveSelection("BruchteilversicherungLW")
				If .cmbCalc_BTR_ST.SelectedIndex = 0 Then RemoveSelection("BruchteilversicherungST")
			End If


			' Exactly one sum-insured layout remains: an empty VSU4 field removes the summary
			' variant, and a filled one removes the itemised positions.
			If .curCalc_GG_VSU4.Text = "" Then
				RemoveSelection("SummarischeVSU")
			Else
				RemoveSelection("VSUI1_3")
			End If

			' Each empty stock amount field removes its own numbered line, so only filled stock
			' positions are printed.
			If .curCalc_GG_VSU2_1.Text = "" Then RemoveSelection("Vorräte_1")
			If .curCalc_GG_VSU2_2.Text = "" Then RemoveSelection("Vorräte_2")
			If .curCalc_GG_VSU2_3.Text = "" Then RemoveSelection("Vorräte_3")
			If .curCalc_GG_VSU2_4.Text = "" Then RemoveSelection("Vorräte_4")
			If .curCalc_GG_VSU2_5.Text = "" Then RemoveSelection("Vorräte_5")
			If .curCalc_GG_VSU2_6.Text = "" Then RemoveSelection("Vorräte_6")
			If .curCalc_GG_VSU2_7.Text = "" Then RemoveSelection("Vorräte_7")
			If .curCalc_GG_VSU2_8.Text = "" Then RemoveSelection("Vorräte_8")
			If .curCalc_GG_VSU2_9.Text = "" Then RemoveSelection("Vorräte_9")

			' The indemnity-period text needs both a small or medium BU variant and at least one
			' BU checkbox. For example, KleinBU with only chkGG_BU_ED checked keeps it.
			If Not ((.KleinBU Or .MittlereBU) And
					(.chkGG_BU_F.Checked Or
					 .chkGG_BU_ED.Checked Or
					 .chkGG_BU_LW.Checked Or
					 .chkGG_BU_ST.Checked)) Then
				RemoveSelection("BUHaftzeit")
			End If

			' The section stays when at least one of the eight limit-increase fields contains
			' text.
			If Not (.curCalc_EE_F.Text <> "" Or
					.curCalc_EE_ED.Text <> "" Or
					.curCalc_EE_LW.Text <> "" Or
					.curCalc_EE_ST.Text <> "" Or
					.curCalc_EE_BU_F.Text <> "" Or
					.curCalc_EE_BU_ED.Text <> "" Or
					.curCalc_EE_BU_LW.Text <> "" Or
					.curCalc_EE_BU_ST.Text <> "") Then
				RemoveSelection("ErhoehungEntschaedigungsgrenzen")
			End If

			' Each special inclusion line needs both a filled VSU amount for its group and the
			' peril checkbox. Group 342 has no ED line, and groups 343 and 344 have only LW lines.
			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_F.Checked) Then RemoveSelection("BesEinschluesse_1_FE")
			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_ED.Checked) Then RemoveSelection("BesEinschluesse_1_ED")
			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_LW.Checked) Then RemoveSelection("BesEinschluesse_1_LW")
			If Not (.curCalc341_VSU.Text <> "" And .chkCalc341_ST.Checked) Then RemoveSelection("BesEinschluesse_1_ST")

			If Not (.curCalc342_VSU.Text <> "" And .chkCalc342_F.Checked) Then RemoveSelection("BesEinschluesse_2_FE")
			If Not (.curCalc342_VSU.Text <> "" And .chkCalc342_LW.Checked) Then RemoveSelection("BesEinschluesse_2_LW")
			If Not (.curCalc342_VSU.Text <> "" And .chkCalc342_ST.Checked) Then RemoveSelection("BesEinschluesse_2_ST")

			If Not (.curCalc343_VSU.Text <> "" And .chkCalc343_LW.Checked) Then RemoveSelection("BesEinschluesse_3_LW")

			If Not (.curCalc344_VSU.Text <> "" And .chkCalc344_LW.Checked) Then RemoveSelection("BesEinschluesse_4_LW")

		End With

		Exit Sub
L0:

		MsgBox(String.Format("DelSelectionsGewerbe: {0}({1}) {2}",
		   vbCrLf,
		   Err.Number,
		   Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next

	End Sub

	Private Sub DelSelectionsGlas(ByRef oAntrag As frmAntragInhalt)
		On Error GoTo L0

		Dim spGl As panelSparteGlas = oAntrag.objSparteGlas

		With oAntrag

			' When glass is not calculated, all four glass sections are removed, and none of the
			' finer checks below run.
			If Not .chkCalc_GL.Checked Then
				RemoveSelection("Glas")
				RemoveSelection("Glas_Beitragsberechnung")
				RemoveSelection("BeitragsermittlungGlas")
				RemoveSelection("VertragsgrundlagenGG_GL")
			Else
				If Not spGl.chkGlasI.Checked Then
					RemoveSelection("Glas_I")
				End If
				If Not spGl.chkGlasII.Checked Then
					RemoveSelection("Glas_II")
				End If
				If Not spGl.chkGlasIII.Checked Then
					RemoveSelection("Glas_III")
				End If
				If Not spGl.chkGlasIV.Checked Then
					RemoveSelection("Glas_IV")
				End If
				If Not spGl.chkGlasI.Checked And Not spGl.chkGlasII.Checked And Not spGl.chkGlasIII.Checked And Not spGl.chkGlasIV.Checked Then
					RemoveSelection("Glas_Einleitung")
				End If

				If Not spGl.chkGlasSonnenkollektoren.Checked Then
					RemoveSelection("Glas_BesEinschluesse")
				End If
				If Not spGl.chkGlasWerbeanlagen.Checked Then
					RemoveSelection("Glas_Werbeanlagen")
				End If

				' The additional-risks heading stays when either advertising installations or
				' special costs are checked.
				If Not spGl.chkGlasWerbeanlagen.Checked And Not oAntrag.objSparteGlas.chkGlasSonderkosten.Checked Then
					RemoveSelection("Glas_Zusatzrisiken")
				End If

				' An index above 0 keeps Glas_Selbstbehalt and removes Glas_Selbstbehalt2. Index 0
				' or no selection does the reverse.
				If Not spGl.cmbGlasSB.SelectedIndex > 0 Then
					RemoveSelection("Glas_Selbstbehalt")
				Else
					RemoveSelection("Glas_Selbstbehalt2")
				End If

				' With all nine inclusions unchecked, the whole section is removed; otherwise only
				' the individual unchecked lines are removed.
				If Not spGl.chkEinschluss1.Checked And Not spGl.chkEinschluss2.Checked And
				   Not spGl.chkEinschluss3.Checked And Not spGl.chkEinschluss4.Checked And
				   Not spGl.chkEinschluss5.Checked And Not spGl.chkEinschluss6.Checked And
				   Not spGl.chkEinschluss7.Checked And Not spGl.chkEinschluss8.Checked And
				   Not spGl.chkEinschluss9.Checked Then
					RemoveSelection("Glas_Einschluesse")
				Else
					If Not spGl.chkEinschluss1.Checked Then
						RemoveSelection("Glas_Einschluss_1")
					End If
					If Not spGl.chkEinschluss2.Checked Then
						RemoveSelection("Glas_Einschluss_2")
					End If
					If Not spGl.chkEinschluss3.Checked Then
						RemoveSelection("Glas_Einschluss_3")
					End If
					If Not spGl.chkEinschluss4.Checked Then
						RemoveSelection("Glas_Einschluss_4")
					End If
					If Not spGl.chkEinschluss5.Checked Then
						RemoveSelection("Glas_Einschluss_5")
					End If
					If Not spGl.chkEinschluss6.Checked Then
						RemoveSelection("Glas_Einschluss_6")
					End If
					If Not spGl.chkEinschluss7.Checked Then
						RemoveSelection("Glas_Einschluss_7")
					End If
					If Not spGl.chkEinschluss8.Checked Then
						RemoveSelection("Glas_Einschluss_8")
					End If
					If Not spGl.chkEinschluss9.Checked Then
						RemoveSelection("Glas_Einschluss_9")
					End If

				End If

			End If

		End With

		Exit Sub
' Shows the error with its number and description and resumes at the next statement, so the
' remaining glass bookmarks are still processed.
L0:

		MsgBox(String.Format("DelSelectionsGlas: {0}({1}) {2}",
					   vbCrLf,
					   Err.Number,
					   Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next

	End Sub


End Class
