' Copies answers from the liability application form into a DataRow whose columns feed an RTF
' output document. One routine turns the general-questions option groups into fixed German
' sentences and copies their free-text fields. The other fills the main-risk columns, either from
' an alternative calculation basis or from the standard risk sums and rates for up to two risks.
' Both write into the passed row by column name, so the row must already have every column they
' set. Errors are shown in a message box and execution resumes at the next statement, so a failing
' step leaves its column untouched while later columns are still written.
Partial Public Class clsRTFAusgabeHaft


#Region "Dokument einfuegen"
    'Allgemeine Fragen
    '01.03 + 03.02 Subunternehmer
    Private Shared Sub Dokument_InsertAllgFragen(ByRef oAntrag As frmAntragHaft, ByRef oRow As DataRow)
        On Error GoTo ErrorHandling

        With oAntrag.objAllgemeineFragen

            ' The request-for-information sentence is chosen when nothing is selected (-1), when
            ' index 2 is selected, or when index 0 is selected but the three detail fields 01_04,
            ' 01_05 and 01_06 are all empty. Or and And evaluate every operand here. Example:
            ' index 0 with only 01_05 filled skips this branch and produces the sentence saying
            ' subcontractors are engaged.
            If oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = -1 Or oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 2 Or _
                (oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 0 And (oAntrag.objAllgemeineFragen.perFrage01_04.Text = "" And oAntrag.objAllgemeineFragen.curFrage01_05.Text = "" And oAntrag.objAllgemeineFragen.memoFrage01_06.Text = "")) Then
                oRow.Item("optFrage01_03") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob und in welchem Umfang der Antragsteller Subunternehmer beauftragt."
            Else
                If oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 0 Then
                    oRow.Item("optFrage01_03") = "Der Versicherungsnehmer beauftragt Subunternehmer."
                Else
                    If oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 1 Then
                        oRow.Item("optFrage01_03") = "Der Versicherungsnehmer beauftragt keine Subunternehmer."
                    Else
                        If oAntrag.objAllgemeineFragen.optFrage01_03.SelectedIndex = 2 Then
                            oRow.Item("optFrage01_03") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob und in welchem Umfang der Antragsteller Subunternehmer beauftragt."
                        End If
                    End If
                End If
            End If
            ' The three detail fields are copied whatever option was chosen, so they may carry
            ' text even when index 1 (no subcontractors) is selected.
            oRow.Item("perFrage01_04") = .perFrage01_04.Text
            oRow.Item("curFrage01_05") = .curFrage01_05.Text
            oRow.Item("memoFrage01_06") = .memoFrage01_06.Text

            '03.01a + b Importeur + drei Jahre Nachhaftung
            If oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 0 Then
                oRow.Item("optFrage03_01") = "Es erfolgt ein Verkauf fremd hergestellter Produkte (Handelsware) unter eigenem Namen " & _
                    "oder eigener Marke."
            Else
                If oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 1 Then
                    oRow.Item("optFrage03_01") = "Es erfolgt kein Verkauf fremd hergestellter Produkte (Handelsware) unter eigenem Namen oder " & _
                        "eigener Marke."
                Else
                    If oAntrag.objAllgemeineFragen.optFrage03_01.SelectedIndex = 2 Then
                        oRow.Item("optFrage03_01") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob ein Verkauf fremd hergestellter Produkte (Handelsware) " & _
                            "unter eigenem Namen oder eigener Marke erfolgt."
                    End If
                End If
            End If
            oRow.Item("memoFrage03_01a") = .memoFrage03_01a.Text

            '03.02 a vom Versicherungsnehmer hergestellte Produkte an Dritte geliefert 
            If oAntrag.objAllgemeineFragen.optFrage03_02.SelectedIndex = 0 Then
                oRow.Item("optFrage03_02") = "Der Versicherungsnehmer ist Direktimporteur von Produkten aus Nicht-EU-Staaten."
            Else
                If oAntrag.objAllgemeineFragen.optFrage03_02.SelectedIndex = 1 Then
                    oRow.Item("optFrage03_02") = "Der Versicherungsnehmer ist kein Direktimporteur von Produkten aus Nicht-EU-Staaten."
                Else
                    If oAntrag.objAllgemeineFragen.optFrage03_02.SelectedIndex = 2 Then
                        oRow.Item("optFrage03_02") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob der Antragsteller Direktimporteur von Produkten aus Nicht-EU-Staaten ist."
                    End If
                End If
            End If
            oRow.Item("txtFrage03_02a1") = .txtFrage03_02a1.Text
            oRow.Item("txtFrage03_02a2") = .txtFrage03_02a2.Text
            oRow.Item("perFrage03_02a3") = .perFrage03_02a3.Text

            'Jagdpacht
            If .optJagdBestätigung.SelectedIndex = 1 Then
                oRow.Item("optJagdBestätigung") = "drei Jahre"
            Else
                oRow.Item("optJagdBestätigung") = "ein Jahr"
            End If
            ' The stored values are sentence fragments with a trailing space, meant to be placed
            ' in front of further template text. Index 0 gives the "auch künftig" wording, and
            ' every other index, including no selection, gives "künftig keine".
            If .optJagdKünftig.SelectedIndex = 0 Then
                oRow.Item("optJagdKünftig") = "auch künftig eine "
            Else
                oRow.Item("optJagdKünftig") = "künftig keine "
            End If
        End With

        Exit Sub
