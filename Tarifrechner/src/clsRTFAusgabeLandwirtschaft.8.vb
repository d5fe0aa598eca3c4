' Builds the data row behind an RTF form for an agricultural fire insurance application by reading
' the application form's panels. Each question block has an AddCol method that declares string
' columns on a DataTable and an InsertFields method that copies control text, option choices and
' fixed German sentence fragments into a DataRow. The AddCol calls must run on the row's table
' before the matching InsertFields, because assigning to a column name the table lacks raises an
' error. Every InsertFields uses On Error with Resume Next, so one failing field shows a message
' box and filling continues with the next statement.
Partial Public Class clsRTFAusgabeLandwirtschaft

    'Bereich 1 Allgemeine Fragen
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenAllgemein_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As System.Data.DataRow)
        ' Any runtime error jumps to ErrorHandler, and Resume Next returns to the statement after
        ' the one that failed. The failed column keeps whatever value it had, and the remaining
        ' columns are still filled.
        On Error GoTo ErrorHandler
        Dim objLocalAllgemeineFragen As panelVersicherungsumfangBetrieb = oAntrag.objAllgemeineFragen

        oRow("FB_Objekt_Gebaeudeart") = objLocalAllgemeineFragen.cmbGebaeudeart.Text
        oRow("FB_Objekt_Lage") = objLocalAllgemeineFragen.cmbFB_Lage.Text

        ' Index 0 gives the "already" wording. Every other index, including -1 when no option is
        ' selected, gives the "not yet" wording. The trailing spaces let the fragments run
        ' straight into the surrounding template sentence.
        If objLocalAllgemeineFragen.optFB_Elementar2.SelectedIndex = 0 Then
            oRow("AFB_10_BEREITS") = "bereits "
            oRow("AFB_10_ODER") = "oder liegt "
        Else
            oRow("AFB_10_BEREITS") = "noch nicht "
            oRow("AFB_10_ODER") = "und liegt nicht "
        End If

        oRow("FB_Besitz_Betrieb") = GetOptionString(objLocalAllgemeineFragen.optBesitzBetrieb)
        oRow("FB_Besitz_Gebaeude") = GetOptionString(objLocalAllgemeineFragen.optBesitzGebaeude)
        oRow("ListeFeuerUmgebung") = oAntrag.ListeFeuerUmgebung
        ' This only clears the local reference. The panel itself stays reachable through oAntrag.
        objLocalAllgemeineFragen = Nothing
        Exit Sub

