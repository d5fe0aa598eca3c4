' Builds the variable parts of a printed document from the state of a frmAntragLWFeuer form. The
' DelSelections methods read checkboxes, amounts, option-group indexes and questionnaire flags,
' and call RemoveSelection with a section name for each block that does not apply to the current
' risk. GetPDTexte and Entschaedigungsgrenzen turn grid rows into tab-separated text lines. The
' AddCol methods define named string columns that Dokument_InsertFields then fills, so the columns
' must exist before a row is written. Most methods trap errors with a message box and Resume Next,
' so a failing step is reported and the remaining steps still run.
Partial Public Class clsRTFAusgabeLandwirtschaft

    ''' <summary>
    ''' Prunes questionnaire B. If the ED branch is absent, not calculated, not required or not
    ''' filled in, the whole block and its title go to RemoveSelection. Otherwise the method keeps
    ''' only the variant that fits Sicherungsklasse and VSU, and then one answer text per question.
    ''' </summary>
    Private Sub DelSelectionsFragebogenB(ByRef oAntrag As frmAntragLWFeuer)
        ' On an error the handler shows a message, and Resume Next continues with the statement
        ' after the one that failed, so later removals still happen.
        On Error GoTo errHandler
        With oAntrag
            'Fragebogen B, Sicherheitstechnische Fragen, Einbruchdiebstahlgefahr
            If Not (.panelSparteLandwirtschaftEDLWST.Hat_ED And .chkCalc_EDLWST.Checked And .FragebogenErforderlich_ED And .objGewerbeFragebogenED.Ausgefuellt) Then
                RemoveSelection("FragebogenB")
                RemoveSelection("Titel_FragebogenB")
            Else
                ' SK1 text stays only for class 1 with VSU below 1,000,000. For example, class 1
                ' at 900,000 keeps it, while class 1 at 1,000,000 removes it.
                If Not ((.objGewerbeFragebogenED.Sicherungsklasse = 1) And .objGewerbeFragebogenED.VSU < 1000000) Then
                    RemoveSelection("FragebogenB_SK1")
                End If
                ' SK2 text stays for class 2 below 250,000 or for class 1 from 1,000,000 upward. A
                ' class-1 risk of 1,000,000 therefore gets the SK2 text instead of SK1.
                If Not ((.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU < 250000) Or (.objGewerbeFragebogenED.Sicherungsklasse = 1 And .objGewerbeFragebogenED.VSU >= 1000000)) Then
                    RemoveSelection("FragebogenB_SK2")
                End If
                ' SK3 text stays for class 3 at any sum, or for class 2 from 250,000 upward. For
                ' example, class 2 at 300,000 keeps SK3 and drops SK2.
                If Not (.objGewerbeFragebogenED.Sicherungsklasse = 3 Or (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU >= 250000)) Then
                    RemoveSelection("FragebogenB_SK3")
                End If
                ' The condition repeats the SK2 and SK3 tests. SK23 is removed only when neither
                ' of them holds, so it survives whenever SK2 or SK3 survives; for class 1 below
                ' 1,000,000 both tests fail and SK23 goes.
                If Not ((.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU < 250000) Or (.objGewerbeFragebogenED.Sicherungsklasse = 1 And .objGewerbeFragebogenED.VSU >= 1000000)) _
                                                                                                                                And Not ((.objGewerbeFragebogenED.Sicherungsklasse = 3 Or (.objGewerbeFragebogenED.Sicherungsklasse = 2 And .objGewerbeFragebogenED.VSU >= 250000))) Then
                    RemoveSelection("FragebogenB_SK23")
                End If
                ' The EMA part of SK1 depends only on whether the pgFragenB page is enabled, not
                ' on class or sum.
                If Not .pgFragenB.PageEnabled Then
                    RemoveSelection("FragebogenB_SK1_EMA")
                End If
                ' For B1, index 1 removes only EMAJa and leaves the follow-up texts untouched. Any
                ' other index keeps EMAJa and reduces each of B1_2 to B1_4 to exactly one of its
                ' JA/NEIN texts.
                If .objGewerbeFragebogenED.optFB_FrageB1.SelectedIndex = 1 Then
                    RemoveSelection("EMAJa")
                Else
                    ' In each JA/NEIN pair, index 1 removes the JA text and any other index
                    ' removes the NEIN text, so exactly one of the two remains.
                    If .objGewerbeFragebogenED.optFB_FrageB1_2.SelectedIndex = 1 Then
                        RemoveSelection("EMAAttestJA_1")
                    Else
                        RemoveSelection("EMAAttestNEIN_1")
                    End If

                    If .objGewerbeFragebogenED.optFB_FrageB1_3.SelectedIndex = 1 Then
                        RemoveSelection("InterventionsAttestJA_1")
                    Else
                        RemoveSelection("InterventionsAttestNEIN_1")
                    End If

                    If .objGewerbeFragebogenED.optFB_FrageB1_4.SelectedIndex = 1 Then
                        RemoveSelection("BeschreibungJA_1")
                    Else
                        RemoveSelection("BeschreibungNEIN_1")
                    End If
                End If

                ' B2 mirrors B1, except that a non-1 answer also removes BewachungNEIN_1 before
                ' resolving the contract and description pairs.
                If .objGewerbeFragebogenED.optFB_FrageB2.SelectedIndex = 1 Then
                    RemoveSelection("BewachungJA_1")
                Else
                    RemoveSelection("BewachungNEIN_1")
                    If .objGewerbeFragebogenED.optFB_FrageB2_2.SelectedIndex = 1 Then
                        RemoveSelection("BewachungsvertragJA_1")
                    Else
                        RemoveSelection("BewachungsvertragNEIN_1")
                    End If

                    If .objGewerbeFragebogenED.optFB_FrageB2_3.SelectedIndex = 1 Then
                        RemoveSelection("BewachungsbeschreibungJA_1")
                    Else
                        RemoveSelection("BewachungsbeschreibungNEIN_1")
                    End If
                End If

                ' B3 follows the same pattern as B2 for the value container, with its security
                ' grade and description as follow-up pairs.
                If .objGewerbeFragebogenED.optFB_FrageB3.SelectedIndex = 1 Then
                    RemoveSelection("WertbehaeltnisJA_1")
                Else
                    RemoveSelection("WertbehaeltnisNEIN_1")
                    If .objGewerbeFragebogenED.optFB_FrageB3_1.SelectedIndex = 1 Then
                        RemoveSelection("SicherheitsgradJA_1")
                    Else
                        RemoveSelection("SicherheitsgradNEIN_1")
                    End If
                    If .objGewerbeFragebogenED.optFB_FrageB3_2.SelectedIndex = 1 Then
                        RemoveSelection("WertbehaeltnisBeschreibungJA_1")
                    Else
                        RemoveSelection("WertbehaeltnisBeschreibungNEIN_1")
                    End If
                End If

                ' B11 and B13 have no JA/NEIN pair: index 1 removes the block, and any other
                ' answer keeps it.
                If .objGewerbeFragebogenED.optFB_FrageB11.SelectedIndex = 1 Then
                    RemoveSelection("FragebogenB_Vereinbarung")
                End If

                If .objGewerbeFragebogenED.optFB_FrageB13.SelectedIndex = 1 Then
                    RemoveSelection("FragebogenB_Aussentreppe")
                End If
            End If
        End With
        ' Exit Sub stops normal flow before the handler label, so the message box appears only
        ' after an error.
        Exit Sub
errHandler:
        MsgBox(String.Format("DelSelectionsFragebogenB: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Prunes questionnaire C. It is kept only when the elementar questionnaire is required and
    ''' filled in, option 3 elementar is checked, ST is present, EDLWST is calculated, and at least
    ''' one of the two general elementar questions has index 0.
    ''' </summary>
    Private Sub DelSelectionsFragebogenC(ByRef oAntrag As frmAntragLWFeuer)
        On Error GoTo errHandler
        With oAntrag
            'Fragebogen C, Gewerbe
            If Not (.FragebogenErforderlich_Elementar And .objGewerbeFragebogenElem.Ausgefuellt And .panelSparteLandwirtschaftEDLWST.chkCalc_Opt3_Elementar.Checked And .panelSparteLandwirtschaftEDLWST.Hat_ST And .chkCalc_EDLWST.Checked And (.objAllgemeineFragen.optFB_Elementar1.SelectedIndex = 0 Or .objAllgemeineFragen.optFB_Elementar2.SelectedIndex = 0)) Then
                RemoveSelection("FragebogenC")
                RemoveSelection("Titel_FragebogenC")
            Else
                ' This repeats the filled-in test from the outer condition. Its else branch
                ' removes the same two blocks as the outer one.
                If .objGewerbeFragebogenElem.Ausgefuellt Then
                    ' For each listed question, index 1 removes its detail block and any other
                    ' answer keeps it. Questions not listed here keep their blocks unchanged.
                    If .objGewerbeFragebogenElem.optFB_FrageC1.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage1_Detail")
                    End If
                    If .objGewerbeFragebogenElem.optFB_FrageC4.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage4_Detail")
                    End If
                    If .objGewerbeFragebogenElem.optFB_FrageC6.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage6_Detail")
                    End If
                    If .objGewerbeFragebogenElem.optFB_FrageC8.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage8_Detail")
                    End If
                    If .objGewerbeFragebogenElem.optFB_FrageC9.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage9_Detail")
                    End If
                    If .objGewerbeFragebogenElem.optFB_FrageC10.SelectedIndex = 1 Then
                        RemoveSelection("FragebogenC_Frage10_Detail")
                    End If
                Else
                    RemoveSelection("FragebogenC")
                    RemoveSelection("Titel_FragebogenC")
                End If
            End If
        End With
        Exit Sub
