' Builds the data row for the commercial building insurance quote document: each Dokument_Insert
' routine reads one area of the frmGewerbeGebäude form and writes formatted German text or amounts
' into named columns of a shared DataRow. Dokument_AddBeitragsberechnung adds the
' premium-breakdown columns to the DataTable. It has to run before
' Dokument_InsertBeitragsberechnung fills those columns. The insert routines are Shared and keep
' no state of their own. Everything passes through the form object and the row. Every routine with
' an error handler shows the error in a message box and then resumes at the next statement, so one
' failing field does not stop the rest of the row from being filled.
Option Explicit On

Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class clsRTFAusgabeGebaeude

#Region " Dokument_Insert... "

    ''' <summary>
    ''' Fills the contract-level columns of the row: contact remark, term, payment mode, start and
    ''' end dates, prior insurance and prior claims, whether each cover is agreed, yearly premiums
    ''' per cover group, and the terror-cover status.
    ''' </summary>
    Private Shared Sub Dokument_InsertRisiko(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)
        ' Resume Next in the handler means a field whose read or assignment fails keeps its
        ' earlier value, and processing continues with the following field.
        On Error GoTo ErrorHandler

        ' The remark is written only when the text box is non-empty; otherwise the column keeps
        ' whatever it already held.
        If oAntrag.objAllgemeineFragen.txtVereinbarung1.Text <> "" Then
            oRow.Item("KompetenztraegerBeitrag") = "in Absprache mit " & oAntrag.objAllgemeineFragen.txtVereinbarung1.Text
        End If
        oRow.Item("SN_RiZ") = SN_RiZ(oAntrag)

        With oAntrag.objAllgemeineFragen
            Dim txtLaufzeit As String
            ' Index 2 builds the term text from the displayed begin and end date strings. An
            ' unselected group (index -1) or any other index gives "keine Angabe".
            Select Case .optVertragsdauer.SelectedIndex
                Case 0
                    txtLaufzeit = "1 Jahr"
                Case 1
                    txtLaufzeit = "3 Jahre"
                Case 2
                    txtLaufzeit = String.Format("individuelle Vereinbarung von {0} bis {1}", .dtmVertragsbeginn.Text, .dtmVertragsende.Text)
                Case Else
                    txtLaufzeit = "keine Angabe"
            End Select
            oRow.Item("Laufzeit") = txtLaufzeit

            Dim sZahlweise As String = ""	' 06.06.2018
            ' Index 0 of the direct-debit option appends the SEPA mandate note to each payment
            ' text. Without it, monthly payment is still shown, with a note that it needs a SEPA
            ' mandate.
            If oAntrag.objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                ' When Modell3 is set, the text is a one-off amount and optZahlweise is not
                ' consulted at all.
                If oAntrag.Modell3 Then
                    sZahlweise = "Einmalbetrag (per SEPA - Lastschriftmandat)"
                Else
                    Select Case .optZahlweise.SelectedIndex
                        Case 0
                            sZahlweise = "jährlich (per SEPA - Lastschriftmandat)"
                        Case 1
                            sZahlweise = "halbjährlich (per SEPA - Lastschriftmandat)"
                        Case 2
                            sZahlweise = "vierteljährlich (per SEPA - Lastschriftmandat)"
                        Case 3
                            sZahlweise = "monatlich (per SEPA - Lastschriftmandat)"
                        Case Else
                            sZahlweise = "keine Angabe"
                    End Select
                End If
            Else
                If oAntrag.Modell3 Then
                    sZahlweise = "Einmalbetrag"
                Else
                    Select Case .optZahlweise.SelectedIndex
                        Case 0
                            sZahlweise = "jährlich"
                        Case 1
                            sZahlweise = "halbjährlich"
                        Case 2
                            sZahlweise = "vierteljährlich"
                        Case 3
                            sZahlweise = "monatlich (nur bei SEPA - Lastschriftmandat möglich)"
                        Case Else
                            sZahlweise = "keine Angabe"
                    End Select
                End If
            End If
            oRow.Item("Zahlungsweise") = sZahlweise

            ' The begin and end columns reuse the control's display text, while the three-month
            ' column formats the DateTime itself as dd.MM.yyyy.
            oRow.Item("Vertragsbeginn") = .dtmVertragsbeginn.Text & ", 12 Uhr"
            oRow.Item("Vertragsablauf") = .dtmVertragsende.Text & ", 12 Uhr"
            ' AddMonths keeps the day of month unless the target month is shorter; in that case it
            ' uses that month's last day.
            oRow.Item("VertragsbeginnPlus3Monate") = .dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 12 Uhr"
            If .txtVertrag.Text <> "" Then
                oRow.Item("Bestandsvertrag") = "zu Vertrag " & .txtVertrag.Text
            End If

            ' Seite 4 - Angaben zum Vorversicherer ----------------------------------------------------------------------- 
            If oAntrag.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 2 Or _
                    Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorversicherung Then
                ' When index 2 is selected or the validation returns False, a request to supply
                ' the prior-insurance details is written instead of the list. Because VB's Or does
                ' not short-circuit, the validation runs in either case.
                oRow.Item("ListeVorversicherungen") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken bereits bei anderen Versicherern Verträge bestehen oder bestanden."
            Else
                oRow.Item("ListeVorversicherungen") = oAntrag.objVorversicherungenVorschaeden.GetListeVorversicherungen
            End If

            ' Index 1 means no prior claims and index 0 means there were some. Index 2 or a failed
            ' validation gives the request text. A valid state with any other index leaves the
            ' column untouched.
            If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 2 Or _
                    Not oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden Then
                oRow.Item("FB_Vorschaeden_KEINE") = "Bitte teilen Sie uns spätestens bei Antragstellung mit, ob zu hier zu versichernden Risiken in den letzten 5 Jahren Vorschäden vorliegen."
            Else
                If oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1 Then
                    oRow.Item("FB_Vorschaeden_KEINE") = "Es gab keine Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
                ElseIf oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                    oRow.Item("FB_Vorschaeden_KEINE") = "Es gab Vorschäden in den letzten 5 Jahren, von denen das zu versichernde Risiko betroffen wurde."
                End If
            End If

            ' The claim list is filled only for index 0 or 1 with a passing validation. In every
            ' other case ListeVorschäden is not written.
            If (oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Or oAntrag.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 1) And _
                    oAntrag.objVorversicherungenVorschaeden.ValidateVorversicherungen_optVorschaeden Then
                oRow.Item("ListeVorschäden") = oAntrag.objVorversicherungenVorschaeden.GetListeVorschäden
            End If

            ' Two fixed slots for prior insurers and two for prior claims are copied
            ' unconditionally from the getters, whatever the option states above.
            oRow.Item("Vorversicherung_Sparte1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Sparte1
            oRow.Item("Vorversicherung_Gesellschaft1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Gesellschaft1
            oRow.Item("Vorversicherung_VersNr1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_VersNr1
            oRow.Item("Vorversicherung_Ablauf1") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Ablauf1
            oRow.Item("Vorversicherung_Sparte2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Sparte2
            oRow.Item("Vorversicherung_Gesellschaft2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Gesellschaft2
            oRow.Item("Vorversicherung_VersNr2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_VersNr2
            oRow.Item("Vorversicherung_Ablauf2") = oAntrag.objVorversicherungenVorschaeden.GetVorversicherung_Ablauf2

            oRow.Item("Vorschäden_Sparte1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Sparte1
            oRow.Item("Vorschäden_Gesellschaft1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Gesellschaft1
            oRow.Item("Vorschäden_VersNr1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_VersNr1
            oRow.Item("Vorschäden_Schadentag1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadentag1
            oRow.Item("Vorschäden_Schadenhöhe1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadenhöhe1
            oRow.Item("Vorschäden_Unterbrechung1") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Unterbrechung1
            oRow.Item("Vorschäden_Sparte2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Sparte2
            oRow.Item("Vorschäden_Gesellschaft2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Gesellschaft2
            oRow.Item("Vorschäden_VersNr2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_VersNr2
            oRow.Item("Vorschäden_Schadentag2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadentag2
            oRow.Item("Vorschäden_Schadenhöhe2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Schadenhöhe2
            oRow.Item("Vorschäden_Unterbrechung2") = oAntrag.objVorversicherungenVorschaeden.GetVorschäden_Unterbrechung2

            ' -----------------------------------------------------------------------------------------------------------

            ' 22.07.2014 geändert
            oRow.Item("Gebäudeversicherung") = VereinbartNicht(oAntrag.curBruttoFE.DecimalValue + oAntrag.curBruttoLW.DecimalValue + oAntrag.curBruttoST.DecimalValue > 0D)
            oRow.Item("Mietverlustversicherung") = VereinbartNicht(oAntrag.curBruttoMV.DecimalValue > 0D)
            oRow.Item("Glasversicherung") = VereinbartNicht(oAntrag.curBruttoGL.DecimalValue > 0D)

            ' Each group total adds the JNB, BNL and DNL parts. The building group combines the
            ' FE, LW and ST suffixes. These formulas match the Beitrag_GG/MV/GL totals in
            ' Dokument_InsertBeitragsberechnung.
            With oAntrag
                oRow.Item("JNB_GG") = FormatX(.JNB_FE + .JNB_LW + .JNB_ST + .BNL_FE + .BNL_LW + .BNL_ST + .DNL_FE + .DNL_LW + .DNL_ST, "#,##0.00 EUR")
                oRow.Item("JNB_MV") = FormatX(.JNB_MV + .BNL_MV + .DNL_MV, "#,##0.00 EUR")
                oRow.Item("JNB_GL") = FormatX(.JNB_GL + .BNL_GL + .DNL_GL, "#,##0.00 EUR")		' 19.01.2016
            End With

            ' Only two outcomes differ: with JNB_FE non-zero and the box checked, a zero bsTerror
            ' gives "beitragsfrei" and a non-zero one gives "vereinbart". Every other combination,
            ' including JNB_FE = 0, ends in "nicht vereinbart".
            If oAntrag.JNB_FE <> 0D And oAntrag.chkTerror.Checked And oAntrag.bsTerror.DecimalValue = 0D Then
                ' wenn vereinbart, aber beitragsfrei
                oRow.Item("BesEin_Terror") = "beitragsfrei"
            ElseIf oAntrag.JNB_FE <> 0D And oAntrag.chkTerror.Checked And oAntrag.bsTerror.DecimalValue <> 0D Then
                ' wenn vereinbart und beitragspflichtig
                oRow.Item("BesEin_Terror") = "vereinbart"
            ElseIf oAntrag.JNB_FE <> 0D And oAntrag.chkTerror.Enabled And Not oAntrag.chkTerror.Checked Then
                ' wenn nicht vereinbart und anbietbar
                oRow.Item("BesEin_Terror") = "nicht vereinbart"
            ElseIf oAntrag.JNB_FE <> 0D And Not oAntrag.chkTerror.Enabled And Not oAntrag.chkTerror.Checked Then
                ' wenn nicht vereinbart und nicht anbietbar
                oRow.Item("BesEin_Terror") = "nicht vereinbart"
            Else
                ' Reached when JNB_FE is zero, or when the box is checked but enabled state and
                ' value fit none of the branches above.
                oRow.Item("BesEin_Terror") = "nicht vereinbart"
            End If
        End With

        Exit Sub

' Err.Number and Err.Description are shown on a new line after the routine name, so the user sees
' which part of the document build failed.
ErrorHandler:
        MsgBox(String.Format("Dokument_InsertRisiko: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical _
                                       + MsgBoxStyle.OKOnly, "Dialog Gewerbe Tarifrechner")
        ' Resume Next returns to the statement after the one that raised the error, so the
        ' remaining fields are still filled.
        Resume Next
    End Sub

    ''' <summary>
    ''' Turns the general risk questions (damage prevention, open buildings, solar panels, flood
    ''' zone, natural hazards) into sentence fragments and full sentences. The wording switches
    ''' between singular and plural by the number of risk locations.
    ''' </summary>
    Private Shared Sub Dokument_InsertAllgFragen(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)
        On Error GoTo ErrorHandler
        Dim istEinGebaeude As Boolean                       ' 29.04.2015
        Dim strListe As Object

        ' True when AnzRisikoorte is greater than 1. For example, 2 locations select the plural
        ' wording, while 1 or 0 select the singular.
        istEinGebaeude = oAntrag.AnzRisikoorte > 1

        ' Seite 7 - Schadenverhütung --------------------------------------------------------------------------------------
        With oAntrag.objAllgemeineFragen
            ' 8.1 (b) -----------------------------------------------------------------------------------------------------
            If .opt02_1.SelectedIndex = 1 Then
                ' The fragments end with their own trailing space. An empty string therefore drops
                ' the negation without adding a space of its own.
                oRow.Item("opt02_1") = "keinem "
            Else
                oRow.Item("opt02_1") = "einem "
            End If
            If .opt02_2.SelectedIndex = 1 Then
                oRow.Item("opt02_2") = "nicht "
            Else
                oRow.Item("opt02_2") = ""
            End If

            ' 8.1 (c) -----------------------------------------------------------------------------------------------------
            If .opt03_1.SelectedIndex = 1 Then
                oRow.Item("opt03_1") = "nicht "
            Else
                oRow.Item("opt03_1") = ""
            End If
            If .opt03_2.SelectedIndex = 1 Then
                oRow.Item("opt03_2") = "nicht "
            Else
                oRow.Item("opt03_2") = ""
            End If

            ' 8.1 (d) -----------------------------------------------------------------------------------------------------
            If .opt04_1.SelectedIndex = 1 Then
                oRow.Item("opt04_1") = "keiner "
            Else
                oRow.Item("opt04_1") = "mindestens einer "
            End If

            ' 8.1 (e) -----------------------------------------------------------------------------------------------------
            If .opt05_1.SelectedIndex = 0 And Not istEinGebaeude Then
                oRow.Item("txt05_1") = "Die Leitungswasseranlagen sind bereits vollständig erneuert worden (Gebäude ist älter als 50 Jahre). "
            ElseIf .opt05_1.SelectedIndex = 0 And istEinGebaeude Then
                oRow.Item("txt05_1") = "Die Leitungswasseranlagen sind bereits vollständig erneuert worden (Gebäude sind älter als 50 Jahre). "
            ElseIf .opt05_1.SelectedIndex = 1 And Not istEinGebaeude Then
                oRow.Item("txt05_1") = "Die Leitungswasseranlagen sind noch nicht vollständig erneuert worden (Gebäude ist älter als 50 Jahre). "
            ElseIf .opt05_1.SelectedIndex = 1 And istEinGebaeude Then
                oRow.Item("txt05_1") = "Die Leitungswasseranlagen sind noch nicht vollständig erneuert worden (mindestens eines der Gebäude ist älter 50 Jahre). "
            Else
                ' Reached when opt05_1 has neither index 0 nor 1, for example when nothing is
                ' selected, so the column gets an empty text.
                oRow.Item("txt05_1") = ""
            End If

            ' 8.2 (a) ------------------------------------------------------------------- 16.10.2014 -------------------
            strListe = oAntrag.GebäudeOffen
            ' strListe is declared As Object and compared with "" through late binding. An empty
            ' list gives the negative sentence, and any other value is appended after the colon.
            If strListe = "" Then
                oRow.Item("txt06_1") = "Kein Gebäude ist nach einer oder mehreren Seiten offen."
            Else
                oRow.Item("txt06_1") = "Folgende Gebäude sind nach einer oder mehreren Seiten offen: " & strListe
            End If

            ' 8.3 ----------------------------------------------------------------- 16.10.2014 ---------------------------
            strListe = oAntrag.GebäudePhotovoltaik
            If strListe = "" Then
                oRow.Item("txt06_3") = "Es sind keine Sonnenkollektoren/Photovoltaikanlagen vorhanden."
            Else
                oRow.Item("txt06_3") = "Es sind Sonnenkollektoren/Photovoltaikanlagen für folgende Gebäude vorhanden: " & strListe
            End If

            ' 8.4 (a) -----------------------------------------------------------------------------------------------------
            If .opt07_1.SelectedIndex = 1 Then
                ' Only index 1 produces the "no flood zone" sentence. Any other index, including
                ' no selection, writes the flood-zone sentence in singular or plural form.
                oRow.Item("txt07_1") = "Kein Grundstück befindet sich in einem vom Wasserwirtschaftsamt ausgewiesenen Überschwemmungsgebiet."
            Else
                If Not istEinGebaeude Then	' 29.04.2015
                    oRow.Item("txt07_1") = "Das Grundstück befindet sich in einem vom Wasserwirtschaftsamt ausgewiesenen Überschwemmungsgebiet."           ' 29.04.2015
                Else
                    oRow.Item("txt07_1") = "Ein oder mehrere Grundstücke befinden sich in einem vom Wasserwirtschaftsamt ausgewiesenen Überschwemmungsgebiet."    ' 29.04.2015
                End If
            End If

            ' 8.4 (b) -----------------------------------------------------------------------------------------------------
            If .opt07_2.SelectedIndex = 1 And Not istEinGebaeude Then
                ' As with opt07_1, index 1 gives the negative statement, and every other index
                ' gives the affected-area sentence in singular or plural form.
                oRow.Item("txt07_2") = "Das Grundstück oder seine Umgebung sind nicht von Elementarschäden betroffen und liegt auch nicht in einem durch Elementarschäden gefährdeten Gebiet."
            ElseIf .opt07_2.SelectedIndex = 1 And istEinGebaeude Then
                oRow.Item("txt07_2") = "Die Grundstücke oder seine Umgebung sind nicht von Elementarschäden betroffen und liegen auch nicht in einem durch Elementarschäden gefährdeten Gebiet."
            ElseIf Not istEinGebaeude Then	' 29.04.2015
                oRow.Item("txt07_2") = "Das Grundstück oder seine Umgebung sind bereits von Elementarschäden betroffen oder liegt in einem durch Elementarschäden gefährdeten Gebiet."				' 29.04.2015
            Else
                oRow.Item("txt07_2") = "Ein oder mehrere Grundstücke oder seine Umgebung sind bereits von Elementarschäden betroffen oder liegen in einem durch Elementarschäden gefährdeten Gebiet."	' 29.04.2015
            End If
        End With

        Exit Sub