ErrorHandling:
        ' The message names the routine and adds the error number and description on a new line.
        ' Resume Next then continues after the failing statement, so one bad control does not stop
        ' the remaining columns from being filled.
        MsgBox(String.Format("Dokument_InsertAllgFragen: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    '02.01 + 02.02 Hauptwagnis
    Private Shared Sub Dokument_Insertauptwagnis(ByRef oAntrag As frmAntragHaft, ByRef oRow As DataRow)
        On Error GoTo ErrorHandling
        ' Starts empty so that both rate columns stay blank when the weighted rate cannot be
        ' computed.
        Dim sBS_Gesamt As String = ""
        Dim nBS_Gesamt As Decimal
        Dim nSumme As Decimal
        Dim nGew As Decimal
        With oAntrag.objHaftVersicherungsumfang
            'Mindestbeitrag
            If .curMinBeitrag1.DecimalValue <> 0 Or .curMinBeitrag1.IsReadOnly = False OrElse _
               (.curMinBeitrag2.DecimalValue <> 0 Or .curMinBeitrag2.IsReadOnly = False) And .HatWagnis2 Then
                oRow.Item("Mindestbeitrag") = "Mindestbeitrag"
            End If
            ' On the alternative basis only the slot-1 columns are filled; the Haft_*2 columns are
            ' not written in this branch.
            If .AbweichendeArtBeitragsberechnung Then
                oRow.Item("Haft_Art1") = .cmbBezugsgröße.Text
                oRow.Item("Haft_Wagnis1") = ""
                ' The quantity is the edit value joined to its unit suffix with one space, for
                ' example a number followed by its unit text.
                oRow.Item("Haft_Menge1") = .curWagnisAlternativ.EditValue & " " & .sufWagnisAlternativ.Text
                oRow.Item("Haft_BS1") = .bsWagnisAlternativ.Text
                If .curMinBeitragAlternativ.Text <> "" Then
                    oRow.Item("Haft_Min1") = .curMinBeitragAlternativ.Text & " EUR"
                Else
                    oRow.Item("Haft_Min1") = ""
                End If
                oRow.Item("Haft_Beitrag1") = .curBeitragAlternativ.Text
                oRow.Item("Haft_Einheit1") = .sufBSWagnisAlternativ.Text
            Else
                ' Only the Hochbau payroll label is shortened for the document; any other label is
                ' passed through unchanged.
                Select Case .lblRisikosumme1.Text
                    Case "Bruttojahreslohn-/-gehaltssumme Hochbau"
                        oRow.Item("Haft_Art1") = "Bruttojahreslohnsumme Hochbau"
                    Case Else
                        oRow.Item("Haft_Art1") = .lblRisikosumme1.Text
                End Select
                oRow.Item("Haft_Wagnis1") = ""
                oRow.Item("Haft_Menge1") = .curRisikosumme1.EditValue & " " & .sufRisikosumme1.Text
                'Gesamtbeitragssatz (gewichteter BS aus beiden Wagnissen)
                If oAntrag.oHaft.WNR = "170900" Then     'Abbruch- + Hochbauarbeiten'
                    nSumme = (.bsRisiko1.DecimalValue * .curRisikosumme1.DecimalValue) + (.bsRisiko2.DecimalValue * .curRisikosumme2.DecimalValue)
                    nGew = .curRisikosumme1.DecimalValue + .curRisikosumme2.DecimalValue
                    ' Weighted rate is the sum of rate times amount over the sum of amounts.
                    ' Example: 2.5 on 100,000 and 4.0 on 300,000 give (250,000 + 1,200,000) /
                    ' 400,000 = 3.625. If both amounts are zero, no combined rate is computed and
                    ' the rate column stays empty.
                    If nGew <> 0 Then
                        nBS_Gesamt = Round(nSumme / nGew, 3)
                        ' The format pattern gives thousands grouping and exactly three decimals,
                        ' using the current culture's separators.
                        sBS_Gesamt = Format(nBS_Gesamt, "#,##0.000")
                    End If
                    oRow.Item("Haft_BS1") = sBS_Gesamt
                    oRow.Item("Haft_Einheit1") = .sufRisiko1.Text
                Else
                    oRow.Item("Haft_BS1") = .bsRisiko1.Text
                    oRow.Item("Haft_Einheit1") = .sufRisiko1.Text
                End If
                oRow.Item("Haft_Beitrag1") = .curBeitrag1.Text
                If .curMinBeitrag1.Text <> "" Then
                    oRow.Item("Haft_Min1") = .curMinBeitrag1.Text & " EUR"
                Else
                    oRow.Item("Haft_Min1") = ""
                End If
                ' Slot 2 is filled even when no second risk exists, taking whatever the second set
                ' of controls holds.
                Select Case .lblRisikosumme2.Text
                    Case "Bruttojahreslohn-/-gehaltssumme Tiefbau"
                        oRow.Item("Haft_Art2") = "Bruttojahreslohnsumme Tiefbau"
                    Case Else
                        oRow.Item("Haft_Art2") = .lblRisikosumme2.Text
                End Select
                oRow.Item("Haft_Wagnis2") = ""
                oRow.Item("Haft_Menge2") = .curRisikosumme2.EditValue & " " & .sufRisikosumme2.Text
                'Gesamtbeitragssatz (gewichteter BS aus beiden Wagnissen)
                If oAntrag.oHaft.WNR = "170900" Then     'Abbruch- + Hochbauarbeiten'
                    ' This reuses the value computed for slot 1, so it is empty under the same
                    ' zero-sum condition.
                    oRow.Item("Haft_BS2") = sBS_Gesamt
                    oRow.Item("Haft_Einheit2") = .sufRisiko2.Text
                Else
                    oRow.Item("Haft_BS2") = .bsRisiko2.Text
                    oRow.Item("Haft_Einheit2") = .sufRisiko2.Text
                End If
                ' The contribution is written only when text is present, so an empty field leaves
                ' the column's previous value. The minimum-contribution columns, by contrast, are
                ' explicitly cleared.
                If .curBeitrag2.Text <> "" Then
                    oRow.Item("Haft_Beitrag2") = .curBeitrag2.Text & " EUR"
                End If
                If .curMinBeitrag2.Text <> "" Then
                    oRow.Item("Haft_Min2") = .curMinBeitrag2.Text & " EUR"
                Else
                    oRow.Item("Haft_Min2") = ""
                End If
            End If
        End With

        Exit Sub
ErrorHandling:
        ' Same handling as in the general-questions routine: report the error, then carry on with
        ' the next column.
        MsgBox(String.Format("Dokument_Insertauptwagnis: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

#End Region

End Class