errHandler:
        MsgBox(String.Format("DelSelectionsFragebogenC: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Does not check whether the gastronomy questionnaire is required. It only looks at four
    ''' answers and removes a block for each one whose index is 1.
    ''' </summary>
    Private Sub DelSelectionsFragebogenGaststätten(ByRef oAntrag As frmAntragLWFeuer)
        'Fragebogen Gaststättengewerbe
        On Error GoTo errHandler
        With oAntrag.objGewerbeFragebogenGaststaetten
            If (.optFB_Saisonbetrieb.SelectedIndex = 1) Then
                RemoveSelection("GS_Saisonbetrieb")
            End If
            If (.optFB_Veranstaltungen.SelectedIndex = 1) Then
                RemoveSelection("GS_Veranstaltungen")
            End If
            If (.optFB_Unterverpachtet.SelectedIndex = 1) Then
                RemoveSelection("GS_Pacht")
            End If
            If (.optFB_Vorbetriebe.SelectedIndex = 1) Then
                RemoveSelection("GS_Vorbetrieb")
            End If
        End With
        Exit Sub
errHandler:
        MsgBox(String.Format("DelSelectionsFragebogenGaststätten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Handles blocks outside the questionnaires: other sums insured, special inclusions, BU
    ''' calculation, terror surcharge, EMA requirement texts and the attachment list.
    ''' </summary>
    Private Sub DelSelectionsFragebogenSonstige(ByRef oAntrag As frmAntragLWFeuer)
        On Error GoTo errHandler
        ' The adjustment block stays only when ApplicationLevel is 1.
        If ApplicationLevel <> 1 Then
            RemoveSelection("AnpassungGrundbeitragssätze")
        End If

        With oAntrag
            ' This block is always removed, like Terror and the two _FE inclusion blocks further
            ' down.
            RemoveSelection("AbweichendeBetriebsart")
            ' If both fields are empty, only the whole SonstigeVSU block is removed and the
            ' inclusion blocks below are not processed here. Otherwise each empty line is removed
            ' on its own.
            If .objAllgemeineFragen.txtSonstVSU1.Text = "" And .objAllgemeineFragen.txtSonstVSU2.Text = "" Then
                RemoveSelection("SonstigeVSU")
            Else
                If .objAllgemeineFragen.txtSonstVSU1.Text = "" Then
                    RemoveSelection("SonstigeVSU1")
                End If
                If .objAllgemeineFragen.txtSonstVSU2.Text = "" Then
                    RemoveSelection("SonstigeVSU2")
                End If

                With oAntrag.panelSparteLandwirtschaftEDLWST
                    RemoveSelection("BesEinschluesse_5_FE")
                    ' Each line branch keeps its inclusion 5 or 6 block only if its matching 345
                    ' or 346 checkbox is checked.
                    If Not .chkCalc345_ED.Checked Then RemoveSelection("BesEinschluesse_5_ED")
                    If Not .chkCalc345_LW.Checked Then RemoveSelection("BesEinschluesse_5_LW")
                    If Not .chkCalc345_ST.Checked Then RemoveSelection("BesEinschluesse_5_ST")
                    RemoveSelection("BesEinschluesse_6_FE")
                    If Not .chkCalc346_ED.Checked Then RemoveSelection("BesEinschluesse_6_ED")
                    If Not .chkCalc346_LW.Checked Then RemoveSelection("BesEinschluesse_6_LW")
                    If Not .chkCalc346_ST.Checked Then RemoveSelection("BesEinschluesse_6_ST")
                End With
            End If
        End With

        With oAntrag.panelSparteLandwirtschaftEDLWST
            ' The BU calculation stays if at least one of the three BU checkboxes is checked.
            If Not (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                RemoveSelection("BeitragsberechnungBU")
            End If
        End With

        With oAntrag
            'Terrorzuschlag ja nein
            RemoveSelection("Terror")
            ' The terror blocks are removed only when the amount is exactly 0, so any nonzero
            ' value, even a negative one, keeps them.
            If .curRechenweg3_NB_FE_WeTerror.DecimalValue = 0 Then
                RemoveSelection("Terror_Beitragsberechnung")
            End If
            If .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue = 0 Then
                RemoveSelection("TerrorBU_Beitragsberechnung")
            End If

            'EMA-Anforderungen Standard und Alternativanforderungen
            If (oAntrag.SK = 1 And ((Not (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1) And oAntrag.panelSparteLandwirtschaftFE.VSU < 1000000)) _
                                                    Or (oAntrag.SK = 2 And Not ((oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1) Or oAntrag.panelSparteLandwirtschaftFE.VSU > 250000))) Then
                ' The alternative requirement is removed for class 1 when Bauweise is not index 1
                ' and the FE sum is below 1,000,000. It is also removed for class 2 when Bauweise
                ' is not index 1 and the sum is at most 250,000. Otherwise the minimum requirement
                ' is removed, so exactly one remains. For example, class 2 at 250,000 keeps the
                ' minimum text, and at 250,001 it keeps the alternative text.
                RemoveSelection("EDAlternativanforderung")
            Else
                RemoveSelection("EDMindestanforderung")
            End If

            ' Because And binds tighter than Or, EDEMA is removed if the ED questionnaire is not
            ' required. It is also removed if B1_1 is not index 3 and no class trigger applies.
            ' The triggers are class 3 with Bauweise 1 or more than 100,000 and B1_1 not 2; class
            ' 2 above 250,000 with B1_1 not 1 or 2; and class 1 at 1,000,000 or more with B1_1 not
            ' 1 or 2. Class 2 at 300,000 with index 0 therefore keeps it.
            If .FragebogenErforderlich_ED = False Or _
                                Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 3) And (Not (.SK = 3 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .panelSparteLandwirtschaftFE.VSU > 100000) And Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2))) And _
                                                                (Not (.SK = 2 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .panelSparteLandwirtschaftFE.VSU > 250000) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2)) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1)))) And _
                                                                (Not (.SK = 1 And (.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or .panelSparteLandwirtschaftFE.VSU >= 1000000) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2) And (Not (.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1))))) Then
                RemoveSelection("EDEMA")
            End If

            'Anlagen
            If Not .FragebogenNotwendig And Not .FragebogenErforderlich_Gaststaetten Then
                ' The attachment section stays if either FragebogenNotwendig or the gastronomy
                ' flag is set. Each attachment below is then pruned by its own flag.
                RemoveSelection("Anlagen")
            End If
            If Not .FragebogenErforderlich_FE Then
                RemoveSelection("AnlageFB_A")
            End If
            If Not .FragebogenErforderlich_ED Then
                RemoveSelection("AnlageFB_B")
            End If
            If Not .FragebogenErforderlich_Elementar Then
                RemoveSelection("AnlageFB_C")
            End If
            If Not .FragebogenErforderlich_Gaststaetten Then
                RemoveSelection("AnlageFB_Gaststaetten")
            End If

            If Not .FragebogenErforderlich_ED Then
                ' The site plan follows the ED flag, just like attachment B.
                RemoveSelection("AnlageFB_Lageplan")
            End If

            If Not (.SK = 2 Or (.SK = 1 And .panelSparteLandwirtschaftEDLWST.VSU.VSU >= 1000000)) _
                        Or Not .chkCalc_EDLWST.Checked Or
                        Not .panelSparteLandwirtschaftEDLWST.Hat_ED Then

                ' AnlageSK2 stays for class 2, or for class 1 with an EDLWST sum of at least
                ' 1,000,000. In both cases EDLWST must also be calculated and ED present.
                RemoveSelection("AnlageSK2")
            End If

            If (Not .SK = 3) Or Not .chkCalc_EDLWST.Checked Or Not .panelSparteLandwirtschaftEDLWST.Hat_ED Then
                ' AnlageSK3 stays only for class 3, with EDLWST calculated and ED present.
                RemoveSelection("AnlageSK3")
            End If
        End With
        Exit Sub