ErrorHandler:
        ' The message names the procedure text shown here, not the procedure that failed, so
        ' search for this handler when tracing an error report.
        MsgBox("Beitragsabsenkung_InsertFields: " & vbNewLine & _
            "(" & Err.Number & ") " & Err.Description, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Execution continues after the failing statement rather than leaving the Sub, so one bad
        ' control cannot stop the rest of the row from being filled.
        Resume Next
    End Sub

    'Bereich 2 Betriebsbeschreibungen Vorversicherung Vorschäden
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenVorschaeden_AddCol(ByRef oDT As System.Data.DataTable)
        ' Columns.Add with only a name creates a String column. Adding a name that already exists
        ' throws, and there is no error handler here, so that exception reaches the caller. Each
        ' AddCol should therefore run once per table.
        oDT.Columns.Add("ListeLageplan")
        oDT.Columns.Add("FB_BEREITSNOCHNICHT")
        oDT.Columns.Add("ListeVorversicherungen")
        oDT.Columns.Add("FB_Vorschaeden_KEINE")
        oDT.Columns.Add("ListeVorschäden")

        ' The Vorversicherung columns form two numbered sets with identical fields, suffixes 1 and
        ' 2, and the Vorschäden columns below follow the same pattern.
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

    'Bereich 2 Betriebsbeschreibungen Vorversicherung Vorschäden
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenVorschaeden_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As System.Data.DataRow)
        On Error GoTo ErrorHandler
        oRow("ListeLageplan") = oAntrag.objAllgemeineFragen.GetListeLageplan()

        'Bereich Vorversicherungen
        '-------------------------------------------
        If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or _
            oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorversicherung() = False Then
            oRow("ListeVorversicherungen") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken bereits bei anderen Versicherern Verträge bestehen oder bestanden."
        Else
            oRow("ListeVorversicherungen") = oAntrag.objVorversicherungenVorschaeden.GetListeVorversicherungen()
        End If

        'Bereich Vorschäden
        '-------------------------------------------
        If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or _
            oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden() = False Then
            oRow("FB_Vorschaeden_KEINE") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken in den letzten 5 Jahren Vorschäden vorliegen."
        Else
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab keine Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            ElseIf oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            End If
        End If
        ' The parentheses group the Or so that the And applies to both indexes. The list is
        ' therefore taken only for index 0 or 1 with passing validation, which are exactly the
        ' cases that got a sentence in the Else branch above, including the "no prior claims"
        ' case.
        If (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Or _
            oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1) And _
            oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden() = True Then
            oRow("ListeVorschäden") = oAntrag.objVorversicherungenVorschaeden.GetListeVorschäden()
        End If

        ' These detail fields for two entries are copied on every call, independent of the options
        ' evaluated above. The template decides whether they appear.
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
ErrorHandler:
        MsgBox("Beitragsabsenkung_InsertFields: " & vbNewLine & _
            "(" & Err.Number & ") " & Err.Description, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    'Fragebogen A Brandgefahr
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenA_AddCol(ByRef oDT As System.Data.DataTable)
        oDT.Columns.Add("FBA_1_KEINE")
        oDT.Columns.Add("FBA_1_UndZwar")
        oDT.Columns.Add("FBA_1_Wo")
        oDT.Columns.Add("FBA_1_Hoechstmenge")
        oDT.Columns.Add("FBA_1_ArtLagerung")

        oDT.Columns.Add("FBA_2_KEINE")
        oDT.Columns.Add("FBA_2_UndZwar")

        oDT.Columns.Add("FBA_3_Text")

        oDT.Columns.Add("FBA_4_Heizung")
        oDT.Columns.Add("FBA_4_EINEKEINE")
        oDT.Columns.Add("FBA_4_NICHT")

        oDT.Columns.Add("FBA_5_Anlage_EINEKEINE")
        oDT.Columns.Add("FBA_5_VdS_NICHT")
        oDT.Columns.Add("FBA_5_InstallationBuchstabe")
        oDT.Columns.Add("FBA_5_Ueberpruefung")
        oDT.Columns.Add("FBA_5_Attest")
        oDT.Columns.Add("FBA_5_Alarm_EINEKEINE")
        oDT.Columns.Add("FBA_5_AlarmAn")

        oDT.Columns.Add("FBA_7_Anlage_KEINE")
        oDT.Columns.Add("FBA_7_UndZwar")

        oDT.Columns.Add("FBA_8_Art")
        oDT.Columns.Add("FBA_8_Entfernung")

        oDT.Columns.Add("FBA_9_Revision_EINEKEINE")
        oDT.Columns.Add("FBA_9_UndZwar")
        oDT.Columns.Add("FBA_9_Intervall")
        oDT.Columns.Add("FBA_9_Revision")
        oDT.Columns.Add("FBA_9_MaengelBeseitigt")

        oDT.Columns.Add("FBA_10_Auflagen_KEINEBEHOERDLICHEN")
        oDT.Columns.Add("FBA_10_UndZwar")

        oDT.Columns.Add("FBA_11_Ordnung")
        oDT.Columns.Add("FBA_11_Abfallbeseitigung")

        oDT.Columns.Add("FBA_12_Saison_EINENKEINEN")
        oDT.Columns.Add("FBA_13_KEINEAUSSERGEWOEHNLICHEN")
        oDT.Columns.Add("FBA_13_UndZwar")

        oDT.Columns.Add("FBA_14_KEINE")
        oDT.Columns.Add("FBA_14_UndZwar")
        oDT.Columns.Add("FBA_14_Prozent")

        oDT.Columns.Add("FBA_16_Prozent")
        oDT.Columns.Add("FBA_16_Komplex")
        oDT.Columns.Add("FBA_17_Prozent")
        oDT.Columns.Add("FBA_17_Komplex")
        oDT.Columns.Add("FBA_17_Nachhaft_Prozent")

        oDT.Columns.Add("FB_Frage17b_I")
        oDT.Columns.Add("FB_Frage17b_II")
        oDT.Columns.Add("FB_Frage17b_III")
        oDT.Columns.Add("FB_Frage17b_IV")
        oDT.Columns.Add("FB_Frage17b_Gesamt")

        oDT.Columns.Add("FBA_BU_VSU")
        oDT.Columns.Add("FBA_18_Text")
    End Sub
    Private Shared Sub FragebogenA_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As System.Data.DataRow)
        ' Errors in this method are reported under its own name and then skipped field by field,
        ' as in the other InsertFields methods.
        On Error GoTo ErrorHandler
        Dim objLocalAllgemeineFragen As panelVersicherungsumfangBetrieb = oAntrag.objAllgemeineFragen
        Dim objLocalFragebogenFE As panelFragebogenFE = oAntrag.objGewerbeFragebogenFE
        oRow("FBA_3_Text") = objLocalFragebogenFE.txtFB_Frage3.Text
        oRow("FBA_4_Heizung") = objLocalFragebogenFE.txtFB_Frage4.Text
        ' The column numbers lag the control numbers by one from here on. For example, FBA_4_*
        ' reads Frage5 and FBA_5_* reads Frage6. When adding a question, match on the column name
        ' used in the template, not on the control number.
        oRow("FBA_4_EINEKEINE") = EINEKEINE(objLocalFragebogenFE.optFB_Frage5.SelectedIndex)
        oRow("FBA_4_NICHT") = NICHTbeiOptionNein(objLocalFragebogenFE.optFB_Frage5_1.SelectedIndex)
        oRow("FBA_5_Anlage_EINEKEINE") = EINEKEINE(objLocalFragebogenFE.optFB_Frage6.SelectedIndex)
        oRow("FBA_5_VdS_NICHT") = NICHTbeiOptionNein(objLocalFragebogenFE.optFB_Frage6_1.SelectedIndex)
        oRow("FBA_5_InstallationBuchstabe") = objLocalFragebogenFE.txtFB_Frage6_2.Text
        oRow("FBA_5_Ueberpruefung") = objLocalFragebogenFE.txtFB_Frage6_3.Text
        ' Index 0 gives "beigefügt". Any other index appends the text field to "wird nachgereicht
        ' bis zum ", so an empty field leaves the sentence ending in "bis zum ".
        If objLocalFragebogenFE.optFB_Frage6_4.SelectedIndex = 0 Then
            oRow("FBA_5_Attest") = "beigefügt"
        Else
            oRow("FBA_5_Attest") = "wird nachgereicht bis zum " & objLocalFragebogenFE.txtFB_Frage6_4_1.Text
        End If
        oRow("FBA_5_Alarm_EINEKEINE") = EINEKEINE(objLocalFragebogenFE.optFB_Frage6_5.SelectedIndex)
        oRow("FBA_5_AlarmAn") = objLocalFragebogenFE.txtFB_Frage6_5_1.Text
        oRow("FBA_7_Anlage_KEINE") = KEINEbeiOptionJa(objLocalFragebogenFE.optFB_Frage8.SelectedIndex)
        ' Indexes 1 and 2 use the option's own label, index 3 uses the free-text field for a
        ' user-entered kind, and index 0 or no selection leaves the column empty.
        If objLocalFragebogenFE.optFB_Frage8.SelectedIndex = 1 Or _
            objLocalFragebogenFE.optFB_Frage8.SelectedIndex = 2 Then
            oRow("FBA_7_UndZwar") = GetOptionString(objLocalFragebogenFE.optFB_Frage8)
        ElseIf objLocalFragebogenFE.optFB_Frage8.SelectedIndex = 3 Then
            oRow("FBA_7_UndZwar") = objLocalFragebogenFE.txtFB_Frage8_1.Text
        Else
            oRow("FBA_7_UndZwar") = ""
        End If
        ' The option control's Text is used directly here, unlike the GetOptionString calls
        ' elsewhere in this method.
        oRow("FBA_8_Art") = objLocalFragebogenFE.optFB_Frage9.Text
        oRow("FBA_8_Entfernung") = objLocalFragebogenFE.txtFB_Frage10.Text
        oRow("FBA_9_Revision_EINEKEINE") = EINEKEINE(objLocalFragebogenFE.optFB_Frage11.SelectedIndex)
        oRow("FBA_9_UndZwar") = objLocalFragebogenFE.optFB_Frage11_1.Text
        oRow("FBA_9_Intervall") = objLocalFragebogenFE.optFB_Frage11_2.Text
        oRow("FBA_9_Revision") = objLocalFragebogenFE.txtFB_Frage11_3.Text
        oRow("FBA_9_MaengelBeseitigt") = GetOptionString(objLocalFragebogenFE.optFB_Frage11_4)

        ' Only index 1 produces the negated "keine behördlichen " fragment. Index 0 and an empty
        ' selection both produce "behördliche ", which the template completes with the
        ' FBA_10_UndZwar text.
        If objLocalFragebogenFE.optFB_Frage12.SelectedIndex = 1 Then
            oRow("FBA_10_Auflagen_KEINEBEHOERDLICHEN") = "keine behördlichen "
        Else
            oRow("FBA_10_Auflagen_KEINEBEHOERDLICHEN") = "behördliche "
        End If
        oRow("FBA_10_UndZwar") = objLocalFragebogenFE.txtFB_Frage12_1.Text
        oRow("FBA_11_Ordnung") = GetOptionString(objLocalFragebogenFE.optFB_Frage13)
        ' Index 1 inserts "nicht " into the template sentence about waste disposal, and every
        ' other index leaves it affirmative by writing an empty string.
        If objLocalFragebogenFE.optFB_Frage14.SelectedIndex = 1 Then
            oRow("FBA_11_Abfallbeseitigung") = "nicht "
        Else
            oRow("FBA_11_Abfallbeseitigung") = ""
        End If
        oRow("FBA_12_Saison_EINENKEINEN") = EINENKEINEN(objLocalFragebogenFE.optFB_Frage15.SelectedIndex)
        ' As with Frage12, only index 1 yields the "keine" form, and all other indexes yield the
        ' positive wording followed by the detail text.
        If objLocalFragebogenFE.optFB_Frage16.SelectedIndex = 1 Then
            oRow("FBA_13_KEINEAUSSERGEWOEHNLICHEN") = "keine außergewöhnlichen "
        Else
            oRow("FBA_13_KEINEAUSSERGEWOEHNLICHEN") = "außergewöhnliche "
        End If
        oRow("FBA_13_UndZwar") = objLocalFragebogenFE.txtFB_Frage16_1.Text
        ' FBA_14_KEINE is empty unless index 1 is selected, so the template sentence stays
        ' affirmative by default.
        If objLocalFragebogenFE.optFB_Frage17.SelectedIndex = 1 Then
            oRow("FBA_14_KEINE") = "keine "
        Else
            oRow("FBA_14_KEINE") = ""
        End If
        oRow("FBA_14_UndZwar") = objLocalFragebogenFE.txtFB_Frage17_1.Text
        oRow("FBA_14_Prozent") = objLocalFragebogenFE.txtFB_Frage17_2.Text
        oRow("FBA_16_Prozent") = objLocalFragebogenFE.txtFB_Frage18.Text
        oRow("FBA_16_Komplex") = objLocalFragebogenFE.txtFB_Frage18_2.Text
        oRow("FBA_17_Prozent") = objLocalFragebogenFE.txtFB_Frage19.Text
        oRow("FBA_17_Komplex") = objLocalFragebogenFE.txtFB_Frage19_2.Text
        oRow("FBA_17_Nachhaft_Prozent") = objLocalFragebogenFE.txtFB_Frage19_3.Text
        oRow("FB_Frage17b_I") = objLocalFragebogenFE.txtFB_Frage17b_I.Text
        oRow("FB_Frage17b_II") = objLocalFragebogenFE.txtFB_Frage17b_II.Text
        oRow("FB_Frage17b_III") = objLocalFragebogenFE.txtFB_Frage17b_III.Text
        oRow("FB_Frage17b_IV") = objLocalFragebogenFE.txtFB_Frage17b_IV.Text
        oRow("FB_Frage17b_Gesamt") = objLocalFragebogenFE.txtFB_Frage17b_Gesamt.Text
        ' The BU sum is printed only when the Frage19 percentage field holds text. Otherwise the
        ' column is set to an empty string so the template shows nothing.
        If objLocalFragebogenFE.txtFB_Frage19.Text <> "" Then
            ' The Select works on the combo index minus one. Combo index 1 or 2 gives 0 or 1 and
            ' the two-year note, and combo index 3 or 4 gives 2 or 3 and the three-year note.
            ' Combo index 0 gives -1 and falls to Case Else, as does index 5 or higher, so only
            ' the plain amount is written.
            Select Case oAntrag.panelSparteLandwirtschaftEDLWST.cmbBUHaftzeit.SelectedIndex - 1
                Case 0, 1
                    oRow("FBA_BU_VSU") = oAntrag.panelSparteLandwirtschaftEDLWST.curBUVSU.Text & " (= Zwei-Jahressumme)"
                Case 2, 3
                    oRow("FBA_BU_VSU") = oAntrag.panelSparteLandwirtschaftEDLWST.curBUVSU.Text & " (= Drei-Jahressumme)"
                Case Else
                    oRow("FBA_BU_VSU") = oAntrag.panelSparteLandwirtschaftEDLWST.curBUVSU.Text
            End Select
        Else
            oRow("FBA_BU_VSU") = ""
        End If
        oRow("FBA_18_Text") = objLocalFragebogenFE.txtFB_Frage20.Text
        ' Releasing the local references does not affect the panels, which remain owned by the
        ' form.
        objLocalFragebogenFE = Nothing
        objLocalAllgemeineFragen = Nothing
        Exit Sub
