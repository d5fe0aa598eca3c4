' Builds the data for a mail-merge document by adding named columns to a DataTable and filling a
' row of it from the controls of the application form. The Add routines define the field names,
' and the Insert routines copy the current form values into those columns. An Add routine must run
' before its matching Insert routine, because writing oRow.Item to a column that does not exist
' raises an error. Each Insert routine catches every error, shows a message box and carries on
' with the next statement, so a missing column or control skips only that one field. Two small
' helpers turn numbers into text for the template.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API.Native

''' Erstellt:	07.06.2011
''' Beschreibung:
''' Modul für clsRTFAusgabeInhalt (Partial Class)
''' 
Partial Public Class clsRTFAusgabeInhalt
    ''' <summary>
    ''' Fills the applicant header of the row from the customer tab (objInteressent), the general
    ''' questions tab (objAllgemeineFragen) and the sales tab (objVertrieb).
    ''' Versicherungsnehmer_InsertFields repeats the same mapping apart from the two payment
    ''' columns, so a change here usually has to be made there as well.
    ''' </summary>
    Private Shared Sub Dokument_InsertAntragskopf(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        ' With Resume Next at the handler, a failing assignment is reported and then skipped, and
        ' the remaining fields are still written, so the row may end up only partly filled.
        On Error GoTo err_Dokument_InsertVermittler

        ' Interessent
        With oAntrag.objInteressent
            ' The salutation is written only when an entry is selected and it is not "ohne
            ' Anrede"; otherwise the column keeps its previous content (DBNull in a new row).
            ' Because And is used rather than AndAlso, both conditions are always evaluated.
            If .cmbAnrede.SelectedIndex <> -1 And .cmbAnrede.Text <> "ohne Anrede" Then oRow.Item("Kunde_AnredeKurz") = .cmbAnrede.Text
            oRow.Item("Kunde_Titel") = .txtTitel.Text
            ' Private customers get "Vorname Name" and companies get "Firma1 Firma2". The space is
            ' always inserted, so an empty second part leaves a trailing space, e.g. Firma1
            ' "Müller GmbH" with an empty Firma2 gives "Müller GmbH ".
            If .IstPrivatKunde Then
                oRow.Item("Kunde_NameAntrag") = .txtVorname.Text & " " & .txtName.Text
            Else
                oRow.Item("Kunde_NameAntrag") = .txtFirma1.Text & " " & .txtFirma2.Text
            End If
            oRow.Item("Kunde_Zustellvermerk") = .txtAdresszusatz.Text
            oRow.Item("Kunde_Strasse") = .txtStrasse.Text
            oRow.Item("Kunde_PLZ") = .txtPLZ.Text
            oRow.Item("Kunde_Ort") = .txtOrt.Text
            ' When nothing is selected in the combo, the column is left unchanged rather than
            ' cleared; the same holds for the nationality combo below.
            If .cmbRechtsform.SelectedIndex <> -1 Then oRow.Item("Rechtsform") = .cmbRechtsform.Text
            oRow.Item("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow.Item("Handelsregister") = .txtHandelsregistereintrag.Text
            oRow.Item("Geburtsdatum") = .dtmGeburtsdatum.Text
            If .cmbStaatsangehoerigkeit.SelectedIndex <> -1 Then oRow.Item("Staatsangehoerigkeit") = .cmbStaatsangehoerigkeit.Text
            oRow.Item("Telefon_privat") = .txtTelefon.Text
            ' The business phone column takes the text of the mobile field.
            oRow.Item("Telefon_geschaeftlich") = .txtMobil.Text
            ' The fax field is always written empty.
            oRow.Item("Telefax") = ""
            oRow.Item("EMail") = .txtMail.Text
            ' The new-customer field is the text that GetOptionString returns for the contract
            ' option group on the general questions tab.
            oRow.Item("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow.Item("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text
            oRow.Item("IBAN") = .txtIBAN.Text
            oRow.Item("BIC") = .txtBIC.Text
            oRow.Item("Bank_Name") = .txtBank.Text
            ' Only this routine writes the debit day and the fixed payment type "wiederkehrende
            ' Zahlungen"; Versicherungsnehmer_InsertFields leaves both columns untouched.
            oRow.Item("Abbuchungstag") = .cmbFaelligkeit.Text
            oRow.Item("ZahlungEinmaligWiederkehrend") = "wiederkehrende Zahlungen"
        End With

        ' Vermittler
        With oAntrag.objVertrieb
            oRow.Item("Vermittler_Vermittler1") = .txtVermittlerNr1.Text
            oRow.Item("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow.Item("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow.Item("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text
            oRow.Item("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow.Item("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow.Item("Vermittler_Inkasso") = .txtInkasso.Text
            oRow.Item("Vermittler_PIF") = .txtPIF.Text
            ' The shares are split only when a second broker is chosen, meaning the combo text
            ' differs from its NullText placeholder. The trackbar value is taken as the second
            ' broker's percentage. For example, 30 gives Ant1 = Format(0.7, "#,##0.0") and Ant2 =
            ' Format(0.3, ...), shown as "0,7" and "0,3" under a German culture. The separator
            ' follows the current culture, whereas the Else branch hard-codes a comma.
            If .cmbVermittler2.Text <> .cmbVermittler2.Properties.NullText Then
                Dim iTrach As Int16 = CType(.objTrackBarTeilung.Value, Int16)
                oRow.Item("Ant1") = Format((100 - iTrach) / 100, "#,##0.0")
                ' When the value is 0, Ant2 is not written, so it keeps its previous content
                ' (DBNull in a new row), while Ant1 becomes "1,0".
                If iTrach <> 0 Then oRow.Item("Ant2") = Format(iTrach / 100, "#,##0.0")
            Else
                ' Without a second broker, the first broker gets the whole share and Ant2 is
                ' cleared explicitly.
                oRow.Item("Ant1") = "1,0"
                oRow.Item("Ant2") = ""
            End If
        End With

        ' Exit Sub keeps the normal path from running into the error handler.
        Exit Sub
err_Dokument_InsertVermittler:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' If the first line is empty, it moves the second line up and clears the second line. Both
    ''' arguments are ByRef, so the caller's variables change: sA "" and sB "Hauptstr. 1" become
    ''' "Hauptstr. 1" and "". Each call moves text by only one position, so closing several gaps
    ''' takes one call per pair of adjacent lines.
    ''' </summary>
    Private Shared Sub ZeileHoch(ByRef sA As String, ByRef sB As String)
        If sA = "" Then
            sA = sB
            sB = ""
        End If
    End Sub

    ''' <summary>
    ''' Adds six columns for the lines of an address block. Columns.Add throws when a column name
    ''' already exists, so each Add routine may run only once per table.
    ''' </summary>
    Private Shared Sub Dokument_AddAnschrift(ByRef oDT As System.Data.DataTable)
        oDT.Columns.Add("Anschrift1")
        oDT.Columns.Add("Anschrift2")
        oDT.Columns.Add("Anschrift3")
        oDT.Columns.Add("Anschrift4")
        oDT.Columns.Add("Anschrift5")
        oDT.Columns.Add("Anschrift6")
    End Sub

    ''' <summary>
    ''' Creates every column that Dokument_InsertAntragskopf writes, plus others that neither Insert
    ''' routine here sets, such as Kunde_Nummer, Bank_Ort, Gesamtbeitrag360 and Kunde_Vorname_Name.
    ''' Those stay DBNull in a new row unless other code fills them.
    ''' </summary>
    Private Shared Sub Dokument_AddAntragskopf(ByRef oDT As System.Data.DataTable)
        oDT.Columns.Add("Kunde_AnredeKurz")
        oDT.Columns.Add("Kunde_Titel")
        oDT.Columns.Add("Kunde_NameAntrag")
        oDT.Columns.Add("Kunde_Zustellvermerk")
        oDT.Columns.Add("Kunde_Strasse")
        oDT.Columns.Add("Kunde_PLZ")
        oDT.Columns.Add("Kunde_Ort")
        oDT.Columns.Add("Rechtsform")
        oDT.Columns.Add("Geschaeftsfuehrer")
        oDT.Columns.Add("Handelsregister")
        oDT.Columns.Add("Geburtsdatum")
        oDT.Columns.Add("Staatsangehoerigkeit")
        oDT.Columns.Add("Telefon_privat")
        oDT.Columns.Add("Telefon_geschaeftlich")
        oDT.Columns.Add("Telefax")
        oDT.Columns.Add("EMail")
        oDT.Columns.Add("Neukunde")
        oDT.Columns.Add("Kunde_Nummer")
        oDT.Columns.Add("VersNr")
        oDT.Columns.Add("Vermittler_Vermittler1")
        oDT.Columns.Add("Vermittler_Partnerdaten1")
        oDT.Columns.Add("Ant1")
        oDT.Columns.Add("Vermittler_Vermittler2")
        oDT.Columns.Add("Vermittler_Partnerdaten2")
        oDT.Columns.Add("Ant2")
        oDT.Columns.Add("Vermittler_Betreuer")
        oDT.Columns.Add("Vermittler_BetreuerVD")
        oDT.Columns.Add("Vermittler_Inkasso")
        oDT.Columns.Add("Vermittler_PIF")
        oDT.Columns.Add("IBAN")
        oDT.Columns.Add("BIC")
        oDT.Columns.Add("Bank_Name")
        oDT.Columns.Add("Bank_Ort")
        oDT.Columns.Add("Abbuchungstag")
        oDT.Columns.Add("ZahlungEinmaligWiederkehrend")
        oDT.Columns.Add("Gesamtbeitrag360")
        oDT.Columns.Add("Kunde_Anrede")
        oDT.Columns.Add("Kunde_Name")
        oDT.Columns.Add("Kunde_AnsprechpartnerAntrag")
        oDT.Columns.Add("Kunde_Vorname")
        oDT.Columns.Add("Kunde_Vorname_Name")
        oDT.Columns.Add("Ansprache_Kunde")
    End Sub

    ''' <summary>
    ''' Adds no columns. The fields written by Versicherungsnehmer_InsertFields are the ones that
    ''' Dokument_AddAntragskopf creates, so that routine must run before this insert.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_AddCol(ByRef oDT As System.Data.DataTable)

    End Sub

    ''' <summary>
    ''' Same customer and broker mapping as Dokument_InsertAntragskopf, including the share split,
    ''' but it writes neither Abbuchungstag nor ZahlungEinmaligWiederkehrend.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        On Error GoTo err_Dokument_InsertVermittler

        ' Interessent
        With oAntrag.objInteressent
            If .cmbAnrede.SelectedIndex <> -1 And .cmbAnrede.Text <> "ohne Anrede" Then oRow.Item("Kunde_AnredeKurz") = .cmbAnrede.Text
            oRow.Item("Kunde_Titel") = .txtTitel.Text
            If .IstPrivatKunde Then
                oRow.Item("Kunde_NameAntrag") = .txtVorname.Text & " " & .txtName.Text
            Else
                oRow.Item("Kunde_NameAntrag") = .txtFirma1.Text & " " & .txtFirma2.Text
            End If
            oRow.Item("Kunde_Zustellvermerk") = .txtAdresszusatz.Text
            oRow.Item("Kunde_Strasse") = .txtStrasse.Text
            oRow.Item("Kunde_PLZ") = .txtPLZ.Text
            oRow.Item("Kunde_Ort") = .txtOrt.Text
            If .cmbRechtsform.SelectedIndex <> -1 Then oRow.Item("Rechtsform") = .cmbRechtsform.Text
            oRow.Item("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow.Item("Handelsregister") = .txtHandelsregistereintrag.Text
            oRow.Item("Geburtsdatum") = .dtmGeburtsdatum.Text
            If .cmbStaatsangehoerigkeit.SelectedIndex <> -1 Then oRow.Item("Staatsangehoerigkeit") = .cmbStaatsangehoerigkeit.Text
            oRow.Item("Telefon_privat") = .txtTelefon.Text
            oRow.Item("Telefon_geschaeftlich") = .txtMobil.Text
            oRow.Item("Telefax") = ""
            oRow.Item("EMail") = .txtMail.Text
            oRow.Item("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow.Item("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text
            oRow.Item("IBAN") = .txtIBAN.Text
            oRow.Item("BIC") = .txtBIC.Text
            oRow.Item("Bank_Name") = .txtBank.Text
        End With

        ' Vermittler
        With oAntrag.objVertrieb
            oRow.Item("Vermittler_Vermittler1") = .txtVermittlerNr1.Text
            oRow.Item("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow.Item("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow.Item("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text
            oRow.Item("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow.Item("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow.Item("Vermittler_Inkasso") = .txtInkasso.Text
            oRow.Item("Vermittler_PIF") = .txtPIF.Text
            ' The same share rule applies: the trackbar percentage goes to the second broker only
            ' when one is selected, and with 0 Ant2 is left unchanged.
            If .cmbVermittler2.Text <> .cmbVermittler2.Properties.NullText Then
                Dim iTrach As Int16 = CType(.objTrackBarTeilung.Value, Int16)
                oRow.Item("Ant1") = Format((100 - iTrach) / 100, "#,##0.0")
                If iTrach <> 0 Then oRow.Item("Ant2") = Format(iTrach / 100, "#,##0.0")
            Else
                oRow.Item("Ant1") = "1,0"
                oRow.Item("Ant2") = ""
            End If
        End With

        Exit Sub
err_Dokument_InsertVermittler:
        MsgBox(String.Format("Versicherungsnehmer_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds the contact block of the first broker; Vermittler_InsertFields fills these columns.
    ''' </summary>
    Private Shared Sub Vermittler_AddCol(ByRef oDT As System.Data.DataTable)
        oDT.Columns.Add("Vermittler_Name")
        oDT.Columns.Add("Vermittler_Anschrift1")
        oDT.Columns.Add("Vermittler_Anschrift2")
        oDT.Columns.Add("Vermittler_PLZ_Ort")
        oDT.Columns.Add("Vermittler_Telefon")
        oDT.Columns.Add("Vermittler_Telefax")
        oDT.Columns.Add("Vermittler_Mobil")
        oDT.Columns.Add("Vermittler_Mail")
        oDT.Columns.Add("Vermittler_Internet")
    End Sub

    ''' <summary>
    ''' Reads only the properties of broker 1 on the sales tab (the names ending in 1), so the
    ''' second broker's contact data never reaches the document.
    ''' </summary>
    Private Shared Sub Vermittler_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        On Error GoTo err_Dokument_InsertVermittler
        With oAntrag.objVertrieb
            oRow.Item("Vermittler_Name") = .NameVermittler1
            oRow.Item("Vermittler_Anschrift1") = .Anschrift1_1
            oRow.Item("Vermittler_Anschrift2") = .Anschrift1_2
            oRow.Item("Vermittler_PLZ_Ort") = .PLZ_Ort1
            oRow.Item("Vermittler_Telefon") = .Telefon1
            oRow.Item("Vermittler_Telefax") = .Telefax1
            oRow.Item("Vermittler_Mobil") = .Mobil1
            oRow.Item("Vermittler_Mail") = .EMail1
            oRow.Item("Vermittler_Internet") = .Internet1
        End With
        Exit Sub
err_Dokument_InsertVermittler:
        MsgBox(String.Format("Vermittler_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' fügt die Spalten der Geschäftsversicherung einer DataTable hinzu
    ''' </summary>
    ''' <param name="oDT">Referenz auf die DataTable</param>
    ''' <remarks>Die Spalten der DataTable müssen den entsprechenden Namen entsprechen
    ''' </remarks>
    Private Shared Sub Geschaeft_AddCol(ByRef oDT As System.Data.DataTable)
        ' Felder im globalen Textbaustein

        oDT.Columns.Add("Geschaeftsversicherung")
        ' Risk columns for the individual perils of the GG block (F, ED, LW, ST, BU, ELEM, plus
        ' UNRUHE and ANPRALL further down).
        oDT.Columns.Add("Risiko_GG_F")
        oDT.Columns.Add("Risiko_GG_ED")
        oDT.Columns.Add("Risiko_GG_LW")
        oDT.Columns.Add("Risiko_GG_ST")
        oDT.Columns.Add("Risiko_GG_BU")
        oDT.Columns.Add("Zone_ELEM")
        oDT.Columns.Add("Annahmevorbehalt")
        oDT.Columns.Add("Risiko_GG_ELEM")
        oDT.Columns.Add("GG_Opt1")
        oDT.Columns.Add("GG_Opt2")
        oDT.Columns.Add("GG_Summarisch")
        oDT.Columns.Add("Risiko_GG_UNRUHE")
        oDT.Columns.Add("Risiko_GG_ANPRALL")
        ' The numbered groups have different ranges: GG_VSU_2_, BS_2_ and BB_2_ run from 1 to 9,
        ' while Vorräte_Anz_2_ and Anz_2_ run from 1 to 7. Code that fills them in loops must keep
        ' to each group's own range.
        oDT.Columns.Add("GG_VSU_1")
        oDT.Columns.Add("GG_VSU_2")
        oDT.Columns.Add("GG_VSU_Waren")
        oDT.Columns.Add("GG_VSU_3")
        oDT.Columns.Add("GG_VSU_4")
        oDT.Columns.Add("GG_VSU_2_1")
        oDT.Columns.Add("GG_VSU_2_2")
        oDT.Columns.Add("GG_VSU_2_3")
        oDT.Columns.Add("GG_VSU_2_4")
        oDT.Columns.Add("GG_VSU_2_5")
        oDT.Columns.Add("GG_VSU_2_6")
        oDT.Columns.Add("GG_VSU_2_7")
        oDT.Columns.Add("GG_VSU_2_8")
        oDT.Columns.Add("GG_VSU_2_9")
        oDT.Columns.Add("Vorräte_Anz_2_1")
        oDT.Columns.Add("Vorräte_Anz_2_2")
        oDT.Columns.Add("Vorräte_Anz_2_3")
        oDT.Columns.Add("Vorräte_Anz_2_4")
        oDT.Columns.Add("Vorräte_Anz_2_5")
        oDT.Columns.Add("Vorräte_Anz_2_6")
        oDT.Columns.Add("Vorräte_Anz_2_7")
        oDT.Columns.Add("Anz_2_1")
        oDT.Columns.Add("Anz_2_2")
        oDT.Columns.Add("Anz_2_3")
        oDT.Columns.Add("Anz_2_4")
        oDT.Columns.Add("Anz_2_5")
        oDT.Columns.Add("Anz_2_6")
        oDT.Columns.Add("Anz_2_7")
        oDT.Columns.Add("BS_1")
        oDT.Columns.Add("BS_2_1")
        oDT.Columns.Add("BS_2_2")
        oDT.Columns.Add("BS_2_3")
        oDT.Columns.Add("BS_2_4")
        oDT.Columns.Add("BS_2_5")
        oDT.Columns.Add("BS_2_6")
        oDT.Columns.Add("BS_2_7")
        oDT.Columns.Add("BS_2_8")
        oDT.Columns.Add("BS_2_9")
        oDT.Columns.Add("BS_2")
        oDT.Columns.Add("BB_1")
        oDT.Columns.Add("BB_2_1")
        oDT.Columns.Add("BB_2_2")
        oDT.Columns.Add("BB_2_3")
        oDT.Columns.Add("BB_2_4")
        oDT.Columns.Add("BB_2_5")
        oDT.Columns.Add("BB_2_6")
        oDT.Columns.Add("BB_2_7")
        oDT.Columns.Add("BB_2_8")
        oDT.Columns.Add("BB_2_9")
        oDT.Columns.Add("BB_2")
        oDT.Columns.Add("BS_KBU")
        oDT.Columns.Add("BB_KBU")
        oDT.Columns.Add("BS_MBU")
        oDT.Columns.Add("BB_MBU")
        oDT.Columns.Add("GG_VSU_61")
        oDT.Columns.Add("BS_61")
        oDT.Columns.Add("BB_61")
        oDT.Columns.Add("GG_VSU_62")
        oDT.Columns.Add("BS_62")
        oDT.Columns.Add("BB_62")
        oDT.Columns.Add("BB_Juwelier")
        oDT.Columns.Add("GG_VSU")

        ' The BU block repeats the perils for BU, followed by the fields for the small and medium
        ' variants, the annual sum, the discount and the Haftzeit.
        oDT.Columns.Add("Risiko_BU_F")
        oDT.Columns.Add("Risiko_BU_ED")
        oDT.Columns.Add("Risiko_BU_LW")
        oDT.Columns.Add("Risiko_BU_ST")
        oDT.Columns.Add("Risiko_BU_ELEM")
        oDT.Columns.Add("GG_BU_Klein")
        oDT.Columns.Add("GG_VSU_BUk")
        oDT.Columns.Add("GG_VSU_BUm")
        oDT.Columns.Add("GG_BU_Mittlere")
        oDT.Columns.Add("ZusatzbedingungBU1")
        oDT.Columns.Add("ZusatzbedingungBU2")
        oDT.Columns.Add("BU_Jahressumme")
        oDT.Columns.Add("BU_Nachlass")
        oDT.Columns.Add("BU_Haftzeit")

        ' Six BesGef fields and four BesEin fields, each BesEin with its own GG_VSU_BE sum, plus a
        ' separate Terror field.
        oDT.Columns.Add("GG_BesGef_1")
        oDT.Columns.Add("GG_BesGef_2")
        oDT.Columns.Add("GG_BesGef_3")
        oDT.Columns.Add("GG_BesGef_4")
        oDT.Columns.Add("GG_BesGef_5")
        oDT.Columns.Add("GG_BesGef_6")
        oDT.Columns.Add("GG_BesEin_1")
        oDT.Columns.Add("GG_BesEin_2")
        oDT.Columns.Add("GG_BesEin_3")
        oDT.Columns.Add("GG_BesEin_4")
        oDT.Columns.Add("BesEin_Terror")
        oDT.Columns.Add("GG_VSU_BE1")
        oDT.Columns.Add("GG_VSU_BE2")
        oDT.Columns.Add("GG_VSU_BE3")
        oDT.Columns.Add("GG_VSU_BE4")

        ' Each of the two extra sum entries comes as a triple: a text, an option and a value
        ' column.
        oDT.Columns.Add("Text_SonstVSU1")
        oDT.Columns.Add("Option_SonstVSU1")
        oDT.Columns.Add("SonstVSU1")

        oDT.Columns.Add("Text_SonstVSU2")
        oDT.Columns.Add("Option_SonstVSU2")
        oDT.Columns.Add("SonstVSU2")

        oDT.Columns.Add("GG_SB_ED")
        oDT.Columns.Add("GG_SB_LW")
        oDT.Columns.Add("GG_SB_ST")

        ' NBI and NBU come in pairs for each of FE, ED, LW, ST and TE.
        oDT.Columns.Add("NBI_FE")
        oDT.Columns.Add("NBU_FE")
        oDT.Columns.Add("NBI_ED")
        oDT.Columns.Add("NBU_ED")
        oDT.Columns.Add("NBI_LW")
        oDT.Columns.Add("NBU_LW")
        oDT.Columns.Add("NBI_ST")
        oDT.Columns.Add("NBU_ST")
        oDT.Columns.Add("NBI_TE")
        oDT.Columns.Add("NBU_TE")

        oDT.Columns.Add("Jahresbeitrag_GG")

        ' The Bruchteil columns exist once as plain fields and once with the _VSU suffix, for ED,
        ' LW and ST each.
        oDT.Columns.Add("Bruchteil_ED")
        oDT.Columns.Add("Bruchteil_LW")
        oDT.Columns.Add("Bruchteil_ST")

        oDT.Columns.Add("Bruchteil_ED_VSU")
        oDT.Columns.Add("Bruchteil_LW_VSU")
        oDT.Columns.Add("Bruchteil_ST_VSU")

        oDT.Columns.Add("ErhoehungEntschaedigungsgrenzen")

        oDT.Columns.Add("Innenautomaten")

        oDT.Columns.Add("Basisjahr")
        oDT.Columns.Add("Stichtag")
        oDT.Columns.Add("StichtagTage")

        oDT.Columns.Add("AlternativanforderungenED")
        oDT.Columns.Add("HinweiseEMA")
        oDT.Columns.Add("Bauweise")

        oDT.Columns.Add("Mindestsicherungen")
        oDT.Columns.Add("WichtigeHinweise")

    End Sub

    ''' <summary>
    ''' Builds the container phrase from a count: 1 gives the singular, 0 gives the phrase without a
    ''' number, and any other value is inserted into the plural. For example, 3 gives "in 3
    ''' Wertschränken mit", and 2.5 gives "in 2,5 Wertschränken mit" under a German culture, because
    ''' the Decimal is formatted with the current culture.
    ''' </summary>
    Private Shared Function BehälterText(ByVal i As Decimal) As String
        If i = 1 Then
            Return "in einem Wertschrank mit"
        ElseIf i = 0 Then
            Return "im Wertschrank mit"
        Else
            Return String.Format("in {0} Wertschränken mit", i)
        End If
    End Function

    ''' <summary>
    ''' Returns an empty string for 0, so the template shows a blank instead of a zero. Other values
    ''' get thousands grouping and no decimals, so 1234 becomes "1.234" under a German culture and
    ''' 2.6 is rounded to "3".
    ''' </summary>
    Private Shared Function FormatAnzahlOhneNull(ByVal i As Decimal) As String

        If i = 0 Then
            Return ""
        Else
            Return Format(i, "#,##0")
        End If
    End Function

End Class