errHandler:
        MsgBox(String.Format("DelSelectionsSelbstbehalte: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Turns each grid row into the line tab, Ziffer, tab, Klartext, tab, amount, CRLF. Rows whose
    ''' cErhoehung is DBNull, or blank after trimming, are skipped. The euro sign is replaced before
    ''' trimming, so "500 €" becomes "500 EUR".
    ''' </summary>
    Private Shared Function GetPDTexte(ByRef oGrid As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Dim strResult As String = ""
        Dim s As Short
        Dim strZiffer As String
        Dim strText As String
        Dim strSummew As String
        Try
            For s = 0 To oGrid.RowCount - 1
                'Zeileninhalte aufbauen
                strZiffer = oGrid.GetRowCellValue(s, "cZiffer")
                strText = oGrid.GetRowCellValue(s, "cKlartext")
                strSummew = ""
                If Not IsDBNull(oGrid.GetRowCellValue(s, "cErhoehung")) Then
                    strSummew = oGrid.GetRowCellValue(s, "cErhoehung")
                    strSummew = Replace(strSummew, "€", "EUR")
                    strSummew = Trim(strSummew)
                    If strSummew <> "" Then
                        strResult = strResult & vbTab & strZiffer & vbTab & strText & vbTab & strSummew & vbCrLf
                    End If
                End If
            Next
        Catch ex As Exception
            ' An exception ends the loop and is only printed to the debug output. The lines
            ' collected so far are still returned.
            Debug.Print(ex.Message)
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' Builds one section per line of business and its BU variant, in the fixed order ED, ED-BU,
    ''' LW, LW-BU, ST, ST-BU. A section is added only if its EE amount is above 0, EDLWST is
    ''' calculated, the branch is present and, for BU, its BU box is checked. If no section
    ''' qualifies, the result is an empty string.
    ''' </summary>
    Private Shared Function Entschaedigungsgrenzen(ByRef oAntrag As frmAntragLWFeuer) As String
        ' Errors are skipped silently here, without the message box the other methods show.
        On Error Resume Next
        Dim strSummew As String = ""

        With oAntrag
            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_ED.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_ED Then
                ' {0} carries the accumulated text forward, so each heading is appended and then
                ' followed by its grid lines.
                strSummew = String.Format("{0}in der Einbruchdiebstahlversicherung{1}Erhöhung um{2}", _
                                                                            strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_ED)
            End If

            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_BU_ED.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_ED And .panelSparteLandwirtschaftEDLWST.chkGG_BU_ED.Checked Then
                strSummew = String.Format("{0}in der Einbruchdiebstahl-Betriebsunterbrechungsversicherung{1}Erhöhung um{2}", _
                                                                           strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_ED_BU)
            End If

            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_LW.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_LW Then
                strSummew = String.Format("{0}in der Leitungswasserversicherung{1}Erhöhung um{2}", _
                                                                       strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_LW)
            End If

            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_BU_LW.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_LW And .panelSparteLandwirtschaftEDLWST.chkGG_BU_LW.Checked Then
                strSummew = String.Format("{0}in der Leitungswasser-Betriebsunterbrechungsversicherung{1}Erhöhung um{2}", _
                                                                          strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_LW_BU)
            End If

            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_ST.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_ST Then
                strSummew = String.Format("{0}in der Sturmversicherung{1}Erhöhung um{2}", _
                                                                     strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_ST)
            End If

            If .panelSparteLandwirtschaftEDLWST.curCalc_EE_BU_ST.DecimalValue > 0 And .chkCalc_EDLWST.Checked And .panelSparteLandwirtschaftEDLWST.Hat_ST And .panelSparteLandwirtschaftEDLWST.chkGG_BU_ST.Checked Then
                strSummew = String.Format("{0}in der Sturm-Betriebsunterbrechungsversicherung{1}Erhöhung um{2}", _
                                                                        strSummew, vbTab, vbCrLf)
                strSummew &= GetPDTexte(.objGridViewPD_ST_BU)
            End If
        End With

        Return strSummew
    End Function

    ''' <summary>
    ''' Columns.Add with only a name creates string columns. Dokument_InsertFields writes to these
    ''' names, so this must run first on the same table.
    ''' </summary>
    Private Shared Sub Dokument_AddCol(ByRef oDT As DataTable)
        'Spalten zur Datatable hinzufügen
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

    Private Shared Sub Dokument_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo errHandler
        With oAntrag

            If FremdLogo Then
                oRow("Footer_Left") = ""
                ' Footer_Left is empty in both branches. Only Footer_Right depends on FremdLogo.
                oRow("Footer_Right") = "Ein Unternehmen der "
            Else
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der Rentador Gruppe"
            End If

            'Version
            If ApplicationLevel = 1 Then
                ' The assembly version gets a suffix for levels 1 to 3. Any other level leaves the
                ' Version cell unset.
                oRow("Version") = My.Application.Info.Version.ToString & " gid"
            ElseIf ApplicationLevel = 2 Then
                oRow("Version") = My.Application.Info.Version.ToString & " gso"
            ElseIf ApplicationLevel = 3 Then
                oRow("Version") = My.Application.Info.Version.ToString & " vfs"
            End If

            oRow("Tarifstand") = .KonditionenStand
            oRow("Tarifierung") = .Vorgang

            oRow("Aufsichtsrat") = .Aufsichtsrat
            oRow("Vorstand1") = .Vorstand1
            oRow("Vorstand2") = .Vorstand2
            ' Today's date is written as text in day.month.year form, for example 05.03.2024.
            oRow("Datum") = Format(Today, "dd.MM.yyyy")

            ' Index 0 gives the shorter note. Any other index adds the clause about no claims in
            ' the last five years.
            If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten voraus."
            Else
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten und die Schadensfreiheit bei dem zu versichernden Risiko in den letzten 5 Jahren voraus."
            End If

        End With
        Exit Sub
errHandler:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds one string column per application field. Like Dokument_AddCol, it has to run before any
    ''' row is assigned by these names, or that assignment fails.
    ''' </summary>
    Private Shared Sub Antrag_AddCol(ByRef oDT As DataTable)
        'Spalten zur Datatable hinzufügen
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
        oDT.Columns.Add("Existenzgruender")
        oDT.Columns.Add("Betriebsartenbeschreibung")
        oDT.Columns.Add("KompetenztraegerBeitrag")
        oDT.Columns.Add("KompetenztraegerAnnahme")
        oDT.Columns.Add("RKZ")
        oDT.Columns.Add("Navigator")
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
    End Sub

End Class