ErrorHandler:
        MsgBox("FragebogenA_InsertFields: " & vbNewLine & _
            "(" & Err.Number & ") " & Err.Description, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    'Fragebogen B Einbruchdiebstahl
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenB_AddCol(ByRef oDT As System.Data.DataTable)
        ' Columns for the burglary questionnaire. Most hold text-box contents one to one. Only
        ' FBB_1_EINEKEINE, FBB_1_Klasse and FB_FrageB13_KEINE are derived from option choices.
        oDT.Columns.Add("FBB_1_EINEKEINE")
        oDT.Columns.Add("FBB_1_Klasse")
        oDT.Columns.Add("FB_FrageB13_KEINE")
        oDT.Columns.Add("FBB1_2_1")
        oDT.Columns.Add("FBB1_3_1")
        oDT.Columns.Add("FBB1_4_1")
        oDT.Columns.Add("FBB2_1")
        oDT.Columns.Add("FBB2_2_1")
        oDT.Columns.Add("FBB2_3_1")
        oDT.Columns.Add("FBB3_1_1")
        oDT.Columns.Add("FBB3_2_1")
        oDT.Columns.Add("FBB4")
        oDT.Columns.Add("FBB5")
        oDT.Columns.Add("FBB6")
        oDT.Columns.Add("FBB7")
        oDT.Columns.Add("FBB8")
        oDT.Columns.Add("FBB9")
        oDT.Columns.Add("FBB10_1")
        oDT.Columns.Add("FBB11_1")
        oDT.Columns.Add("FBB12_1")
        oDT.Columns.Add("FBB12_2")
        oDT.Columns.Add("FBB12_3")
        oDT.Columns.Add("FBB13_1")
    End Sub
    Private Shared Sub FragebogenB_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As System.Data.DataRow)
        On Error GoTo ErrorHandler

        Dim objLocalGewerbeFragebogenED As panelFragebogenED = oAntrag.objGewerbeFragebogenED

        ' FBB_1_Klasse is built only when index 0 is selected, with a leading space and
        ' parentheses. For example, text B in txtFB_FrageB1_1 gives " (Klasse B)", which appends
        ' directly to the preceding fragment.
        oRow("FBB_1_EINEKEINE") = EINEKEINE(objLocalGewerbeFragebogenED.optFB_FrageB1.SelectedIndex)
        If objLocalGewerbeFragebogenED.optFB_FrageB1.SelectedIndex = 0 Then
            oRow("FBB_1_Klasse") = " (Klasse " & objLocalGewerbeFragebogenED.txtFB_FrageB1_1.Text & ")"
        Else
            oRow("FBB_1_Klasse") = ""
        End If
        ' FB_FrageB13_KEINE is filled from option B13 before the B1 to B12 text fields, so the
        ' order of statements here does not follow question order.
        oRow("FB_FrageB13_KEINE") = KEINEbeiOptionNein(objLocalGewerbeFragebogenED.optFB_FrageB13.SelectedIndex)
        oRow("FBB1_2_1") = objLocalGewerbeFragebogenED.txtFB_FrageB1_2_1.Text
        oRow("FBB1_3_1") = objLocalGewerbeFragebogenED.txtFB_FrageB1_3_1.Text
        oRow("FBB1_4_1") = objLocalGewerbeFragebogenED.txtFB_FrageB1_4_1.Text
        oRow("FBB2_1") = objLocalGewerbeFragebogenED.txtFB_FrageB2_1.Text
        oRow("FBB2_2_1") = objLocalGewerbeFragebogenED.txtFB_FrageB2_2_1.Text
        oRow("FBB2_3_1") = objLocalGewerbeFragebogenED.txtFB_FrageB2_3_1.Text
        oRow("FBB3_1_1") = objLocalGewerbeFragebogenED.txtFB_FrageB3_1_1.Text
        oRow("FBB3_2_1") = objLocalGewerbeFragebogenED.txtFB_FrageB3_2_1.Text
        oRow("FBB4") = objLocalGewerbeFragebogenED.txtFB_FrageB4.Text
        oRow("FBB5") = objLocalGewerbeFragebogenED.txtFB_FrageB5.Text
        oRow("FBB6") = objLocalGewerbeFragebogenED.txtFB_FrageB6.Text
        oRow("FBB7") = objLocalGewerbeFragebogenED.txtFB_FrageB7.Text
        oRow("FBB8") = objLocalGewerbeFragebogenED.txtFB_FrageB8.Text
        oRow("FBB9") = objLocalGewerbeFragebogenED.txtFB_FrageB9.Text
        oRow("FBB10_1") = objLocalGewerbeFragebogenED.txtFB_FrageB10_1.Text
        oRow("FBB11_1") = objLocalGewerbeFragebogenED.txtFB_FrageB11_1.Text
        oRow("FBB12_1") = objLocalGewerbeFragebogenED.txtFB_FrageB12_1.Text
        oRow("FBB12_2") = objLocalGewerbeFragebogenED.txtFB_FrageB12_2.Text
        oRow("FBB12_3") = objLocalGewerbeFragebogenED.txtFB_FrageB12_3.Text
        ' The B13 detail text is copied regardless of the B13 option, so the template must handle
        ' an empty or ignored entry.
        oRow("FBB13_1") = objLocalGewerbeFragebogenED.txtFB_FrageB13_1.Text
        objLocalGewerbeFragebogenED = Nothing
        Exit Sub