ErrorHandler:
        MsgBox(String.Format("Dokument_InsertAllgFragen: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical _
                                       + MsgBoxStyle.OKOnly, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Writes nothing into the row; the handler below runs only if an error is raised.
    ''' </summary>
    Private Shared Sub Dokument_InsertCalc(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)
        On Error GoTo ErrorHandler

        Exit Sub

ErrorHandler:
        MsgBox(String.Format("Dokument_InsertCalc: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical _
                                       + MsgBoxStyle.OKOnly, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds the premium-breakdown columns to the table. Calling it twice on the same table raises a
    ''' duplicate-name exception, and it must run before Dokument_InsertBeitragsberechnung writes to
    ''' these columns.
    ''' </summary>
    Private Shared Sub Dokument_AddBeitragsberechnung(ByRef oDT As System.Data.DataTable)
        ' Columns added by name only are of type String, so amounts and the surcharge percentage
        ' are stored as text.
        oDT.Columns.Add("Beitrag_GG_gesamt")
        oDT.Columns.Add("Beitrag_MV_gesamt")
        oDT.Columns.Add("Beitrag_GL_gesamt")
        oDT.Columns.Add("Beitrag_Summe_1")
        oDT.Columns.Add("Beitrag_KSN")
        oDT.Columns.Add("Beitrag_DN")
        oDT.Columns.Add("Beitrag_Summe_2")
        oDT.Columns.Add("Beitrag_ZW")
        oDT.Columns.Add("Beitrag_VS")
        oDT.Columns.Add("Gesamtbeitrag")
        oDT.Columns.Add("memoVereinbarungen")
        oDT.Columns.Add("gNWF")
        oDT.Columns.Add("Ratenzahlungszuschlag")
        oDT.Columns.Add("NettobeitragText")
        oDT.Columns.Add("Anlagenliste")
        oDT.Columns.Add("AnlagenlisteKurz")
        oDT.Columns.Add("ListeFeuerGebäude")
        oDT.Columns.Add("ListeFeuerUmgebung")
        oDT.Columns.Add("ListeSB")

        ' The NB, NZB, VZB and BZB groups each get one column per cover group: FE alone, LW and ST
        ' combined, MV and GL.
        oDT.Columns.Add("NB_FE")
        oDT.Columns.Add("NB_LWST")
        oDT.Columns.Add("NB_MV")
        oDT.Columns.Add("NB_GL")

        oDT.Columns.Add("NZB_FE")
        oDT.Columns.Add("NZB_LWST")
        oDT.Columns.Add("NZB_MV")
        oDT.Columns.Add("NZB_GL")

        oDT.Columns.Add("VZB_FE")
        oDT.Columns.Add("VZB_LWST")
        oDT.Columns.Add("VZB_MV")
        oDT.Columns.Add("VZB_GL")

        oDT.Columns.Add("BZB_FE")
        oDT.Columns.Add("BZB_LWST")
        oDT.Columns.Add("BZB_MV")
        oDT.Columns.Add("BZB_GL")

    End Sub

    ''' <summary>
    ''' Fills the premium breakdown: group totals, period sums, per-group values for the NB, NZB and
    ''' VZB figures, their BZB sums, the per-instalment or yearly totals, and the list texts taken
    ''' from the form.
    ''' </summary>
    Private Shared Sub Dokument_InsertBeitragsberechnung(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)
        On Error GoTo ErrorHandler

        Dim curBruttoIPZ0 As Decimal
        Dim DNperiode_mon As Decimal
        Dim JNperiode_mon As Decimal

        ' The three period sums add the same five suffixes (FE, LW, ST, MV, GL) across the JNB,
        ' BNL and DNL values.
        With oAntrag
            oRow.Item("Beitrag_GG_gesamt") = FormatX(.JNB_FE + .JNB_LW + .JNB_ST + .BNL_FE + .BNL_LW + .BNL_ST + .DNL_FE + .DNL_LW + .DNL_ST, "#,##0.00 EUR")
            oRow.Item("Beitrag_MV_gesamt") = FormatX(.JNB_MV + .BNL_MV + .DNL_MV, "#,##0.00 EUR")
            oRow.Item("Beitrag_GL_gesamt") = FormatX(.JNB_GL + .BNL_GL + .DNL_GL, "#,##0.00 EUR")
            JNperiode_mon = .JNB_FE + .JNB_LW + .JNB_ST + .JNB_MV + .JNB_GL
            DNperiode_mon = .BNL_FE + .BNL_LW + .BNL_ST + .BNL_MV + .BNL_GL
            curBruttoIPZ0 = .DNL_FE + .DNL_LW + .DNL_ST + .DNL_MV + .DNL_GL
            ' Beitrag_Summe_1 is the grand total of all three sums. Beitrag_KSN shows the BNL sum
            ' alone, Beitrag_DN the DNL sum, and Beitrag_Summe_2 the JNB sum.
            oRow.Item("Beitrag_Summe_1") = FormatX(JNperiode_mon + DNperiode_mon + curBruttoIPZ0, "#,##0.00 EUR")
            oRow.Item("Beitrag_KSN") = FormatX(DNperiode_mon, "#,##0.00 EUR")
            oRow.Item("Beitrag_DN") = FormatX(curBruttoIPZ0, "#,##0.00 EUR")
            oRow.Item("Beitrag_Summe_2") = FormatX(JNperiode_mon, "#,##0.00 EUR")

            oRow.Item("NB_FE") = FormatX(.JNB_FE, "#,##0.00 EUR")
            oRow.Item("NB_LWST") = FormatX(.JNB_LW + .JNB_ST, "#,##0.00 EUR")
            oRow.Item("NB_MV") = FormatX(.JNB_MV, "#,##0.00 EUR")
            oRow.Item("NB_GL") = FormatX(.JNB_GL, "#,##0.00 EUR")

            oRow.Item("NZB_FE") = FormatX(.NZB_FE, "#,##0.00 EUR")
            oRow.Item("NZB_LWST") = FormatX(.NZB_LW + .NZB_ST, "#,##0.00 EUR")
            oRow.Item("NZB_MV") = FormatX(.NZB_MV, "#,##0.00 EUR")
            oRow.Item("NZB_GL") = FormatX(.NZB_GL, "#,##0.00 EUR")

            oRow.Item("VZB_FE") = FormatX(.VZB_FE, "#,##0.00 EUR")
            oRow.Item("VZB_LWST") = FormatX(.VZB_LW + .VZB_ST, "#,##0.00 EUR")
            oRow.Item("VZB_MV") = FormatX(.VZB_MV, "#,##0.00 EUR")
            oRow.Item("VZB_GL") = FormatX(.VZB_GL, "#,##0.00 EUR")

            ' Each BZB value is the NZB plus the VZB value of the same group. For example, NZB_FE
            ' 100.00 and VZB_FE 19.00 give BZB_FE "119.00 EUR".
            oRow.Item("BZB_FE") = FormatX(.NZB_FE + .VZB_FE, "#,##0.00 EUR")
            oRow.Item("BZB_LWST") = FormatX(.NZB_LW + .NZB_ST + .VZB_LW + .VZB_ST, "#,##0.00 EUR")
            oRow.Item("BZB_MV") = FormatX(.NZB_MV + .VZB_MV, "#,##0.00 EUR")
            oRow.Item("BZB_GL") = FormatX(.NZB_GL + .VZB_GL, "#,##0.00 EUR")

            ' With a contract net premium, the surcharge is applied and rounded to cents first,
            ' then the result is divided by the number of instalments and rounded again. For
            ' example, 1000 × 1.03 = 1030.00, and 1030.00 / 4 = 257.50.
            If .HatVertragsnettobeitrag Then
                ' Ratenzahlung
                Dim cNetZW = Round(Round(.Vertragsnettobeitrag * (1 + .Ratenzuschlag), 2) / .AnzahlRaten, 2)
                ' The gross instalment is derived the same way from curBruttoSum. With 1200,
                ' 1236.00 / 4 = 309.00, so Beitrag_VS becomes 309.00 − 257.50 = 51.50.
                Dim cBruZW = Round(Round(.curBruttoSum.DecimalValue * (1 + .Ratenzuschlag), 2) / .AnzahlRaten, 2)

                oRow.Item("Beitrag_ZW") = FormatX(cNetZW, "#,##0.00 EUR")        ' 05.12.2014
                ' If AnzahlRaten is zero, the division raises an error. The handler reports it and
                ' Resume Next skips that statement, so the variable keeps its default of zero.
                oRow.Item("Beitrag_VS") = FormatX(cBruZW - cNetZW, "#,##0.00 EUR")    ' 05.12.2014
                oRow.Item("Gesamtbeitrag") = FormatX(cBruZW, "#,##0.00 EUR")    ' 05.12.2014

                oRow.Item("NettobeitragText") = "Vertragsmindestbeitrag"
            Else
                ' Without a contract net premium, the totals are simply the NZB sum, the VZB sum,
                ' and both together, with no instalment split.
                oRow.Item("Beitrag_ZW") = FormatX(.NZB_FE + .NZB_LW + .NZB_ST + .NZB_MV + .NZB_GL, "#,##0.00 EUR")
                oRow.Item("Beitrag_VS") = FormatX(.VZB_FE + .VZB_LW + .VZB_ST + .VZB_MV + .VZB_GL, "#,##0.00 EUR")
                oRow.Item("Gesamtbeitrag") = FormatX(.NZB_FE + .NZB_LW + .NZB_ST + .NZB_MV + .NZB_GL + .VZB_FE + .VZB_LW + .VZB_ST + .VZB_MV + .VZB_GL, "#,##0.00 EUR")
                oRow.Item("NettobeitragText") = "Jahresnettobeitrag"
            End If
            ' Modell3 overrides either label after the branch, so the one-off wording always wins.
            If .Modell3 Then oRow.Item("NettobeitragText") = "Einmalbetrag (netto)"
        End With

        ' The gross sum is divided by 360 and rounded to two decimals. For example, 1200 gives
        ' 3.33.
        oRow.Item("Gesamtbeitrag360") = Round((oAntrag.curBruttoSum.DecimalValue / 360), 2)  ' added: 8.10.2014

        ' 02.02.2016
        oRow.Item("memoVereinbarungen") = oAntrag.objAllgemeineFragen.memoVereinbarungen.Text

        ' The value is read from the configuration node path and converted by MyDec before it is
        ' stored.
        oRow.Item("gNWF") = MyDec(ReadNode("/Haupttarif/gNWF"))

        ' The surcharge is stored as a percentage, so 0.03 becomes 3.
        oRow.Item("Ratenzahlungszuschlag") = oAntrag.Ratenzuschlag * 100

        oRow.Item("Anlagenliste") = oAntrag.ListeAllerAnlage
        oRow.Item("AnlagenlisteKurz") = oAntrag.ListeAllerAnlageKurz

        ' 08.03.2016
        oRow.Item("ListeFeuerGebäude") = oAntrag.ListeFeuerGebäude
        oRow.Item("ListeFeuerUmgebung") = oAntrag.ListeFeuerUmgebung

        oRow.Item("ListeSB") = oAntrag.ListeSB

        Exit Sub

ErrorHandler:
        MsgBox(String.Format("Dokument_InsertBeitragsberechnung: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical _
                                       + MsgBoxStyle.OKOnly, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

#End Region


End Class
