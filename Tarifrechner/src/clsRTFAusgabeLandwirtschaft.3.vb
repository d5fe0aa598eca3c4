' Copies the entries of the application form frmAntragLWFeuer into one DataRow, using named
' columns as fields for the generated document. Each section of the form has its own Shared
' routine. The *_Add* routines create the columns on the DataTable and must run before the
' matching insert routines, because writing to an unknown column name raises an error. The insert
' routines read controls on the form's sub-objects (objInteressent, objAllgemeineFragen,
' objVertrieb) and all write into the same row, so a later routine overwrites columns an earlier
' one set. Every insert routine traps errors, shows them in a message box and resumes at the next
' statement, so one failing field still leaves the rest of the row filled.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports System.Drawing
Imports DevExpress.Utils
Imports System.Windows.Forms
Partial Public Class clsRTFAusgabeLandwirtschaft


#Region "Dokument-Headings"


#End Region
#Region "Hilfsfunktionen"


#End Region


#Region "Antrag"


    ''' <summary>
    ''' Fills the contract-level fields: duration, payment mode, business type, risk location and
    ''' the existing-contract reference. Each column written here must already exist in oRow's
    ''' table.
    ''' </summary>
    Private Shared Sub Antrag_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        ' On any error the handler shows a critical message with the error number and description,
        ' then Resume Next continues after the failing assignment; the other insert routines below
        ' handle errors the same way.
        On Error GoTo Err_Insert
        With oAntrag
            'Textfelder ein-/eintragen
            oRow.Item("Rechtsform") = CType(.objInteressent.cmbRechtsform, DevExpress.XtraEditors.TextEdit).Text
            ' JaNein receives True when the first option (index 0) of the radio group is selected.
            oRow.Item("Versicherungen") = JaNein(.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0)
            oRow.Item("Vorschaeden") = JaNein(.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0)
            oRow.Item("Versicherungsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text
            oRow.Item("Versicherungsablauf") = .objAllgemeineFragen.dtmVertragsende.Text

            ' Unlike Versicherungsbeginn above, this field carries the start text with " 12 Uhr"
            ' appended.
            oRow.Item("Vertragsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text & " 12 Uhr"
            ' AddMonths keeps the day where possible and otherwise clamps it to the last day of
            ' the target month: a start on the 31st whose third-following month has 30 days lands
            ' on the 30th. The explicit dd.MM.yyyy format does not depend on the editor's display
            ' format.
            oRow.Item("VertragsbeginnPlus3Monate") = .objAllgemeineFragen.dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 12 Uhr"

            ' Index 0 maps to "1"/"Jahr" and index 1 to "3"/"Jahre". Index 2 (individual duration)
            ' and no selection leave the number empty.
            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then
                oRow.Item("Laufzeit") = "3"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then
                oRow.Item("Laufzeit") = "1"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then
                oRow.Item("Laufzeit") = ""
            Else
                oRow.Item("Laufzeit") = ""
            End If

            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then
                oRow.Item("Laufzeit_Einheit") = "Jahre"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then
                oRow.Item("Laufzeit_Einheit") = "Jahr"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then
                ' For an individual duration the unit text depends on the dates. An end date two
                ' years after the start is earlier than start plus three years and gives
                ' "individuell". An end exactly three or more years later gives "individuell
                ' (mind. 3 Jahre)".
                If CDate(CType(.objAllgemeineFragen.dtmVertragsende, DevExpress.XtraEditors.BaseEdit).EditValue) < DateAdd(DateInterval.Year, 3, CDate(CType(.objAllgemeineFragen.dtmVertragsbeginn, DevExpress.XtraEditors.BaseEdit).EditValue)) Then
                    oRow.Item("Laufzeit_Einheit") = "individuell"
                Else
                    oRow.Item("Laufzeit_Einheit") = "individuell (mind. 3 Jahre)"
                End If
            Else
                oRow.Item("Laufzeit_Einheit") = ""
            End If

            'Controls
            If .objAllgemeineFragen.optZahlweise.SelectedIndex = -1 Then
                oRow.Item("Zahlungsweise") = ""
            ElseIf .objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                Select Case .Zahlungsweise
                    Case frmAntragLWFeuer.MyEnum.jaehrlich
                        oRow.Item("Zahlungsweise") = "jährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragLWFeuer.MyEnum.halbjaehrlich
                        oRow.Item("Zahlungsweise") = "halbjährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragLWFeuer.MyEnum.vierteljaehrlich
                        oRow.Item("Zahlungsweise") = "vierteljährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragLWFeuer.MyEnum.monatlich
                        oRow.Item("Zahlungsweise") = "monatlich (per SEPA - Lastschriftmandat)"
                    Case Else
                        oRow.Item("Zahlungsweise") = ""
                End Select
            Else
                Select Case .Zahlungsweise
                    Case frmAntragLWFeuer.MyEnum.jaehrlich
                        oRow.Item("Zahlungsweise") = "jährlich"
                    Case frmAntragLWFeuer.MyEnum.halbjaehrlich
                        oRow.Item("Zahlungsweise") = "halbjährlich"
                    Case frmAntragLWFeuer.MyEnum.vierteljaehrlich
                        oRow.Item("Zahlungsweise") = "vierteljährlich"
                    Case frmAntragLWFeuer.MyEnum.monatlich
                        ' Without direct debit, monthly payment still prints, but with the note
                        ' that it is only possible with a SEPA mandate.
                        oRow.Item("Zahlungsweise") = "monatlich (nur bei SEPA - Lastschriftmandat möglich)"
                    Case Else
                        oRow.Item("Zahlungsweise") = ""
                End Select
            End If
            ' An empty description falls back to the displayed text of cmbHauptwagnis. The raw
            ' description is also written separately on the next line, even when empty.
            If .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text = "" Then
                oRow.Item("Betriebsart") = .cmbHauptwagnis.Text
            Else
                oRow.Item("Betriebsart") = .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text
            End If
            oRow.Item("Betriebsartenbeschreibung") = .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text
            ' When no name is entered, KompetenztraegerBeitrag is not written at all and keeps
            ' whatever the row already holds.
            If .objAllgemeineFragen.txtKompetenztraegerBeitrag.Text <> "" Then
                oRow.Item("KompetenztraegerBeitrag") = "in Absprache mit " & .objAllgemeineFragen.txtKompetenztraegerBeitrag.Text
            End If
            oRow.Item("KompetenztraegerAnnahme") = .objAllgemeineFragen.txtKompetenztraegerAnnahme.Text
            'Navigator ermitteln
            oRow.Item("RKZ") = .cmbRKZ.Text
            ' Only these three RKZ values set Navigator. Any other value leaves the column
            ' unchanged.
            If .cmbRKZ.Text = "51010" Then
                oRow.Item("Navigator") = "004285"
            End If
            If .cmbRKZ.Text = "51020" Then
                oRow.Item("Navigator") = "004294"
            End If
            If .cmbRKZ.Text = "51030" Then
                oRow.Item("Navigator") = "004288"
            End If

            oRow.Item("Risikogruppe") = .txtRisikogruppe.Text
            oRow.Item("Zone_ED") = .txtRisikozone.Text
            oRow.Item("Sicherheitsklasse") = .txtSicherheitsklasse.Text

            oRow.Item("Risiko_Strasse") = .objAllgemeineFragen.txtStrasse.Text
            ' The two parts are not trimmed, so an empty PLZ and Ort produce a single space. The
            ' customer address in Dokument_InsertAnschrift is trimmed instead.
            oRow.Item("Risiko_PLZ_Ort") = String.Format("{0} {1}", .objAllgemeineFragen.txtPLZ.Text, .objAllgemeineFragen.txtOrt.Text)
            oRow.Item("Risiko_PLZ") = .objAllgemeineFragen.txtPLZ.Text
            oRow.Item("Risiko_Ort") = .objAllgemeineFragen.txtOrt.Text
            oRow.Item("Anlagenliste") = .ListeAllerAnlage
            oRow.Item("AnlagenlisteKurz") = .ListeAllerAnlageKurz
            ' Writes an empty string explicitly for new business, so no stale value remains from
            ' earlier.
            If oAntrag.objAllgemeineFragen.txtVertrag.Text <> "" Then
                oRow.Item("Bestandsvertrag") = "zu Vertrag " & oAntrag.objAllgemeineFragen.txtVertrag.Text
            Else
                oRow.Item("Bestandsvertrag") = ""
            End If
        End With 'oAntrag
        Exit Sub
Err_Insert:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Nordwind Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Builds the salutation line and up to six address lines for the letter head. Empty lines are
    ''' moved out so that filled lines follow each other from Anschrift1 downward.
    ''' </summary>
    Private Shared Sub Dokument_InsertAnschrift(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo Err_Insert
        Dim blnPrivat, blnFirma, blnIstPrivatKunde As Boolean
        Dim sTmp1, sTmp2, sTmp3, sTmp4, sTmp5, sTmp6, sTmp7 As String
        'Textfelder ein-/eintragen
        With oAntrag.objInteressent
            sTmp1 = ""
            sTmp2 = ""
            sTmp3 = ""
            sTmp4 = ""
            sTmp5 = ""
            sTmp6 = ""
            sTmp7 = ""

            ' VB's And evaluates both sides. The first line gets the salutation only when one is
            ' selected and it is not "ohne Anrede".
            If Not (.cmbAnrede.SelectedIndex = -1) And Not (CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text = "ohne Anrede") Then
                sTmp1 = CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text
            End If
            ' Only "Firma" and "ohne Anrede" count as non-private. Any other salutation text,
            ' including "Herr" and "Frau", takes the private-person branch below.
            blnFirma = CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text = "Firma"
            blnPrivat = CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text = "ohne Anrede"
            blnIstPrivatKunde = Not blnFirma And Not blnPrivat
            ' Only "Herr" and "Frau" get a personal letter greeting. "Firma", "ohne Anrede" and
            ' anything else get the general greeting.
            Select Case CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text
                Case "Herr"
                    oRow.Item("Ansprache_Kunde") = String.Format("Sehr geehrter Herr {0} {1},", .txtVorname.Text, .txtName.Text)
                Case "Frau"
                    oRow.Item("Ansprache_Kunde") = String.Format("Sehr geehrte Frau {0} {1},", .txtVorname.Text, .txtName.Text)
                Case Else
                    oRow.Item("Ansprache_Kunde") = "Sehr geehrte Damen und Herren,"
            End Select


            'Hauptzeile
            'Privat --> 1 + 2
            'Firma  --> 1 (+ 2)


            If blnIstPrivatKunde Then
                ' The title comes first, and Trim removes the leading space when no title is
                ' given. Gaps inside the string stay, for example two spaces when the first name
                ' is empty.
                sTmp2 = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
                oRow.Item("Kunde_Vorname_Name") = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
            Else
                ' The non-private branch uses three lines: company name 1, company name 2 and
                ' managing director. Kunde_Vorname_Name joins only the two company names.
                sTmp2 = .txtFirma1.Text
                sTmp3 = .txtFirma2.Text
                sTmp4 = .txtGeschäftsführer.Text
                oRow.Item("Kunde_Vorname_Name") = String.Format("{0} {1}", .txtFirma1.Text, .txtFirma2.Text).Trim
            End If

            sTmp5 = .txtStrasse.Text
            sTmp6 = .txtAdresszusatz.Text
            ' Trim makes sTmp7 empty when both PLZ and Ort are empty, so that line can be moved
            ' out like the others.
            sTmp7 = String.Format("{0} {1}", .txtPLZ.Text, .txtOrt.Text).Trim
            ' Each ZeileHoch call moves the lower line up when the upper one is empty. Trace for
            ' "Firma", Firma1, empty Firma2, empty director, street, no addition, "PLZ Ort": after
            ' this pass the lines are Firma, Firma1, "", street, "", PLZ Ort.
            ZeileHoch(sTmp1, sTmp2)
            ZeileHoch(sTmp2, sTmp3)
            ZeileHoch(sTmp3, sTmp4)
            ZeileHoch(sTmp4, sTmp5)
            ZeileHoch(sTmp5, sTmp6)
            ZeileHoch(sTmp6, sTmp7)

            'Firma 3 --> 4
            ZeileHoch(sTmp1, sTmp2)
            ZeileHoch(sTmp2, sTmp3)
            ZeileHoch(sTmp3, sTmp4)
            ZeileHoch(sTmp4, sTmp5)
            ZeileHoch(sTmp5, sTmp6)

            'Firma 2 --> 3
            ZeileHoch(sTmp1, sTmp2)
            ZeileHoch(sTmp2, sTmp3)
            ZeileHoch(sTmp3, sTmp4)
            ZeileHoch(sTmp4, sTmp5)

            'Firma 1 entfällt (keine Vertriebspartnerzeile mehr)
            ZeileHoch(sTmp1, sTmp2)
            ZeileHoch(sTmp2, sTmp3)
            ZeileHoch(sTmp3, sTmp4)

            ' sTmp7 still holds text only if the sixth line was filled when the first pass reached
            ' it. In that case the PLZ/Ort text replaces sTmp6 in Anschrift6.
            If sTmp7 <> "" Then sTmp6 = sTmp7
            oRow.Item("Anschrift1") = sTmp1
            oRow.Item("Anschrift2") = sTmp2
            oRow.Item("Anschrift3") = sTmp3
            oRow.Item("Anschrift4") = sTmp4
            oRow.Item("Anschrift5") = sTmp5
            oRow.Item("Anschrift6") = sTmp6
        End With 'oAntrag.objInteressent
        Exit Sub
Err_Insert:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Nordwind Gewerbe Tarifrechner")
        Resume Next
    End Sub


    ''' <summary>
    ''' Fills the application-header fields for the customer, bank details and intermediaries,
    ''' including the split of shares between a first and a second intermediary.
    ''' </summary>
    Private Shared Sub Dokument_InsertAntragskopf(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo Err_Insert
        Dim iUser As Int16 'Anteil 2. Vermittler
        'Textfelder ein-/eintragen
        With oAntrag.objInteressent
            If Not (.cmbAnrede.SelectedIndex = -1) And Not (CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text = "ohne Anrede") Then
                oRow.Item("Kunde_AnredeKurz") = CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text
            End If
            oRow.Item("Kunde_Titel") = .txtTitel.Text
            If .IstPrivatKunde Then
                oRow.Item("Kunde_NameAntrag") = String.Concat(.txtVorname.Text, " ", .txtName.Text)
            Else
                oRow.Item("Kunde_NameAntrag") = String.Concat(.txtFirma1.Text, " ", .txtFirma2.Text)
            End If
            oRow.Item("Kunde_Zustellvermerk") = .txtAdresszusatz.Text

            oRow.Item("Kunde_Strasse") = .txtStrasse.Text
            oRow.Item("Kunde_PLZ") = .txtPLZ.Text
            oRow.Item("Kunde_Ort") = .txtOrt.Text

            ' Rechtsform and Staatsangehoerigkeit are written only when a combo entry is selected,
            ' so otherwise any earlier value in the row stays.
            If .cmbRechtsform.SelectedIndex <> -1 Then oRow.Item("Rechtsform") = CType(.cmbRechtsform, DevExpress.XtraEditors.TextEdit).Text
            oRow.Item("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow.Item("Handelsregister") = .txtHandelsregistereintrag.Text
            oRow.Item("Geburtsdatum") = .dtmGeburtsdatum.Text
            If .cmbStaatsangehoerigkeit.SelectedIndex <> -1 Then oRow.Item("Staatsangehoerigkeit") = CType(.cmbStaatsangehoerigkeit, DevExpress.XtraEditors.TextEdit).Text
            oRow.Item("Telefon_privat") = .txtTelefon.Text
            ' The business phone field takes the text of txtMobil. Telefax is always written
            ' empty.
            oRow.Item("Telefon_geschaeftlich") = .txtMobil.Text
            oRow.Item("Telefax") = ""
            oRow.Item("EMail") = .txtMail.Text
            oRow.Item("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow.Item("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text
            oRow.Item("IBAN") = .txtIBAN.Text
            oRow.Item("BIC") = .txtBIC.Text
            oRow.Item("Bank_Name") = .txtBank.Text
            ' The due-day combo's displayed text is written as-is, even with no selection.
            oRow.Item("Abbuchungstag") = CType(.cmbFaelligkeit, DevExpress.XtraEditors.TextEdit).Text
            oRow.Item("ZahlungEinmaligWiederkehrend") = "wiederkehrende Zahlungen"

        End With 'oAntrag.objInteressent
        With oAntrag.objVertrieb
            oRow.Item("Vermittler_Vermittler1") = .txtVermittlerNr1.Text

            oRow.Item("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow.Item("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow.Item("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text


            oRow.Item("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow.Item("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow.Item("Vermittler_Inkasso") = .txtInkasso.Text

            oRow.Item("Vermittler_PIF") = .txtPIF.Text

            ' A second intermediary counts as chosen when the combo shows something other than its
            ' NullText. For a track-bar value of 30, Ant1 is 0.7 and Ant2 is 0.3, formatted with
            ' one decimal and the current culture's separator.
            If CType(.cmbVermittler2, DevExpress.XtraEditors.TextEdit).Text <> .cmbVermittler2.Properties.NullText Then
                iUser = CShort(.objTrackBarTeilung.Value)
                oRow.Item("Ant1") = VB.Format((100 - iUser) / 100, "#,##0.0")
                ' Under Option Strict Off the Int16 is tested as a Boolean. A value of 0 skips
                ' Ant2 and leaves it as it was, while Ant1 becomes 1.0.
                If iUser Then
                    oRow.Item("Ant2") = VB.Format(iUser / 100, "#,##0.0")
                End If
            Else
                ' With no second intermediary the full share is written as the literal "1,0", with
                ' a comma regardless of culture, and Ant2 is cleared.
                oRow.Item("Ant1") = "1,0"
                oRow.Item("Ant2") = ""
            End If

        End With 'oAntrag.objVertrieb

        Exit Sub
Err_Insert:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Nordwind Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Takes both strings ByRef. If sA is empty, it receives sB and sB is emptied. Repeated calls
    ''' over adjacent pairs therefore shift filled lines upward.
    ''' </summary>
    Private Shared Sub ZeileHoch(ByRef sA As String, ByRef sB As String)
        'Freie Zeile nach der anderen entfernen
        ' 4 --> 3
        ' 3 --> 2 usw.
        If sA = "" Then
            sA = sB
            sB = ""
        End If
    End Sub

    ''' <summary>
    ''' Creates the six string columns that Dokument_InsertAnschrift fills. Adding a column name
    ''' that already exists throws, so this must run only once per table.
    ''' </summary>
    Private Shared Sub Dokument_AddAnschrift(ByRef oDT As DataTable)
        oDT.Columns.Add("Anschrift1")
        oDT.Columns.Add("Anschrift2")
        oDT.Columns.Add("Anschrift3")
        oDT.Columns.Add("Anschrift4")
        oDT.Columns.Add("Anschrift5")
        oDT.Columns.Add("Anschrift6")
    End Sub

    ''' <summary>
    ''' Besides the header fields, this also creates Ansprache_Kunde and Kunde_Vorname_Name.
    ''' Dokument_InsertAnschrift writes those two, so this must run before it as well. Columns.Add
    ''' with only a name creates String columns.
    ''' </summary>
    Private Shared Sub Dokument_AddAntragskopf(ByRef oDT As DataTable)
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
        oDT.Columns.Add("Kunde_Anrede")
        oDT.Columns.Add("Kunde_Name")
        oDT.Columns.Add("Kunde_AnsprechpartnerAntrag")
        oDT.Columns.Add("Kunde_Vorname")
        oDT.Columns.Add("Kunde_Vorname_Name")
        oDT.Columns.Add("Ansprache_Kunde")
    End Sub

#End Region
#Region "Versicherungsnehmer "

    ''' <summary>
    ''' Adds no columns. The columns Versicherungsnehmer_InsertFields writes are the ones created by
    ''' Dokument_AddAntragskopf.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_AddCol(ByRef oDT As DataTable)

    End Sub

    ''' <summary>
    ''' Writes the same customer, bank and intermediary fields as Dokument_InsertAntragskopf, except
    ''' Abbuchungstag and ZahlungEinmaligWiederkehrend. When both run on one row, the overlapping
    ''' columns get the same values again.
    ''' </summary>
    Private Shared Sub Versicherungsnehmer_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo Err_Insert
        Dim iUser As Int16 'Anteil 2. Vermittler
        With oAntrag.objInteressent

            If Not (.cmbAnrede.SelectedIndex = -1) And Not (CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text = "ohne Anrede") Then
                oRow.Item("Kunde_AnredeKurz") = CType(.cmbAnrede, DevExpress.XtraEditors.TextEdit).Text
            End If
            oRow.Item("Kunde_Titel") = .txtTitel.Text
            If .IstPrivatKunde Then
                oRow.Item("Kunde_NameAntrag") = String.Concat(.txtVorname.Text, " ", .txtName.Text)
            Else
                oRow.Item("Kunde_NameAntrag") = String.Concat(.txtFirma1.Text, " ", .txtFirma2.Text)
            End If
            oRow.Item("Kunde_Zustellvermerk") = .txtAdresszusatz.Text

            oRow.Item("Kunde_Strasse") = .txtStrasse.Text

            oRow.Item("Kunde_PLZ") = .txtPLZ.Text
            oRow.Item("Kunde_Ort") = .txtOrt.Text

            If .cmbRechtsform.SelectedIndex <> -1 Then oRow.Item("Rechtsform") = CType(.cmbRechtsform, DevExpress.XtraEditors.TextEdit).Text
            oRow.Item("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow.Item("Handelsregister") = .txtHandelsregistereintrag.Text
            oRow.Item("Geburtsdatum") = .dtmGeburtsdatum.Text
            If .cmbStaatsangehoerigkeit.SelectedIndex <> -1 Then oRow.Item("Staatsangehoerigkeit") = CType(.cmbStaatsangehoerigkeit, DevExpress.XtraEditors.TextEdit).Text
            oRow.Item("Telefon_privat") = .txtTelefon.Text
            oRow.Item("Telefon_geschaeftlich") = .txtMobil.Text
            oRow.Item("Telefax") = ""
            oRow.Item("EMail") = .txtMail.Text
            oRow.Item("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow.Item("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text
            oRow.Item("IBAN") = .txtIBAN.Text
            oRow.Item("BIC") = .txtBIC.Text
            oRow.Item("Bank_Name") = .txtBank.Text

        End With 'oAntrag.objInteressent
        With oAntrag.objVertrieb
            oRow.Item("Vermittler_Vermittler1") = .txtVermittlerNr1.Text

            oRow.Item("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text
            oRow.Item("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow.Item("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text


            oRow.Item("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow.Item("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow.Item("Vermittler_Inkasso") = .txtInkasso.Text

            oRow.Item("Vermittler_PIF") = .txtPIF.Text

            ' Uses the same share calculation as in Dokument_InsertAntragskopf: a track-bar value
            ' of 25 gives Ant1 0.75 formatted to one decimal and Ant2 0.25 formatted to one
            ' decimal.
            If CType(.cmbVermittler2, DevExpress.XtraEditors.TextEdit).Text <> .cmbVermittler2.Properties.NullText Then
                iUser = CShort(.objTrackBarTeilung.Value)
                oRow.Item("Ant1") = VB.Format((100 - iUser) / 100, "#,##0.0")
                If iUser Then
                    oRow.Item("Ant2") = VB.Format(iUser / 100, "#,##0.0")

                End If
            Else
                oRow.Item("Ant1") = "1,0"
                oRow.Item("Ant2") = ""
            End If
        End With 'oAntrag.objVertrieb

        Exit Sub
Err_Insert:
        MsgBox(String.Format("Versicherungsnehmer_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Nordwind Gewerbe Tarifrechner")
        Resume Next
    End Sub

#End Region
#Region "Vermittler "
    ''' <summary>
    ''' Creates the nine contact columns for the intermediary, filled by Vermittler_InsertFields.
    ''' </summary>
    Private Shared Sub Vermittler_AddCol(ByRef oDT As DataTable)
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
    ''' Copies only the first intermediary's contact data (the members ending in 1) from objVertrieb
    ''' into the row. The second intermediary is represented only by the number and partner-data
    ''' columns filled elsewhere.
    ''' </summary>
    Private Shared Sub Vermittler_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo Err_Insert
        With oAntrag.objVertrieb
            'Textfelder ein-/eintragen
            oRow.Item("Vermittler_Name") = .NameVermittler1
            oRow.Item("Vermittler_Anschrift1") = .Anschrift1_1
            oRow.Item("Vermittler_Anschrift2") = .Anschrift1_2
            oRow.Item("Vermittler_PLZ_Ort") = .PLZ_Ort1
            oRow.Item("Vermittler_Telefon") = .Telefon1
            oRow.Item("Vermittler_Telefax") = .Telefax1
            oRow.Item("Vermittler_Mobil") = .Mobil1
            oRow.Item("Vermittler_Mail") = .EMail1
            oRow.Item("Vermittler_Internet") = .Internet1

        End With 'oAntrag.objVertrieb
        Exit Sub
Err_Insert:
        MsgBox(String.Format("Vermittler_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Nordwind Gewerbe Tarifrechner")
        Resume Next
    End Sub
#End Region


End Class