ErrorHandler:
        MsgBox("FragebogenB_InsertFields: " & vbNewLine & _
            "(" & Err.Number & ") " & Err.Description, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    'Fragebogen Sicherungsklassen
    '------------------------------------------------------------------------------------------------
    Private Shared Sub FragebogenSK_AddCol(ByRef oDT As System.Data.DataTable)
        ' Security-class columns come in groups, each with a header column followed by numbered
        ' triples of count, location and class. Doors have 12 triples (SK1_1 to SK1_12). The later
        ' groups have 7, 5, 2, 2, 5 and 1 triples. Template field names must match these exactly.
        oDT.Columns.Add("SK_Tueren")
        oDT.Columns.Add("SK1_1_Anz")
        oDT.Columns.Add("SK1_1_Lage")
        oDT.Columns.Add("SK1_1_SK")
        oDT.Columns.Add("SK1_2_Anz")
        oDT.Columns.Add("SK1_2_Lage")
        oDT.Columns.Add("SK1_2_SK")
        oDT.Columns.Add("SK1_3_Anz")
        oDT.Columns.Add("SK1_3_Lage")
        oDT.Columns.Add("SK1_3_SK")
        oDT.Columns.Add("SK1_4_Anz")
        oDT.Columns.Add("SK1_4_Lage")
        oDT.Columns.Add("SK1_4_SK")
        oDT.Columns.Add("SK1_5_Anz")
        oDT.Columns.Add("SK1_5_Lage")
        oDT.Columns.Add("SK1_5_SK")
        oDT.Columns.Add("SK1_6_Anz")
        oDT.Columns.Add("SK1_6_Lage")
        oDT.Columns.Add("SK1_6_SK")
        oDT.Columns.Add("SK1_7_Anz")
        oDT.Columns.Add("SK1_7_Lage")
        oDT.Columns.Add("SK1_7_SK")
        oDT.Columns.Add("SK1_8_Anz")
        oDT.Columns.Add("SK1_8_Lage")
        oDT.Columns.Add("SK1_8_SK")
        oDT.Columns.Add("SK1_9_Anz")
        oDT.Columns.Add("SK1_9_Lage")
        oDT.Columns.Add("SK1_9_SK")
        oDT.Columns.Add("SK1_10_Anz")
        oDT.Columns.Add("SK1_10_Lage")
        oDT.Columns.Add("SK1_10_SK")
        oDT.Columns.Add("SK1_11_Anz")
        oDT.Columns.Add("SK1_11_Lage")
        oDT.Columns.Add("SK1_11_SK")
        oDT.Columns.Add("SK1_12_Anz")
        oDT.Columns.Add("SK1_12_Lage")
        oDT.Columns.Add("SK1_12_SK")

        ' The gate group SK2 has triples 1 to 7.
        oDT.Columns.Add("SK_Tore")
        oDT.Columns.Add("SK2_1_Anz")
        oDT.Columns.Add("SK2_1_Lage")
        oDT.Columns.Add("SK2_1_SK")
        oDT.Columns.Add("SK2_2_Anz")
        oDT.Columns.Add("SK2_2_Lage")
        oDT.Columns.Add("SK2_2_SK")
        oDT.Columns.Add("SK2_3_Anz")
        oDT.Columns.Add("SK2_3_Lage")
        oDT.Columns.Add("SK2_3_SK")
        oDT.Columns.Add("SK2_4_Anz")
        oDT.Columns.Add("SK2_4_Lage")
        oDT.Columns.Add("SK2_4_SK")
        oDT.Columns.Add("SK2_5_Anz")
        oDT.Columns.Add("SK2_5_Lage")
        oDT.Columns.Add("SK2_5_SK")
        oDT.Columns.Add("SK2_6_Anz")
        oDT.Columns.Add("SK2_6_Lage")
        oDT.Columns.Add("SK2_6_SK")
        oDT.Columns.Add("SK2_7_Anz")
        oDT.Columns.Add("SK2_7_Lage")
        oDT.Columns.Add("SK2_7_SK")

        ' Group SK3 under header SK_Schauf has triples 1 to 5.
        oDT.Columns.Add("SK_Schauf")
        oDT.Columns.Add("SK3_1_Anz")
        oDT.Columns.Add("SK3_1_Lage")
        oDT.Columns.Add("SK3_1_SK")
        oDT.Columns.Add("SK3_2_Anz")
        oDT.Columns.Add("SK3_2_Lage")
        oDT.Columns.Add("SK3_2_SK")
        oDT.Columns.Add("SK3_3_Anz")
        oDT.Columns.Add("SK3_3_Lage")
        oDT.Columns.Add("SK3_3_SK")
        oDT.Columns.Add("SK3_4_Anz")
        oDT.Columns.Add("SK3_4_Lage")
        oDT.Columns.Add("SK3_4_SK")
        oDT.Columns.Add("SK3_5_Anz")
        oDT.Columns.Add("SK3_5_Lage")
        oDT.Columns.Add("SK3_5_SK")

        ' Groups SK4 (SK_Keller) and SK5 (SK_Dach) each have two triples.
        oDT.Columns.Add("SK_Keller")
        oDT.Columns.Add("SK4_1_Anz")
        oDT.Columns.Add("SK4_1_Lage")
        oDT.Columns.Add("SK4_1_SK")
        oDT.Columns.Add("SK4_2_Anz")
        oDT.Columns.Add("SK4_2_Lage")
        oDT.Columns.Add("SK4_2_SK")

        oDT.Columns.Add("SK_Dach")
        oDT.Columns.Add("SK5_1_Anz")
        oDT.Columns.Add("SK5_1_Lage")
        oDT.Columns.Add("SK5_1_SK")
        oDT.Columns.Add("SK5_2_Anz")
        oDT.Columns.Add("SK5_2_Lage")
        oDT.Columns.Add("SK5_2_SK")

        ' Group SK6 (SK_Andere) has five triples.
        oDT.Columns.Add("SK_Andere")
        oDT.Columns.Add("SK6_1_Anz")
        oDT.Columns.Add("SK6_1_Lage")
        oDT.Columns.Add("SK6_1_SK")
        oDT.Columns.Add("SK6_2_Anz")
        oDT.Columns.Add("SK6_2_Lage")
        oDT.Columns.Add("SK6_2_SK")
        oDT.Columns.Add("SK6_3_Anz")
        oDT.Columns.Add("SK6_3_Lage")
        oDT.Columns.Add("SK6_3_SK")
        oDT.Columns.Add("SK6_4_Anz")
        oDT.Columns.Add("SK6_4_Lage")
        oDT.Columns.Add("SK6_4_SK")
        oDT.Columns.Add("SK6_5_Anz")
        oDT.Columns.Add("SK6_5_Lage")
        oDT.Columns.Add("SK6_5_SK")

        ' Group SK7 under SK_Kuppel has a single triple.
        oDT.Columns.Add("SK_Kuppel")
        oDT.Columns.Add("SK7_1_Anz")
        oDT.Columns.Add("SK7_1_Lage")
        oDT.Columns.Add("SK7_1_SK")
    End Sub

End Class
