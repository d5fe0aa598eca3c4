' Copies the state of an application form (frmAntragHaft) into named columns of one DataRow, with
' one private shared method per section: the PHV risks, the premium summary, product liability,
' environmental questions and risks, coverage extensions and the full premium breakdown. Each
' method reads control texts, checkbox states passed through VereinbartNicht, list texts from the
' panels' Get… methods, and amounts from the oHaft, oUHV and oPHV calculation objects formatted
' with "#,##0.00". The methods share no state beyond the row they are given, and they do not
' depend on each other's order; the row must already contain every column they write, since a
' missing column raises an error. Every method uses On Error GoTo with a handler that shows a
' message box naming the method and then uses Resume Next, so a failing assignment is reported and
' the remaining columns are still filled.
Partial Public Class clsRTFAusgabeHaft

    ''' <summary>
    ''' Writes the flag, quantity, contribution rate and premium columns for risks 900100, 300100
    ''' and 301000 from the coverage-concept panel; the numbers are copied as the displayed control
    ''' text, not parsed.
    ''' </summary>
    Private Shared Sub Dokument_InsertPHV(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler

        With oAntrag.objHaftDeckungskonzept

            oRow("WNR900100") = VereinbartNicht(.risiko900100.chkRisiko.Checked)
            oRow("WNR900100_Anzahl") = .risiko900100.intMenge.Text
            oRow("WNR900100_BS") = .risiko900100.curBeitragssatz.Text
            oRow("WNR900100_Beitrag") = .risiko900100.curBeitrag.Text
            oRow("WNR900100_VN") = .txt900100_VN.Text

            ' One combined flag column covers both risks and counts as agreed if either checkbox
            ' is checked, while the quantity, rate and premium columns are still written
            ' separately for each risk.
            oRow("WNR300100_301000") = VereinbartNicht(.risiko300100.chkRisiko.Checked Or .risiko301000.chkRisiko.Checked)
            oRow("WNR300100_Anzahl") = .risiko300100.intMenge.Text
            oRow("WNR300100_BS") = .risiko300100.curBeitragssatz.Text
            oRow("WNR300100_Beitrag") = .risiko300100.curBeitrag.Text
            oRow("WNR301000_Anzahl") = .risiko301000.intMenge.Text
            oRow("WNR301000_BS") = .risiko301000.curBeitragssatz.Text
            oRow("WNR301000_Beitrag") = .risiko301000.curBeitrag.Text
        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertPHV: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        ' Resume Next continues with the statement after the one that failed, so several bad
        ' columns produce one message box each and all the others are still written.
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes the net annual premium of each of the three parts and their total, a title for that
    ''' total and the gross instalment amount.
    ''' </summary>
    Private Shared Sub Dokument_InsertCalc(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler

        oRow("Beitrag_Haft") = Format(oAntrag.oHaft.NettojahresBeitrag, "#,##0.00")
        oRow("Beitrag_USV") = Format(oAntrag.oUHV.NettojahresBeitrag, "#,##0.00")
        oRow("Beitrag_PHV") = Format(oAntrag.oPHV.NettojahresBeitrag, "#,##0.00")
        ' The total is summed from the unformatted values and formatted only once, so it can
        ' differ by a cent from adding up the three displayed strings; e.g. 1234.5 + 0 + 0 gives
        ' "1,234.50", with separators taken from the current culture.
        oRow("Beitrag_Jahresnetto") = Format(oAntrag.oHaft.NettojahresBeitrag + oAntrag.oUHV.NettojahresBeitrag + oAntrag.oPHV.NettojahresBeitrag, "#,##0.00")

        ' Only oHaft's minimum-premium flag picks the title, even though the total also includes
        ' UHV and PHV.
        If oAntrag.oHaft.VertragsmindestbeitragAngewendet Then
            oRow("JahresnettobeitragTitel") = "Vertragsmindestbeitrag"
        Else
            oRow("JahresnettobeitragTitel") = "Jahresnettobeitrag"
        End If

        ' Unlike the annual total above, this column takes only oHaft's Bruttozahlbeitrag.
        oRow("GesamtbeitragZW") = Format(oAntrag.oHaft.Bruttozahlbeitrag, "#,##0.00")

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertCalc: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes the product-liability texts and builds the deductible text for that panel.
    ''' </summary>
    Private Shared Sub Dokument_InsertProdHaft(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler
        Dim strSB As String

        With oAntrag.objPanelProdukthaftpflicht
            ' The two optional memos are written only when they are non-empty, so an empty memo
            ' leaves the column as it was instead of producing a dangling "und zwar: " or a blank
            ' line.
            If Not CStr(.memoProdHaft01.Text) = "" Then
                oRow("memoProdHaft01") = vbLf & "und zwar: " & .memoProdHaft01.Text
            End If

            oRow("curProdHaft03") = .curProdHaft03.Text

            If Not CStr(.memoProdHaft06.Text) = "" Then
                oRow("memoProdHaft06") = vbLf & .memoProdHaft06.Text
            End If

            oRow("curProdHaft09") = .curProdHaft09.Text
            ' memoProdHaft10 is written unconditionally, so it gets a leading line feed even when
            ' the memo is empty.
            oRow("memoProdHaft10") = vbLf & .memoProdHaft10.Text

            ' The deductible list depends on oHaft's agriculture and plus-coverage flags; the
            ' free-text agreements are appended after it only when their checkbox is set.
            strSB = .GetSBListe(oAntrag.oHaft.IstLandwirtschaft, oAntrag.oHaft.IstPlusDeckung)
            If .chkDeckungserweiterungSBSV.Checked Then
                strSB = strSB & "Sonstige Vereinbarungen zu Selbstbehalten" & vbLf & .memoDeckungserweiterungSBSV.Text & vbLf
            End If
            ' The closing CrLf is added only to non-empty text, so no deductibles gives an empty
            ' column rather than a blank line; e.g. an empty list plus memo "X" gives "Sonstige
            ' Vereinbarungen zu Selbstbehalten", LF, "X", LF, CrLf.
            If strSB <> "" Then
                strSB = strSB & vbCrLf
            End If
            oRow("ProdHaftSelbstbehalte") = strSB

        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertProdHaft: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Turns the three environmental answers into sentences and writes the environmental risk,
    ''' water and UHV module columns.
    ''' </summary>
    Private Shared Sub Dokument_InsertUmwelt(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler

        With oAntrag.objAllgemeineFragen
            ' Index 0 means yes, 1 means no and 2 asks for the answer later; any other index, such
            ' as -1 for no selection, writes nothing and leaves the column unchanged.
            Select Case .optFrage04_01.SelectedIndex
                Case 0
                    oRow("optFrage04_01") = "Neben den gemäß Deckungskonzept mitversicherten Anlagen und den nachstehend genannten Anlagen sind weitere umweltrelevante Anlagen vorhanden."
                Case 1
                    oRow("optFrage04_01") = "Neben den gemäß Deckungskonzept mitversicherten Anlagen und den nachstehend genannten Anlagen sind keine weiteren umweltrelevanten Anlagen vorhanden."
                Case 2
                    oRow("optFrage04_01") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, wenn neben den gemäß Deckungskonzept mitversicherten Anlagen und den nachstehend genannten Anlagen weitere umweltrelevante Anlagen vorhanden sind."
            End Select

            Select Case .optFrage04_02.SelectedIndex
                Case 0
                    ' The "yes" answer includes the detail text inline, and the same text is also
                    ' written to its own column below regardless of which answer was chosen.
                    oRow("optFrage04_02") = "Es sind Altlasten oder Vorschäden (Boden, Wasser oder Luft) bekannt, " & vbLf & "und zwar: " & .txtFrage04_02a.Text
                Case 1
                    oRow("optFrage04_02") = "Es sind keine Altlasten oder Vorschäden (Boden, Wasser oder Luft) bekannt."
                Case 2
                    oRow("optFrage04_02") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob Altlasten oder Vorschäden (Boden, Wasser oder Luft) bekannt sind."
            End Select

            oRow("txtFrage04_02a") = .txtFrage04_02a.Text

            Select Case .optFrage04_03.SelectedIndex
                Case 0
                    oRow("optFrage04_03") = "Es gibt oder gab auf dem Betriebsgrundstück stillgelegte Tanks oder Anlagen, von denen eine Umweltgefährdung ausgegangen ist oder ausgehen könnte, " & vbLf & "und zwar: " & .txtFrage04_03a.Text
                Case 1
                    oRow("optFrage04_03") = "Es gibt oder gab auf dem Betriebsgrundstück keine stillgelegte Tanks oder Anlagen, von denen eine Umweltgefährdung ausgegangen ist oder ausgehen könnte."
                Case 2
                    oRow("optFrage04_03") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob es auf dem Betriebsgrundstück stillgelegte Tanks oder Anlagen gibt oder gab, von denen eine Umweltgefährdung ausgegangen ist oder ausgehen könnte."
            End Select

            oRow("txtFrage04_03a") = .txtFrage04_03a.Text

        End With

        With oAntrag.objHaftDeckungskonzept

            ' IsGID selects where risk 873200 comes from: the UHV/USV panel, including its
            ' selected quantity text, or otherwise the coverage concept with a fixed "2.000 l"
            ' text.
            If oAntrag.IsGID Then
                oRow("chkRisiko873200") = VereinbartNicht(oAntrag.objUHVUSVVersicherungsumfang.chkRisiko873200.Checked)
                oRow("cmbRisiko873200") = oAntrag.objUHVUSVVersicherungsumfang.cmbRisiko873200.Text
                oRow("curRisiko873200Beitrag") = oAntrag.objUHVUSVVersicherungsumfang.curRisiko873200Beitrag.Text
            Else
                oRow("chkRisiko873200") = VereinbartNicht(.chkRisiko873200.Checked)
                oRow("cmbRisiko873200") = "2.000 l"
                oRow("curRisiko873200Beitrag") = .curBeitragRisiko873200.Text
            End If

            oRow("chkRisiko873300") = VereinbartNicht(.chkRisiko873300.Checked)
            oRow("curBeitragRisiko873300") = .curBeitragRisiko873300.Text
            oRow("UHV_Liste873300") = .GetRisiko873300Liste

            oRow("chkRisiko877000") = VereinbartNicht(.chkRisiko877000.Checked)
            oRow("curBeitragRisiko877000") = .curBeitragRisiko877000.Text
            oRow("UHV_Liste877000") = .GetRisiko877000Liste

            ' The row's 002100 columns take their values from the 021000 controls and list of the
            ' coverage concept.
            oRow("chkRisiko002100") = VereinbartNicht(.chkRisiko021000.Checked)
            oRow("curBeitragRisiko002100") = .curBeitragRisiko021000.Text
            oRow("UHV_Liste002100") = .GetRisiko021000Liste
        End With

        With oAntrag.objUHVUSVVersicherungsumfang

            oRow("UHV_Baustein1") = VereinbartNicht(.chkUHVSchaden01.Checked)
            oRow("UHV_Baustein2") = VereinbartNicht(.chkUHVSchaden02.Checked)
            ' The exclusion counts as agreed only when the checkbox is checked and an option is
            ' selected; SelectedIndex -1 means that nothing is selected.
            oRow("UHV_Altlasten") = VereinbartNicht((.chkAltlastenausschluss.Checked) And (.optAltlastenausschluss.SelectedIndex <> -1))
            ' One flag covers all four environment clauses and is set when any of them is checked.
            oRow("UHV_Klauseln") = VereinbartNicht(.chkUmweltKlausel01.Checked Or .chkUmweltKlausel02.Checked Or .chkUmweltKlausel03.Checked Or .chkUmweltKlausel04.Checked)

            oRow("chkUHVWasser01") = VereinbartNicht(.chkUHVWasser01.Checked)
            oRow("curUHVWasserBeitrag01") = .curUHVWasserBeitrag01.Text
            oRow("UHV_ListeWasser01") = .GetUHVWasser01Liste

            oRow("chkRisiko873100") = VereinbartNicht(.chkRisiko873100.Checked)
            oRow("curRisiko873100Beitrag") = .curRisiko873100Beitrag.Text
            oRow("UHV_Liste873100") = .GetRisiko873100Liste

            oRow("chkUHVSonst01") = VereinbartNicht(.chkUHVSonst01.Checked)
            oRow("curUHVSonstBeitrag01") = .curUHVSonstBeitrag01.Text
            oRow("UHV_ListeSonst01") = .GetUHVUHVSonst01

            ' Modules 04 to 06 each copy quantity, rate and premium text from their own
            ' sub-object, just as the risk blocks in Dokument_InsertPHV do.
            oRow("UHV_04_Anzahl") = .objUHVWasser04.intMenge.Text
            oRow("UHV_04_Beitragssatz") = .objUHVWasser04.curBeitragssatz.Text
            oRow("UHV_04_Beitrag") = .objUHVWasser04.curBeitrag.Text

            oRow("UHV_05_Anzahl") = .objUHVWasser05.intMenge.Text
            oRow("UHV_05_Beitragssatz") = .objUHVWasser05.curBeitragssatz.Text
            oRow("UHV_05_Beitrag") = .objUHVWasser05.curBeitrag.Text

            oRow("UHV_06_Anzahl") = .objUHVWasser06.intMenge.Text
            oRow("UHV_06_Beitragssatz") = .objUHVWasser06.curBeitragssatz.Text
            oRow("UHV_06_Beitrag") = .objUHVWasser06.curBeitrag.Text
        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertUmwelt: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes the secondary-risk and foreign-claims lists, their sum and the deductible list from
    ''' the coverage-extension panel; this GetSBListe takes no arguments and is not the
    ''' product-liability panel's method.
    ''' </summary>
    Private Shared Sub Dokument_InsertDeckungserweiterungen(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler

        With oAntrag.objPanelDeckungserweiterungen
            oRow("ListeNebenwagnisse") = .GetDeckungserw01Liste
            oRow("SummeNebenwagnisse") = .curDeckungserw01.Text
            oRow("ListeAuslandsschäden") = .GetDeckungserw02Liste

            oRow("ListeSelbstbehalte") = .GetSBListe
        End With

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertDeckungserweiterungen: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        Resume Next
    End Sub

    Private Shared Sub Dokument_InsertBeitragsberechnung(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo Err_Handler
        Dim bolHaftpflicht As Boolean
        Dim bolGewaesserschaden As Boolean
        Dim decGesamtNetto As Decimal
        Dim decGesamtDN As Decimal

        With oAntrag.oHaft
            ' A part with a gross instalment of zero gets all six columns blanked so that no
            ' amounts are printed for it; otherwise _1 adds DauernachlassBetrag back onto
            ' NettojahresBeitrag, e.g. net 900 and discount 100 give "1,000.00", "100.00" and
            ' "900.00".
            If .Bruttozahlbeitrag <> 0 Then
                oRow("Beitrag_BHV_1") = Format(.NettojahresBeitrag + .DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_BHV_DN") = Format(.DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_BHV_2") = Format(.NettojahresBeitrag, "#,##0.00")
                oRow("Beitrag_BHV_ZW") = Format(.Nettozahlbeitrag, "#,##0.00")
                oRow("Beitrag_BHV_VS") = Format(.Versicherungssteuerzahlbeitrag, "#,##0.00")
                oRow("Beitrag_BHV_Brutto") = Format(.Bruttozahlbeitrag, "#,##0.00")
            Else
                oRow("Beitrag_BHV_1") = ""
                oRow("Beitrag_BHV_DN") = ""
                oRow("Beitrag_BHV_2") = ""
                oRow("Beitrag_BHV_ZW") = ""
                oRow("Beitrag_BHV_VS") = ""
                oRow("Beitrag_BHV_Brutto") = ""
            End If

            ' The surcharge rate is shown as a whole percentage without its sign, e.g. 0.05 or
            ' -0.05 both give "5".
            oRow("Ratenzahlungszuschlag") = Format(Math.Abs(.ZahlweiseZuschlagSatz) * 100, "#,##0")
        End With

        bolHaftpflicht = CBool(oAntrag.curBruttoBeitragPrivateRisiken.DecimalValue <> 0)
        bolGewaesserschaden = oAntrag.objHaftDeckungskonzept.grpGewaesserschaden.AktivesPanel

        ' The plant lists and the question list come ready-made from the form and are copied
        ' unchanged.
        oRow("Anlagenliste") = oAntrag.ListeAllerAnlage
        oRow("AnlagenlisteKurz") = oAntrag.ListeAllerAnlageKurz
        oRow("ListeAllerFragen") = oAntrag.ListeAllerFragen

        With oAntrag.oUHV
            If .Bruttozahlbeitrag <> 0 Then
                oRow("Beitrag_UHV_1") = Format(.NettojahresBeitrag + .DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_UHV_DN") = Format(.DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_UHV_2") = Format(.NettojahresBeitrag, "#,##0.00")
                oRow("Beitrag_UHV_ZW") = Format(.Nettozahlbeitrag, "#,##0.00")
                oRow("Beitrag_UHV_VS") = Format(.Versicherungssteuerzahlbeitrag, "#,##0.00")
                oRow("Beitrag_UHV_Brutto") = Format(.Bruttozahlbeitrag, "#,##0.00")
            Else
                oRow("Beitrag_UHV_1") = ""
                oRow("Beitrag_UHV_DN") = ""
                oRow("Beitrag_UHV_2") = ""
                oRow("Beitrag_UHV_ZW") = ""
                oRow("Beitrag_UHV_VS") = ""
                oRow("Beitrag_UHV_Brutto") = ""
            End If
        End With

        With oAntrag.oPHV
            If .Bruttozahlbeitrag <> 0 Then
                oRow("Beitrag_PHV_1") = Format(.NettojahresBeitrag + .DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_PHV_DN") = Format(.DauernachlassBetrag, "#,##0.00")
                oRow("Beitrag_PHV_2") = Format(.NettojahresBeitrag, "#,##0.00")
                oRow("Beitrag_PHV_ZW") = Format(.Nettozahlbeitrag, "#,##0.00")
                oRow("Beitrag_PHV_VS") = Format(.Versicherungssteuerzahlbeitrag, "#,##0.00")
                oRow("Beitrag_PHV_Brutto") = Format(.Bruttozahlbeitrag, "#,##0.00")
            Else
                oRow("Beitrag_PHV_1") = ""
                oRow("Beitrag_PHV_DN") = ""
                oRow("Beitrag_PHV_2") = ""
                oRow("Beitrag_PHV_ZW") = ""
                oRow("Beitrag_PHV_VS") = ""
                oRow("Beitrag_PHV_Brutto") = ""
            End If
        End With

        ' The totals add all three parts whether or not their columns were blanked above; this has
        ' no effect only because a part is blanked when its gross amount is zero.
        decGesamtNetto = oAntrag.oHaft.NettojahresBeitrag + oAntrag.oUHV.NettojahresBeitrag + oAntrag.oPHV.NettojahresBeitrag
        decGesamtDN = oAntrag.oHaft.DauernachlassBetrag + oAntrag.oUHV.DauernachlassBetrag + oAntrag.oPHV.DauernachlassBetrag

        oRow("Beitrag_Summe_1") = Format(decGesamtNetto + decGesamtDN, "#,##0.00")
        oRow("Beitrag_DN") = Format(decGesamtDN, "#,##0.00")
        oRow("Beitrag_Summe_2") = Format(decGesamtNetto, "#,##0.00")
        ' The instalment, tax and gross totals are likewise summed unformatted across oHaft, oUHV
        ' and oPHV and then formatted once.
        oRow("Beitrag_ZW") = Format(oAntrag.oHaft.Nettozahlbeitrag + oAntrag.oUHV.Nettozahlbeitrag + oAntrag.oPHV.Nettozahlbeitrag, "#,##0.00")
        oRow("Beitrag_VS") = Format(oAntrag.oHaft.Versicherungssteuerzahlbeitrag + oAntrag.oUHV.Versicherungssteuerzahlbeitrag + oAntrag.oPHV.Versicherungssteuerzahlbeitrag, "#,##0.00")
        oRow("Gesamtbeitrag") = Format(oAntrag.oHaft.Bruttozahlbeitrag + oAntrag.oUHV.Bruttozahlbeitrag + oAntrag.oPHV.Bruttozahlbeitrag, "#,##0.00")

        ' Only oHaft's single-premium flag decides both labels, which then apply to totals that
        ' also include UHV and PHV.
        If oAntrag.oHaft.Einmalbeitrag Then
            oRow("NettobeitragText") = "Einmalbetrag netto"
            oRow("BeitragText") = "Einmalbetrag brutto"
        Else
            oRow("NettobeitragText") = "Jahresnettobeitrag"
            oRow("BeitragText") = "Gesamtbeitrag"
        End If

        ' The free-text agreements are copied as typed, with no prefix and no check for an empty
        ' value.
        oRow("memoVereinbarungen") = oAntrag.objAllgemeineFragen.memoVereinbarungen.Text

        Exit Sub
Err_Handler:
        MsgBox(String.Format("Dokument_InsertBeitragsberechnung: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")
        Resume Next
    End Sub

End Class
