' Adds manually entered Pauschaldeklaration rows to the hazard tables of the application form, and
' checks whether the current tariff concept may be used. The add handler reads which grids of the
' selected tab are enabled to decide which clause choices the dialog offers. It then writes the
' dialog values into the matching content or BU table, derives the sum and premium text, and
' starts the declaration premium recalculation. The validation function applies a fixed sequence
' of rules across the prospect, general questions, glass and business sections. It returns False
' at the first rule that fails, usually marking the offending control.
Imports Tarifrechner.mdlCalculation
Imports Tarifrechner.mdlCommonFunction
Imports Tarifrechner.HelperModule
Imports Tarifrechner.frmStart

Partial Public Class frmAntragInhalt
	Inherits DevExpress.XtraEditors.XtraForm

	''' <summary>
	''' Opens the add dialog for the tab currently selected in tabPD, offering the content clause
	''' and the BU clause only where the matching grid is enabled.
	''' </summary>
	Private Sub cmdPDAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDAdd1.Click

		Dim oDlg As New dlgAddPauschaldeklaration

		' Tab pages 0 to 3 map to the F, ED, LW and ST grids; any other index falls back to the F
		' grids.
		Select Case tabPD.SelectedTabPageIndex
			Case 0
				oDlg.optKlausel.Properties.Items(0).Enabled = objGridControlPD_F.Enabled
				oDlg.optKlausel.Properties.Items(1).Enabled = objGridControlPD_F_BU.Enabled
			Case 1
				oDlg.optKlausel.Properties.Items(0).Enabled = objGridControlPD_ED.Enabled
				oDlg.optKlausel.Properties.Items(1).Enabled = objGridControlPD_ED_BU.Enabled
			Case 2
				oDlg.optKlausel.Properties.Items(0).Enabled = objGridControlPD_LW.Enabled
				oDlg.optKlausel.Properties.Items(1).Enabled = objGridControlPD_LW_BU.Enabled
			Case 3
				oDlg.optKlausel.Properties.Items(0).Enabled = objGridControlPD_ST.Enabled
				oDlg.optKlausel.Properties.Items(1).Enabled = objGridControlPD_ST_BU.Enabled
			Case Else
				oDlg.optKlausel.Properties.Items(0).Enabled = objGridControlPD_F.Enabled
				oDlg.optKlausel.Properties.Items(1).Enabled = objGridControlPD_F_BU.Enabled
		End Select

		' Because = binds tighter than And, this reads as "first option enabled and second option
		' disabled". In that case the choice is fixed to index 0, the option group is hidden and
		' GenLabel2 is shown instead.
		If oDlg.optKlausel.Properties.Items(0).Enabled And oDlg.optKlausel.Properties.Items(1).Enabled = False Then
			oDlg.optKlausel.Visible = False
			oDlg.optKlausel.SelectedIndex = 0
			oDlg.GenLabel2.Visible = True
		Else
			' In every other case, including both options enabled or both disabled, the option
			' group is shown with no preselection, so the user must pick a clause.
			oDlg.optKlausel.Visible = True
			oDlg.optKlausel.SelectedIndex = -1
			oDlg.GenLabel2.Visible = False
		End If

		oDlg.ShowDialog()
		' When AddOK is False nothing is added, but the dialog is still disposed below.
		If oDlg.AddOK Then

			Dim oDT As DataTable
			Dim oRow As DataRow

			' Inhalt selects the plain hazard table of the current tab; otherwise the row goes to
			' that tab's _BU table, again with F as the fallback.
			If oDlg.Inhalt Then

				Select Case tabPD.SelectedTabPageIndex
					Case 0
						oDT = oDT_F
					Case 1
						oDT = oDT_ED
					Case 2
						oDT = oDT_LW
					Case 3
						oDT = oDT_ST
					Case Else
						oDT = oDT_F
				End Select
			Else

				Select Case tabPD.SelectedTabPageIndex
					Case 0
						oDT = oDT_F_BU
					Case 1
						oDT = oDT_ED_BU
					Case 2
						oDT = oDT_LW_BU
					Case 3
						oDT = oDT_ST_BU
					Case Else
						oDT = oDT_F_BU
				End Select
			End If

			oRow = oDT.NewRow()
			' bManuell flags the row as user-entered rather than generated.
			oRow.Item("bManuell") = True
			oRow.Item("cZiffer") = oDlg.txtZiffer.Text
			oRow.Item("cKlartext") = oDlg.txtKlartext.Text
			' The percent sign is appended only when a value was entered, so an empty field stays
			' empty.
			oRow.Item("cBisAuf") = IIf(oDlg.txtBisAuf.Text <> "", oDlg.txtBisAuf.Text & " %", "")
			oRow.Item("cHoechstens") = oDlg.txtHoechstens.Text
			oRow.Item("cMaximal") = oDlg.txtMaxErhoerhung.Text
			oRow.Item("cBeitragssatz") = oDlg.txtBeitragssatz.Text & " ‰"
			oRow.Item("cErhoehung") = oDlg.txtErhoehung.Text

			Dim dblVSU As Decimal = objSparteGewerbe.VSU.VSU

			Dim strVSE As String = CStr(oDlg.txtBisAuf.EditValue)
			' The percentage is applied to the business VSU. For example, VSU 200000 with "25"
			' gives 200000 * 25 / 100 = 50000, formatted with thousands grouping and a euro sign.
			' A trailing % typed by the user is stripped before the conversion.
			If strVSE <> "" Then strVSE = Format((dblVSU * MyDec(Replace(strVSE, "%", ""))) / 100, "#,##0 €")

			oRow.Item("cVSe") = strVSE
			' The rate is per mille, so the premium is rate × amount / 1000. For example, 2.5 and
			' 40000 give 100.00 €.
			oRow.Item("cBeitrag") = Format((MyDec(oDlg.txtBeitragssatz.EditValue) * MyDec(oDlg.txtErhoehung.EditValue)) / 1000, "#,##0.00 €")

			oDT.Rows.Add(oRow)

			' Called after the row is in the table so that the recalculation includes it.
			Call BerechnungBeitraegePauschaldeklartionen()

		End If

		oDlg.Dispose()
		oDlg = Nothing

	End Sub

	''' <summary>
	''' Returns False at the first rule that fails and True once all rules pass. bShowMessage
	''' suppresses most warnings, but the birth-year and monthly-payment messages and the
	''' questionnaire prompts appear regardless. The questionnaire prompts can still make the result
	''' depend on the user's answer.
	''' </summary>
	Private Function ValidierungGültigkeitTarifierungskonzept(Optional ByVal bShowMessage As Boolean = True) As Boolean

		' The age checks run only when a birth date is set and the salutation is Herr or Frau.
		If IsDate(objInteressent.dtmGeburtsdatum.EditValue) And (objInteressent.cmbAnrede.Text = "Herr" Or objInteressent.cmbAnrede.Text = "Frau") Then

			' Adds 18 years to the birth date and counts days to today. A negative result means
			' the 18th birthday is still ahead; for example, a birthday tomorrow gives -1 and is
			' rejected.
			If DateDiff(DateInterval.Day, DateAdd(DateInterval.Year, 18, objInteressent.dtmGeburtsdatum.EditValue), Today) < 0 Then
				SetValidationError(True, objInteressent.dtmGeburtsdatum)
				If bShowMessage Then
					Call RentadorMsgBox("Bitte beachten Sie, dass Verträge nur mit volljährigen Geschäftspartnern geschlossen werden können!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
				End If
				Return False
			End If

			' Birth years before 1900 are rejected.
			If CDate(objInteressent.dtmGeburtsdatum.EditValue).Year < 1900 Then
				SetValidationError(True, objInteressent.dtmGeburtsdatum)
				Call RentadorMsgBox("Das Geburtsjahr des Geschäftspartners darf nicht vor 1900 liegen." & vbNewLine & "Bitte korrigieren Sie das Geburtsdatum des Geschäftspartners!", MsgBoxStyle.Exclamation, "Fehlerhafte Tarifierung")
				Return False
			End If

		End If

		' Not applies to the comparison, so this means "not SEPA (index 0) and payment mode index
		' 3", which is monthly payment.
		If Not objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 And objAllgemeineFragen.optZahlweise.SelectedIndex = 3 Then
			' Monatliche Zahlweise
			Call RentadorMsgBox(String.Format("Sie haben monatliche Zahlweise gewählt. Dies ist nur in Verbindung mit einem SEPA - Lastschriftmandat möglich!{0}{0}Bitte wählen Sie SEPA - Lastschriftmandat und erfassen Sie die Bankdaten auf der Registerkarte 'Interessent'.", vbNewLine), MsgBoxStyle.Exclamation, "Unvollständige Tarifierung")
			SetValidationError(True, objInteressent.optEinzugsermaechtigung)
			Return False
		End If

		' A zero VSU3 value is treated as missing Vorräte input and blocks the tariff.
		If objSparteGewerbe.curCalc_GG_VSU3.DecimalValue = 0 Then
			If bShowMessage Then Call RentadorMsgBox(String.Format("Bitte erfassen Sie Vorräte (Gold-, Silber-, Platin- sowie Schmucksachen und Uhren) in Registerkarte 'Geschäft' der Registerkarte 'Kalkulation'!", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
			SetValidationError(True, objSparteGewerbe.curCalc_GG_VSU3)
			Return False
		End If

		' Only applies when both the glass and business sections are selected and glass III is
		' checked; the glass III sum must then be at least the business VSU.
		If objSparteGlas.SparteAusgewaehlt And objSparteGewerbe.SparteAusgewaehlt And objSparteGewerbe.VSU.VSU > objSparteGlas.curVSUIII.DecimalValue And objSparteGlas.chkGlasIII.Checked Then
			If bShowMessage Then Call RentadorMsgBox(String.Format("Die Versicherungssumme für Glas muss mindestens der Höhe der Inhaltssumme entsprechen.{0}Bitte korrigieren Sie ihre Eingabe im Paneel 'Glasversicherung für Geschäft' in Registerkarte 'Glas' der Registerkarte 'Kalkulation'!", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
			SetValidationError(True, objSparteGlas.curVSUIII)
			Return False
		End If

		' Klein or Mittlere BU without any of the four BU hazard boxes checked fails, and all four
		' boxes are flagged.
		If (objSparteGewerbe.KleinBU Or objSparteGewerbe.MittlereBU) And (Not objSparteGewerbe.chkGG_BU_F.Checked And Not objSparteGewerbe.chkGG_BU_ED.Checked And Not objSparteGewerbe.chkGG_BU_LW.Checked And Not objSparteGewerbe.chkGG_BU_ST.Checked) Then
			If bShowMessage Then Call RentadorMsgBox("Sie haben noch keine zu versichernden Gefahren zur Betriebsunterbrechung gewählt. Bitte berichtigen Sie ihre Auswahl im Paneel 'Betriebsunterbrechung in Registerkarte '" & pgKalkGG.Text & "'  der Registerkarte 'Kalkulation''!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
			ValidateCheckbox(objSparteGewerbe.chkGG_BU_F, False)
			ValidateCheckbox(objSparteGewerbe.chkGG_BU_ED, False)
			ValidateCheckbox(objSparteGewerbe.chkGG_BU_LW, False)
			ValidateCheckbox(objSparteGewerbe.chkGG_BU_ST, False)
			Return False
		End If

		Try
			With objSparteGewerbe
				' A zero BU sum means nothing was entered and skips the range checks. The ElseIf
				' order means a Klein BU sum below the business total is reported before its 2.5
				' million cap.
				If .curBU_VSU.DecimalValue = 0 Then
					' Keinerlei Eingabe
				ElseIf .curBU_VSU.DecimalValue < 0 Then
					If bShowMessage Then Call RentadorMsgBox("Negative Eingaben sind nicht zulässig!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					Return False
				ElseIf .curBU_VSU.DecimalValue < .curCalc_GG_VSU.DecimalValue And .KleinBU Then
					If bShowMessage Then Call RentadorMsgBox("Die Versicherungssumme für die Klein-Betriebsunterbrechungsversicherung muss mindestens der Gesamtversicherungssumme der Geschäftsversicherung entsprechen!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					Return False
				' Example: Klein BU of 3000000 with a business total of 1000000 passes the minimum
				' check but fails here.
				ElseIf .curBU_VSU.DecimalValue > 2500000 And .KleinBU Then
					If bShowMessage Then Call RentadorMsgBox("Die Versicherungssumme für die Klein-Betriebsunterbrechungsversicherung ist auf 2,5 Mio. EUR begrenzt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					Return False
				ElseIf .curBU_VSU.DecimalValue > 10000000 And .MittlereBU Then
					If bShowMessage Then Call RentadorMsgBox("Die Versicherungssumme für die Mittlere Betriebsunterbrechungsversicherung ist auf 10 Mio. EUR begrenzt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					Return False
				End If
			End With
		Catch ex As Exception
			' Beim Wechsel des Tarifierungsumfanges wird teilweise das Update des Wertes vor dem Evaluation_CurrentTarif gecheckt und daher NullPointerExceptions generiert, die ignoriert werden können 
		End Try

		With objSparteGewerbe
			' At ApplicationLevel 1, combining a discount with a rate adjustment only produces a
			' warning and does not fail.
			If .HatSondernachlass And .HatBeitragsanpassung Then
				If ApplicationLevel = 1 Then Call RentadorMsgBox(String.Format("Sie haben sowohl den tariflichen Beitragssatz angepasst als auch einen Sondernachlass gewährt.{0}Beachten Sie bitte die notwendigen Kompetenzen.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
			End If
			' At any other level, a business discount, a business rate adjustment or a glass
			' discount each requires the Kompetenzträger text for the premium deviation.
			If Not ApplicationLevel = 1 And (.HatSondernachlass Or .HatBeitragsanpassung Or objSparteGlas.HatSondernachlass) Then
				If objAllgemeineFragen.txtKompetenztraegerBeitrag.Text = "" Then
					ValidateText(objAllgemeineFragen.txtKompetenztraegerBeitrag)
					If bShowMessage Then Call RentadorMsgBox("Erfassen Sie bitte unter Registerkarte 'Versicherungsumfang/Betrieb', mit welchem Kompetenzträger die Tarifbeitragsabweichung vereinbart wurde.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					SetValidationError(True, objAllgemeineFragen.txtKompetenztraegerBeitrag)
					Return False
				End If
			End If
			' And binds before Or. A non-empty Annahmehinweis other than "Juwelierdeklaration"
			' requires the Kompetenzträger text, and so does any SicherungsanforderungED on its
			' own.
			If Not ApplicationLevel = 1 And (Annahmehinweis <> "" And Annahmehinweis <> "Juwelierdeklaration" Or SicherungsanforderungED <> "") Then
				If objAllgemeineFragen.txtKompetenztraegerAnnahme.Text = "" Then
					ValidateText(objAllgemeineFragen.txtKompetenztraegerAnnahme)
					If bShowMessage Then Call RentadorMsgBox("Für diese Betriebsart besteht eine Anfragepflicht. Erfassen Sie bitte unter Registerkarte 'Versicherungsumfang/Betrieb', mit welchem Kompetenzträger die Anfrage abgestimmt wurde.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
					SetValidationError(True, objAllgemeineFragen.txtKompetenztraegerAnnahme)
					Return False
				End If
			End If
		End With

		' For each hazard chosen in the business calculation with a nonzero VSU, a yearly premium
		' of zero or less fails. The message text differs for ApplicationLevel 1.
		If chkCalc_GG.Checked And objSparteGewerbe.chkCalc_F.Checked And curJBB_F.DecimalValue <= 0 And VSU <> 0 Then
			If bShowMessage And ApplicationLevel <> 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Feuer' konnte kein Beitrag ermittelt werden. Bitte geben Sie den Vorgang an ihren jeweiligen Kompetenzträger ab!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			If bShowMessage And ApplicationLevel = 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Feuer' konnte kein Beitrag ermittelt werden. Bitte geben Sie einen Beitragssatz unter 'Anpassung der Grundbeitragssätze' vor!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			Return False
		ElseIf chkCalc_GG.Checked And objSparteGewerbe.chkCalc_ED.Checked And curJBB_ED.DecimalValue <= 0 And VSU <> 0 Then
			If bShowMessage And ApplicationLevel <> 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Einbruchdiebstahl' konnte kein Beitrag ermittelt werden. Bitte geben Sie den Vorgang an ihren jeweiligen Kompetenzträger ab!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			If bShowMessage And ApplicationLevel = 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Einbruchdiebstahl' konnte kein Beitrag ermittelt werden. Bitte geben Sie einen Beitragssatz unter 'Anpassung der Grundbeitragssätze' vor!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			Return False
		ElseIf chkCalc_GG.Checked And objSparteGewerbe.chkCalc_LW.Checked And curJBB_LW.DecimalValue <= 0 And VSU <> 0 Then
			If bShowMessage And ApplicationLevel <> 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Leitungswasser' konnte kein Beitrag ermittelt werden. Bitte geben Sie den Vorgang an ihren jeweiligen Kompetenzträger ab!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			If bShowMessage And ApplicationLevel = 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Leitungswasser' konnte kein Beitrag ermittelt werden. Bitte geben Sie einen Beitragssatz unter 'Anpassung der Grundbeitragssätze' vor!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			Return False
		ElseIf chkCalc_GG.Checked And objSparteGewerbe.chkCalc_ST.Checked And curJBB_ST.DecimalValue <= 0 And VSU <> 0 Then
			If bShowMessage And ApplicationLevel <> 1 Then Call RentadorMsgBox(String.Format("Für das Risiko'Sturm/Hagel' konnte kein Beitrag ermittelt werden. Bitte geben Sie den Vorgang an ihren jeweiligen Kompetenzträger ab!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			If bShowMessage And ApplicationLevel = 1 Then Call RentadorMsgBox(String.Format("Für das Risiko 'Sturm/Hagel' konnte kein Beitrag ermittelt werden. Bitte geben Sie einen Beitragssatz unter 'Anpassung der Grundbeitragssätze' vor!", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			Return False
		ElseIf chkCalc_GG.Checked And EMA And objSparteGewerbe.chkCalc_ED.Checked And Not objGewerbeFragebogenED.AusgefuelltEMA Then
			If bShowMessage Then Call RentadorMsgBox(String.Format("Für die gewählte Betriebsart ist eine Einbruchmeldeanlage zwingend vorgeschrieben!{0}Die entsprechende Frage im Fragebogen für Einbruchdiebstahl ist nicht beantwortet oder verneint.", vbNewLine), MsgBoxStyle.Exclamation, "Das aktuelle Tarifkonzept ist ungültig!")
			Return False
		ElseIf FragebogenErforderlich_FE Then
			If Not objGewerbeFragebogenFE.Ausgefuellt Then
				' A missing questionnaire does not block by itself; only a non-Ok answer from the
				' user stops validation.
				If RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Feuer"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
					Return False
				End If
			End If
		End If

		' The Elementar, ED and Gaststätten questionnaire checks are separate Ifs, so each can
		' prompt in turn after the FE one.
		If FragebogenErforderlich_Elementar Then
			If Not objGewerbeFragebogenElem.Ausgefuellt Then
				If RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Elementar"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
					Return False
				End If
			End If
		End If

		If FragebogenErforderlich_ED Then
			If Not objGewerbeFragebogenED.Ausgefuellt Then
				If RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Einbruchdiebstahl"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
					Return False
				End If
			End If
		End If

		' The Gaststätten questionnaire is required only for a Gaststätte with the business
		' calculation checked and the FE product active.
		If IsGaststaette And chkCalc_GG.Checked And objSparteGewerbe.TarifierungFE.ProduktAktiv Then
			If Not objGewerbeFragebogenGaststaetten.Ausgefuellt Then
				If RentadorMsgBox(String.Format("Der Zusatz-Fragebogen '{1}' ist erforderlich, wurde aber bislang noch nicht (vollständig) ausgefüllt. Der Zusatz-Fragebogen wird solange nicht erstellt, bis alle entsprechende Fragen beantwortet wurden.{0}Sie können alternativ das PDF-Formular ausdrucken und handschriftlich ausfüllen.{0}{0}Möchten Sie dennoch fortfahren?", vbNewLine, "Gaststätten"), MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") <> MsgBoxResult.Ok Then
					Return False
				End If
			End If
		End If

		' Every rule passed, or the user chose to continue despite missing questionnaires.
		Return True

	End Function

End Class
