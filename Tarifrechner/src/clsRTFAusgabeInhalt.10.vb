' Fills the restaurant questionnaire columns of a report data row from the questionnaire form's
' option groups and text boxes. Several yes/no choices become German phrases, and the rest are
' copied as entered. A separate helper adds a unit to non-empty values.
Partial Public Class clsRTFAusgabeInhalt

	Private Shared Sub FragebogenGaststaette_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
		' A failing statement, such as a column missing from oRow, jumps to L0. There a message is
		' shown and Resume Next continues with the following statement, so the remaining fields
		' are still filled.
		On Error GoTo L0

		'
		' Fragebogen Gaststätten
		'
		With oAntrag.objGewerbeFragebogenGaststaetten
			oRow.Item("GS_2_EINENKEINEN") = EINENKEINEN(CShort(.optFB_Saisonbetrieb.SelectedIndex))
			' Index 1 is treated as the "no" option. Any other index, including -1 when nothing is
			' selected, uses the text box value instead.
			If .optFB_Veranstaltungen.SelectedIndex = 1 Then
				oRow("VeranstaltungenAnzahl") = "keine Veranstaltungen"
			Else
				oRow("VeranstaltungenAnzahl") = .txtFB_VeranstaltungenAnzahl.Text
			End If
			oRow.Item("GS_3_KEINE") = KEINEbeiOptionNein(CShort(.optFB_Animierdamen.SelectedIndex))
			If .optFB_Unterverpachtet.SelectedIndex = 1 Then
				oRow("GS_PaechterName") = "nicht"
			Else
				' The name is appended even when empty, giving just "an ".
				oRow("GS_PaechterName") = "an " & .txtFB_UnterpaechterName.Text
			End If
			If .optFB_Vorbetriebe.SelectedIndex = 1 Then
				oRow("GS_4_GLEICHE") = "weder gleiche noch ähnliche"
			Else
				oRow("GS_4_GLEICHE") = "schon gleiche oder ähnliche"
			End If
			oRow("GS_5_NICHT") = NICHTbeiOptionNein(CShort(.optFB_Tabakbehaelter.SelectedIndex))
			oRow("GS_NameHandelsregister") = .txtFB_NameHandelsregister.Text
			oRow("GS_NameKonzession") = .txtFB_NameKonzession.Text
			oRow("GS_InhaberKonzession") = .txtFB_InhaberKonzession.Text
			oRow("GS_Betriebsgruendung") = .txtFB_Betriebsgruendung.Text

			oRow("GS_Oeffnung_wt_von") = .txtFB_Oeffnung_wt_von.Text
			oRow("GS_Oeffnung_wt_bis") = .txtFB_Oeffnung_wt_bis.Text
			oRow("GS_Oeffnung_wt_Konzession") = .txtFB_Oeffnung_wt_Konzession.Text
			oRow("GS_Oeffnung_st_von") = .txtFB_Oeffnung_st_von.Text
			oRow("GS_Oeffnung_st_bis") = .txtFB_Oeffnung_st_bis.Text
			oRow("GS_Oeffnung_st_Konzession") = .txtFB_Oeffnung_st_Konzession.Text
			oRow("GS_Oeffnung_ft_von") = .txtFB_Oeffnung_ft_von.Text
			oRow("GS_Oeffnung_ft_bis") = .txtFB_Oeffnung_ft_bis.Text
			oRow("GS_Oeffnung_ft_Konzession") = .txtFB_Oeffnung_ft_Konzession.Text
			oRow("GS_Saisonpause") = .txtFB_Saisonpause.Text
			oRow("GS_VeranstaltungenArt") = .txtFB_VeranstaltungenArt.Text
			oRow("GS_Besitz_RaeumeSeit") = .txtFB_Besitz_RaeumeSeit.Text
			oRow("GS_Besitz_Raeume") = GetOptionString(.optFB_Besitz_Raeume)
			oRow("GS_Besitz_EinrichtungSeit") = .txtFB_Besitz_EinrichtungSeit.Text
			oRow("GS_Besitz_Einrichtung") = GetOptionString(.optFB_Besitz_Einrichtung)
			oRow("GS_UnterpaechterAnschrift") = .txtFB_UnterpaechterAnschrift.Text
			oRow("GS_VorbetriebeZeitraum") = .txtFB_VorbetriebeZeitraum.Text
		End With

		Exit Sub
L0:
		' The message puts the error number and description on a new line after the label.
		MsgBox(String.Format("FragebogenC_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
		Resume Next
	End Sub

	''' <summary>
	''' Returns an empty string for Nothing or "", so blank fields get no unit. Otherwise "12,50"
	''' with the default unit gives "12,50 EUR".
	''' </summary>
	Public Shared Function FormatUnit(ByVal s As String, Optional ByVal sUnit As String = "EUR") As String
		If IsNothing(s) Then Return ""
		If s = "" Then Return ""
		Return String.Format("{0} {1}", s, sUnit)
	End Function

End Class
