' Fills one DataRow with the risk-section texts of a liability application. A single shared
' routine reads the tariff object oAntrag.oHaft and the form panels for coverage, general
' questions, the applicant and prior insurance or claims. It writes formatted German strings into
' named columns of the row. The caller supplies the row, and its table must already contain every
' column name used here. Any runtime error is shown in a message box and processing goes on with
' the next statement, so a row can end up only partly filled.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports gdPic = GdPicture.NET

Partial Public Class clsRTFAusgabeHaft

    ''' <summary>
    ''' Both parameters are ByRef, but only the row's columns are written and neither reference is
    ''' replaced. The columns are filled in blocks: tariff and risk description, then coverage sums
    ''' and deductible, then term, payment, dates, address and prior insurance or claims. SN_BHV,
    ''' KompetenztraegerBeitrag, Bestandsvertrag and ListeVorschäden are set only when their
    ''' condition holds; otherwise they keep whatever value the row already had.
    ''' </summary>
    Private Shared Sub Dokument_InsertRisiko(ByRef oAntrag As Tarifrechner.frmAntragHaft, ByRef oRow As DataRow)
        ' Any error, such as an unknown column name or a failing conversion, jumps to L0. Resume
        ' Next there continues after the failing statement, so the later columns are still filled.
        On Error GoTo L0

        'General
        Dim strLaufzeit As String
        Dim strZahlweise As String

        With oAntrag.oHaft
            ' The basic tariff identifiers are copied unchanged from the tariff object.
            oRow("Produkt") = .HaftTitel
            oRow("Betriebsart") = .Betriebsart
            oRow("Tarifabschnitt") = .Tarif
            oRow("Tarifposition") = .Ziffer
            oRow("Tarifbezeichnung") = .Tarifbezeichnung
            oRow("Wagnisnummer") = .WNR

            ' Both rates are multiplied by 100 for display, and a surcharge is shown after a plus
            ' sign. For example, 0.5 and 0.25 give "BHV: 50 +25", with decimal places depending on
            ' the numeric type. If both rates are zero, nothing is written.
            If .SondernachlassSatz <> 0 And .RisikozuschlagSatz <> 0 Then
                oRow("SN_BHV") = String.Format("BHV: {0} +{1}", (.SondernachlassSatz * 100), (.RisikozuschlagSatz * 100))
            ElseIf .SondernachlassSatz <> 0 Then
                oRow("SN_BHV") = String.Format("BHV: {0}", (.SondernachlassSatz * 100))
            ElseIf .RisikozuschlagSatz <> 0 Then
                oRow("SN_BHV") = String.Format("BHV: +{0}", (.RisikozuschlagSatz * 100))
            End If

            ' Only a non-empty agreement text adds the "in Absprache mit" note; an empty field
            ' leaves the column untouched.
            If oAntrag.objAllgemeineFragen.txtVereinbarung1.Text <> "" Then
                oRow("KompetenztraegerBeitrag") = "in Absprache mit " & oAntrag.objAllgemeineFragen.txtVereinbarung1.Text
            End If

            'Explizite Risikobeschreibung
            'Tarifabschnitt VII, VIII, X, XII, XIII, XIV
            If .Tarif = "VII" Or .Tarif = "VIII" Or .Tarif = "X" Or .Tarif = "XII" Or .Tarif = "XIII" Or .Tarif = "XIV" Then
                ' Tariff sections VII, VIII, X, XII, XIII and XIV get risk-description headers and
                ' labels. Every other section uses the business-type wording in the Else branch.
                oRow("RisikoHeader") = "Versichertes Risiko"
                oRow("BetriebsartHeader") = "Risikobeschreibung"
                ' Precedence: free text in memoFrage01_01 wins. Otherwise, boat risks append the
                ' second risk sum and its suffix in brackets. Otherwise, only the business type
                ' follows the tab.
                If oAntrag.objAllgemeineFragen.memoFrage01_01.Text <> "" Then
                    oRow("AbweichendeBetriesart") = "Abweichende Risikobeschreibung\vbLf" & oAntrag.objAllgemeineFragen.memoFrage01_01.Text
                ElseIf .IstMotorbootPrivat Or .IstMotorbootVerleih Or .IstSegelbootPrivat Or .IstSegelbootVerleih Then
                    oRow("AbweichendeBetriesart") = "Risikobeschreibung" & vbTab & .Betriebsart & " (" & oAntrag.objHaftVersicherungsumfang.curRisikosumme2.Text & " " & oAntrag.objHaftVersicherungsumfang.sufRisikosumme2.Text & ")"
                Else
                    oRow("AbweichendeBetriesart") = "Risikobeschreibung" & vbTab & .Betriebsart
                End If
            Else
                oRow("RisikoHeader") = "Versicherter Betrieb"
                oRow("BetriebsartHeader") = "Betriebsart"
                ' Same precedence as in the risk branch, with "Betriebsart" as the label.
                If oAntrag.objAllgemeineFragen.memoFrage01_01.Text <> "" Then
                    oRow("AbweichendeBetriesart") = String.Format("Abweichende Betriebsart{0}{1}", "\vbLf", oAntrag.objAllgemeineFragen.memoFrage01_01.Text)
                ElseIf .IstMotorbootPrivat Or .IstMotorbootVerleih Or .IstSegelbootPrivat Or .IstSegelbootVerleih Then
                    oRow("AbweichendeBetriesart") = "Betriebsart" & vbTab & .Betriebsart & " (" & oAntrag.objHaftVersicherungsumfang.curRisikosumme2.Text & " " & oAntrag.objHaftVersicherungsumfang.sufRisikosumme2.Text & ")"
                Else
                    oRow("AbweichendeBetriesart") = "Betriebsart" & vbTab & .Betriebsart
                End If
            End If
        End With

        With oAntrag.objHaftVersicherungsumfang
            'Laufzeit
            oRow("chkSaisonbetrieb") = NICHTbeiNot(.chkSaisonbetrieb.Checked)
            ' The from and to dates are copied as entered, even when the season box is unchecked.
            oRow("txtVon") = .txtVon.Text
            oRow("txtBis") = .txtBis.Text
            'gemischte oder hohe Haftpflicht Versicherungssummen
            If .cmbVersicherungssumme.Text = "Abweichende Versicherungssummen" Then
                ' Only the "Abweichende Versicherungssummen" choice builds an itemised text.
                ' strText is declared as Object but holds a string joined with &, and each sum
                ' line ends with vbNewLine.
                Dim strText As Object = ""
                ' cmbPauschal decides how the sums are grouped. "keine" lists persons, property
                ' and financial losses separately; "PS" combines persons and property; "PSV"
                ' combines all three; "SV" lists persons alone and property plus financial
                ' together. The person sum is printed in every case, optional lines only when
                ' their field is filled, and an unmatched value adds no sum line.
                Select Case .cmbPauschal.EditValue
                    Case "keine"
                        strText = strText & .curVSUPersonenschäden.Text & " EUR für Personenschäden" & vbNewLine
                        'Personenmaximierung (je Person)
                        If .curPersonenmaximierung.Text <> "" Then
                            strText = strText & .curPersonenmaximierung.Text & " EUR Begrenzung für die einzelne Person" & vbNewLine
                        End If
                        If .curVSUSachschäden.Text <> "" Then
                            strText = strText & .curVSUSachschäden.Text & " EUR für Sachschäden" & vbNewLine
                        End If
                        If .curVSUVermögensschäden.Text <> "" Then
                            strText = strText & .curVSUVermögensschäden.Text & " EUR für Vermögensschäden" & vbNewLine
                        End If
                    Case "PS"
                        strText = strText & .curVSUPersonenschäden.Text & " EUR pauschal für Personen- und Sachschäden" & vbNewLine
                        'Personenmaximierung (je Person)
                        If .curPersonenmaximierung.Text <> "" Then
                            strText = strText & .curPersonenmaximierung.Text & " EUR Begrenzung für die einzelne Person" & vbNewLine
                        End If
                        If .curVSUVermögensschäden.Text <> "" Then
                            strText = strText & .curVSUVermögensschäden.Text & " EUR für Vermögensschäden" & vbNewLine
                        End If
                    Case "PSV"
                        strText = strText & .curVSUPersonenschäden.Text & " EUR pauschal für Personen-, Sach- und Vermögensschäden" & vbNewLine
                        'Personenmaximierung (je Person)
                        If .curPersonenmaximierung.Text <> "" Then
                            strText = strText & .curPersonenmaximierung.Text & " EUR Begrenzung für die einzelne Person" & vbNewLine
                        End If
                    Case "SV"
                        strText = strText & .curVSUPersonenschäden.Text & " EUR für Personenschäden" & vbNewLine
                        'Personenmaximierung (je Person)
                        If .curPersonenmaximierung.Text <> "" Then
                            strText = strText & .curPersonenmaximierung.Text & " EUR Begrenzung für die einzelne Person" & vbNewLine
                        End If
                        If .curVSUSachschäden.Text <> "" Then
                            strText = strText & .curVSUSachschäden.Text & " EUR pauschal für Sach- und Vermögensschäden" & vbNewLine
                        End If
                End Select
                'Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres (Vertragsmaximierung)
                Select Case .intVertragsmaximierung.DecimalValue
                    ' Case 0 adds no maximisation sentence, and 1 to 4 use the German words for
                    ' single to fourfold. Any other value, such as 5, goes through the format
                    ' string and reads "5-fache".
                    Case 0
                    Case 1
                        strText = strText & "Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das Einfache dieser Versicherungssumme(n)."
                    Case 2
                        strText = strText & "Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das Zweifache dieser Versicherungssumme(n)."
                    Case 3
                        strText = strText & "Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das Dreifache dieser Versicherungssumme(n)."
                    Case 4
                        strText = strText & "Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das Vierfache dieser Versicherungssumme(n)."
                    Case Else
                        strText = strText & String.Format("Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das {0}-fache dieser Versicherungssumme(n).", .intVertragsmaximierung.DecimalValue)
                End Select
                ' The final maximisation sentence carries no trailing line break.
                oRow("Versicherungssumme") = strText
            Else
                ' For a standard sum choice, the combo text is followed by a fixed twofold
                ' maximisation sentence; intVertragsmaximierung is not read in this branch.
                oRow("Versicherungssumme") = .cmbVersicherungssumme.Text & vbLf & "Die Höchstersatzleistung für alle Versicherungsfälle eines Versicherungsjahres beträgt das Zweifache dieser Versicherungssumme(n)."
            End If
            'Selbstbehalt
            If .cmbSachschadenSB.SelectedIndex = 0 Or .cmbSachschadenSB.Text = "" Or .cmbSachschadenSB.SelectedIndex = -1 Then
                ' Index 0, empty text or no selection (-1) all mean no general deductible. Any
                ' other entry is quoted using its displayed text.
                oRow("Selbstbehalt") = "Es gilt kein genereller Selbstbehalt an jedem Sachschaden vereinbart."
            Else
                oRow("Selbstbehalt") = String.Format("Es gilt ein genereller Selbstbehalt an jedem Sachschaden in Höhe von {0} vereinbart.", .cmbSachschadenSB.Text)
            End If
            'Deckungserweiterung "Mitversicherung von Filialen"
            'Mit (vereinbart)/Ohne (nicht vereinbart)
            oRow("chkMitversicherungFilialen") = KEINEbeiNot(.chkMitversicherungFilialen.Checked)
        End With

        With oAntrag.objAllgemeineFragen
            'Tarifabhängige Risikotexte
            'Vertragsdauer
            Select Case .optVertragsdauer.SelectedIndex
                ' Index 0, 1 and 2 map to one year, three years or the entered start and end
                ' dates. Anything else gives "keine Angabe", so strLaufzeit is always assigned.
                Case 0
                    strLaufzeit = "1 Jahr"
                Case 1
                    strLaufzeit = "3 Jahre"
                Case 2
                    strLaufzeit = String.Format("individuelle Vereinbarung von {0} bis {1}", .dtmVertragsbeginn.Text, .dtmVertragsende.Text)
                Case Else
                    strLaufzeit = "keine Angabe"
            End Select

            ' Special tariffs replace the term text completely, checked in this order: tariff XII
            ' with a position starting "2", tariff VIII with a position starting "1", then risk
            ' number 465801. These format strings have no placeholder, so the chosen term is not
            ' carried over. An empty Ziffer makes Substring throw, which the handler reports.
            If oAntrag.oHaft.Tarif = "XII" And oAntrag.oHaft.Ziffer.Substring(0, 1) = "2" Then
                strLaufzeit = String.Format("Dauer der Veranstaltung", strLaufzeit)
            ElseIf oAntrag.oHaft.Tarif = "VIII" And oAntrag.oHaft.Ziffer.Substring(0, 1) = "1" Then
                strLaufzeit = String.Format("Die Versicherung erlischt mit Beendigung der Bauarbeiten, spätestens zwei Jahre nach Versicherungsbeginn, sofern Sie nicht schriftlich eine Verlängerung beantragen.", strLaufzeit)
            ElseIf oAntrag.oHaft.WNR = "465801" Then
                strLaufzeit = String.Format("Der Vertrag endet spätestens 2 Jahre nach Versicherungsbeginn, ohne dass es einer Kündigung bedarf.", strLaufzeit)
            End If
            oRow("Laufzeit") = strLaufzeit

            'Zahlweise
            strZahlweise = ""
            ' Index 0 of optEinzugsermaechtigung marks a direct-debit mandate and selects the SEPA
            ' wording for each interval.
            If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                'Einzugsermächtigung angehakt:
                'Jährlich, halbjährlich, vierteljährlich, monatlich
                Select Case .optZahlweise.SelectedIndex
                    Case 0
                        strZahlweise = "jährlich (per SEPA - Lastschriftmandat)"
                    Case 1
                        strZahlweise = "halbjährlich (per SEPA - Lastschriftmandat)"
                    Case 2
                        strZahlweise = "vierteljährlich (per SEPA - Lastschriftmandat)"
                    Case 3
                        strZahlweise = "monatlich (per SEPA - Lastschriftmandat)"
                    Case Else
                        strZahlweise = "keine Angabe"
                End Select
            Else
                'keine Einzugsermächtigung
                'jährlich, halbjährlich, vierteljährlich, monatlich
                Select Case .optZahlweise.SelectedIndex
                    Case 0
                        strZahlweise = "jährlich"
                    Case 1
                        strZahlweise = "halbjährlich"
                    Case 2
                        strZahlweise = "vierteljährlich"
                    Case 3
                        ' Without a mandate, monthly is still printed but marked as possible only
                        ' with a SEPA direct debit.
                        strZahlweise = "monatlich (nur bei SEPA - Lastschriftmandat möglich)"
                    Case Else
                        strZahlweise = "keine Angabe"
                End Select
            End If
            'Zahlungsweise bei Einmalbetrag
            If oAntrag.oHaft.Einmalbeitrag Then
                ' A single premium overrides the interval chosen above, keeping only the mandate
                ' distinction.
                If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                    strZahlweise = "Einmalbetrag (per SEPA - Lastschriftmandat)"
                Else
                    strZahlweise = "Einmalbetrag"
                End If
            'Zahlungsweise bei Jagdhaftpflicht
            ElseIf oAntrag.oHaft.WNR = "860200" Then
                ' For risk number 860200, payment is always annual. optJagdBestätigung index 0
                ' gives a one-year confirmation; any other index gives three years.
                If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                    If oAntrag.objAllgemeineFragen.optJagdBestätigung.SelectedIndex = 0 Then
                        'Laufzeit_1 jährl. ;Versicherungsbestätigung 1 Jahr
                        strZahlweise = "jährlich (mit einer Versicherungsbestätigung für ein Jahr - per SEPA - Lastschriftmandat)"
                    Else
                        'Laufzeit_1 jährl. Versicherungsbestätigung 3 Jahr
                        strZahlweise = "jährlich (mit einer Versicherungsbestätigung für drei Jahre - per SEPA - Lastschriftmandat)"
                    End If
                Else
                    If oAntrag.objAllgemeineFragen.optJagdBestätigung.SelectedIndex = 0 Then
                        'Laufzeit_1 jährl. ;Versicherungsbestätigung 1 Jahr
                        strZahlweise = "jährlich (mit einer Versicherungsbestätigung für ein Jahr)"
                    Else
                        'Laufzeit_1 jährl. Versicherungsbestätigung 3 Jahr
                        strZahlweise = "jährlich (mit einer Versicherungsbestätigung für drei Jahre)"
                    End If
                End If
            End If

            oRow("Zahlungsweise") = strZahlweise

            ' Tariff XIV contracts start and end at 0 o'clock, all others at 12 o'clock. AddMonths
            ' clamps to the end of the month, so day 31 plus three months into a 30-day month
            ' gives day 30, formatted as dd.MM.yyyy.
            If oAntrag.oHaft.Tarif = "XIV" Then
                oRow("Vertragsbeginn") = .dtmVertragsbeginn.Text & ", 0 Uhr"
                oRow("Vertragsablauf") = .dtmVertragsende.Text & ", 0 Uhr"
                oRow("VertragsbeginnPlus3Monate") = .dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 0 Uhr"
            Else
                oRow("Vertragsbeginn") = .dtmVertragsbeginn.Text & ", 12 Uhr"
                oRow("Vertragsablauf") = .dtmVertragsende.Text & ", 12 Uhr"
                oRow("VertragsbeginnPlus3Monate") = .dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 12 Uhr"
            End If

            ' This date counts from today, not from the contract start, and uses the default
            ' ToString, so its format and time part follow the current culture.
            oRow("EinMonat") = Today.AddMonths(1).ToString
            'Abweichende Vereinbarungen
            oRow("memoFrage01_01") = .memoFrage01_01.Text
            'Bestandsvertrag
            If .txtVertrag.Text <> "" Then
                ' The existing-contract note is written only when a contract number was entered.
                oRow("Bestandsvertrag") = "zu Vertrag " & .txtVertrag.Text
            End If
            oRow("RisikoStrasse") = .txtStrasse.Text
            oRow("RisikoPLZOrt") = String.Format("{0} {1}", .txtPLZ.Text, .txtOrt.Text)
            ' The branch count comes from a decimal field. Convert.ToInt16 rounds half to even
            ' (2.5 becomes 2) and throws above 32767, which the handler then reports.
            oRow("ListeFilialen") = .GetListeFilialen(Convert.ToInt16(oAntrag.objHaftVersicherungsumfang.intAnzFilialen.DecimalValue))
            oRow("ListeBoote") = .GetListeBoote

            'Vorversicherungen und Vorschäden
            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 _
            Or Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorversicherung Then
                ' Index 2, or a failed validation, replaces the prior-insurance list with a
                ' request to disclose existing or earlier contracts.
                oRow("ListeVorversicherungen") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken " _
                          & "bereits bei anderen Versicherern Verträge bestehen oder bestanden."
            Else
                oRow("ListeVorversicherungen") = oAntrag.objVorversicherungenVorschaeden.GetListeVorversicherungen
            End If

            ' Index 2 or invalid input gives the request text, index 1 states there were no
            ' claims, and index 0 states there were claims. Any other index that passes validation
            ' leaves the column unset.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 _
            Or Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden Then
                oRow("FB_Vorschaeden_KEINE") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken in den letzten 5 Jahren Vorschäden vorliegen."
            ElseIf oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab keine Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            ElseIf oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("FB_Vorschaeden_KEINE") = "Es gab Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
            End If

            ' The detailed claims list is added only after a valid yes or no answer, so it
            ' accompanies one of the two statements above.
            If ((oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Or _
                oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1) And _
                oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden) Then
                oRow("ListeVorschäden") = oAntrag.objVorversicherungenVorschaeden.GetListeVorschäden
            End If

            ' Two prior insurances and two prior claims are always written as separate fields,
            ' whatever was chosen in the options above.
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
        End With

        Exit Sub
L0:
        ' The message shows the routine name, then, on a new line, the error number and
        ' description.
        MsgBox(String.Format("Dokument_InsertRisiko: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Execution returns to the statement after the failing one; the column it was writing
        ' keeps its previous value.
        Resume Next


    End Sub

End Class
