' Copies the entries of the commercial building tariff form into named fields of a DataRow that
' feeds the RTF output. The fields cover glass insurance, flat-rate declaration amounts, footer
' and version data, the customer address block, broker contact data and the application header.
' Each Insert method reads panels or sub-objects of frmGewerbeGebäude and writes formatted text
' into columns of the row. A suffix sNr keeps repeated sections apart by location or building, and
' Dokument_AddPD must create the declaration columns with the same suffix before Dokument_InsertPD
' fills them. Runtime errors open a modal message box and resume at the next statement, so one
' failing field does not stop the rest.
Partial Public Class clsRTFAusgabeGebaeude
    Private Shared Sub Dokument_InsertGlas(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow, Optional ByVal sNr As String = "_g01", Optional ByVal iOrt As Short = 0, Optional ByVal iGebäude As Short = 0)

        Dim oItem As DevExpress.XtraLayout.LayoutControlItem
        Dim pnlGlas As panelGebäudeGlas

        On Error GoTo Dokument_InsertVermittler_Error

        ' The tariff array is flat, with a stride of five per location: iOrt=1 and iGebäude=2 read
        ' slot 7. Only the first glass item is used.
        oItem = oAntrag.m_arrTarifierung(iOrt * 5 + iGebäude).Glas(0)
        ' If the layout item holds some other control, the row's glass fields are left untouched.
        If TypeOf oItem.Control Is panelGebäudeGlas Then
            pnlGlas = oItem.Control
            With pnlGlas

                If .chkGlasI.Checked Then
                    oRow("GL_Berechnung" & sNr) = "Verglasung des gesamten Gebäudes"
                    oRow("GL_BS1" & sNr) = FormatUnit(.curBeitragsatzI.Text, "‰")
                    oRow("GL_NB1" & sNr) = FormatUnit(.curBeitragI.Text, "EUR")
                    oRow("GL_Hinweis" & sNr) = ""
                Else
                    If .chkGlasIII.Checked Then
                        oRow("GL_Berechnung" & sNr) = "Verglasung von Gebäudeteilen oder Räumen allgemeinen Gebrauchs"
                        oRow("GL_BS1" & sNr) = FormatUnit(.bsBeitragsatzIII.Text, "‰")
                        oRow("GL_NB1" & sNr) = FormatUnit(.curBeitragIII.Text, "EUR")
                        ' The note breaks with line feeds, so it wraps as three lines in the
                        ' document.
                        oRow("GL_Hinweis" & sNr) = "nur soweit sie zu Räumen oder Gebäudeteilen gehören, die dem allgemeinen " & vbLf &
                                                   "Gebrauch dienen (z.B. in Treppenhäusern, Gemeinschaftskellern und Bodenräumen, " & vbLf &
                                                   "von Windfängen und Wetterschutzvorbauten)" & vbLf
                    Else
                        oRow("GL_Berechnung" & sNr) = ""
                        oRow("GL_BS1" & sNr) = ""
                        oRow("GL_NB1" & sNr) = ""
                        oRow("GL_Hinweis" & sNr) = ""
                    End If
                End If

                ' The remaining glass fields are written for every variant, including when neither
                ' checkbox is ticked.
                oRow("GL_VSU" & sNr) = FormatUnit(.curCalc_GG_VSU1.Text, "EUR")

                'Gewerbesonderrisiken
                oRow("GL_FL" & sNr) = FormatUnit(.intFlaecheIV.Text, "qm")
                oRow("GL_BS2" & sNr) = FormatUnit(.curBeitragsatzIV.Text, "EUR/qm")
                oRow("GL_NB2" & sNr) = FormatUnit(.curBeitragIV.Text, "EUR")
                ' The document gets "ein" or "kein" as a word to place in its sentence, not a
                ' boolean.
                If .chkNachlass624.Checked Then
                    oRow("GL_Büro" & sNr) = "ein"
                Else
                    oRow("GL_Büro" & sNr) = "kein"
                End If

                'Einschlüsse 
                oRow("GL_ZE1" & sNr) = FormatUnit(.curErhoehung1.Text, "EUR")
                oRow("GL_ZE2" & sNr) = FormatUnit(.curErhoehung2.Text, "EUR")
                oRow("GL_ZE3" & sNr) = FormatUnit(.curErhoehung3.Text, "EUR")
                oRow("GL_ZE4" & sNr) = FormatUnit(.curErhoehung4.Text, "EUR")
                oRow("GL_BSZE1" & sNr) = FormatUnit(.bsEinschluss1.Text, "EUR")
                oRow("GL_BSZE2" & sNr) = FormatUnit(.bsEinschluss2.Text, "EUR")
                oRow("GL_BSZE3" & sNr) = FormatUnit(.bsEinschluss3.Text, "EUR")
                oRow("GL_BSZE4" & sNr) = FormatUnit(.bsEinschluss4.Text, "EUR")
                oRow("GL_BZE1" & sNr) = FormatUnit(.curEinschluss1.Text, "EUR")
                oRow("GL_BZE2" & sNr) = FormatUnit(.curEinschluss2.Text, "EUR")
                oRow("GL_BZE3" & sNr) = FormatUnit(.curEinschluss3.Text, "EUR")
                oRow("GL_BZE4" & sNr) = FormatUnit(.curEinschluss4.Text, "EUR")

                'Sonnenkollektoren und Werbeanlagen
                oRow("GL_SKVSU" & sNr) = FormatUnit(.curErhoehungSonnenkollektoren.Text, "EUR")
                oRow("GL_SKBS" & sNr) = FormatUnit(.bsEinschlussSonnenkollektoren.Text, "EUR")
                oRow("GL_SKNB" & sNr) = FormatUnit(.curEinschlussSonnenkollektoren.Text, "EUR")
                oRow("GL_WAVSU" & sNr) = FormatUnit(.curErhoehungWerbeanlagen.Text, "EUR")
                oRow("GL_WABS" & sNr) = FormatUnit(.bsEinschlussWerbeanlagen.Text, "EUR")
                oRow("GL_WANB" & sNr) = FormatUnit(.curEinschlussWerbeanlagen.Text, "EUR")

                'Sonderkosten
                oRow("GL_EZEVSU" & sNr) = FormatUnit(.curGlasSonderkostenErhoehung.Text, "EUR")
                oRow("GL_EZEBS" & sNr) = FormatUnit(.bsGlasSonderkosten.Text, "EUR")
                oRow("GL_EZENB" & sNr) = FormatUnit(.curGlasSonderkostenBeitrag.Text, "EUR")

                'Nachlässe 
                oRow("GL_GNLS" & sNr) = FormatUnit(.perNL624.Text, "%")
                ' Unlike the other amounts, this one gets an empty unit, so no currency is
                ' appended.
                oRow("GL_GNLB" & sNr) = FormatUnit(.curNL624.Text, "")
                oRow("GL_SBNLS" & sNr) = FormatUnit(.perGlasSB.Text, "%")
                oRow("GL_SBNLB" & sNr) = FormatUnit(.curGlasSBBetrag.Text, "EUR")
                ' The combo entry "kein" is rewritten for the document. Any other deductible
                ' selection is printed as shown.
                If .cmbGlasSB.Text = "kein" Then
                    oRow("GL_SB" & sNr) = "nicht vereinbart"
                Else
                    oRow("GL_SB" & sNr) = .cmbGlasSB.Text
                End If

            End With
        End If

        Exit Sub

Dokument_InsertVermittler_Error:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        ' Resume Next continues with the statement after the failing one, so later fields are
        ' still filled and only the failed column keeps its previous value.
        Resume Next

    End Sub


    ''' <summary>
    ''' Creates the sixteen columns that Dokument_InsertPD writes, one sum and one premium per
    ''' clause. The defaults differ ("_o1" here, "_g01" there), so callers must pass the same suffix
    ''' to both. DataTable.Columns.Add throws on a duplicate name, so this runs once per suffix.
    ''' There is no error handler, so such an exception reaches the caller.
    ''' </summary>
    Private Shared Sub Dokument_AddPD(ByRef oDT As DataTable, Optional ByVal sNr As String = "_o1")

        oDT.Columns.Add("GG_PD_VSU_FEII2" & sNr)
        oDT.Columns.Add("GG_PD_NB_FEII2" & sNr)
        oDT.Columns.Add("GG_PD_VSU_FEIII12" & sNr)
        oDT.Columns.Add("GG_PD_NB_FEIII12" & sNr)
        oDT.Columns.Add("GG_PD_VSU_LWIII13a" & sNr)
        oDT.Columns.Add("GG_PD_NB_LWIII13a" & sNr)
        oDT.Columns.Add("GG_PD_VSU_LWIII13b" & sNr)
        oDT.Columns.Add("GG_PD_NB_LWIII13b" & sNr)
        oDT.Columns.Add("GG_PD_VSU_LWIII14" & sNr)
        oDT.Columns.Add("GG_PD_NB_LWIII14" & sNr)
        oDT.Columns.Add("GG_PD_VSU_LWIII15" & sNr)
        oDT.Columns.Add("GG_PD_NB_LWIII15" & sNr)
        oDT.Columns.Add("GG_PD_VSU_STIII12" & sNr)
        oDT.Columns.Add("GG_PD_NB_STIII12" & sNr)
        oDT.Columns.Add("GG_PD_VSU_STIII17" & sNr)
        oDT.Columns.Add("GG_PD_NB_STIII17" & sNr)

    End Sub

    ''' <summary>
    ''' Fills the columns created by Dokument_AddPD from the flat-rate declaration panel of the
    ''' location iOrt.
    ''' </summary>
    Private Shared Sub Dokument_InsertPD(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow, Optional ByVal sNr As String = "_g01", Optional ByVal iOrt As Short = 0, Optional ByVal iGebäude As Short = 0)

        Dim oItem As DevExpress.XtraLayout.LayoutControlItem
        Dim pnlPD As panelGebäudePauschaldeklaration

        On Error GoTo Dokument_InsertPD_Error

        ' The declaration panel belongs to the location, so the lookup uses iOrt alone, unlike the
        ' glass lookup that adds the building offset.
        oItem = oAntrag.m_arrVersicherungsorte(iOrt).Pauschaldeklaration(0)

        If TypeOf oItem.Control Is panelGebäudePauschaldeklaration Then
            pnlPD = oItem.Control
            With pnlPD
                ' GetErhöhung is queried by section code, clause and value kind. "cErhoehung" is
                ' formatted as whole euros and "cBeitrag" as euros with two decimals.
                oRow("GG_PD_VSU_FEII2" & sNr) = FormatX(.GetErhöhung("FE", "II.2.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_FEII2" & sNr) = FormatX(.GetErhöhung("FE", "II.2.", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_FEIII12" & sNr) = FormatX(.GetErhöhung("FE", "III.12.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_FEIII12" & sNr) = FormatX(.GetErhöhung("FE", "III.12.", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_LWIII13a" & sNr) = FormatX(.GetErhöhung("LW", "III.13.a)", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_LWIII13a" & sNr) = FormatX(.GetErhöhung("LW", "III.13.a)", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_LWIII13b" & sNr) = FormatX(.GetErhöhung("LW", "III.13.b)", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_LWIII13b" & sNr) = FormatX(.GetErhöhung("LW", "III.13.b)", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_LWIII14" & sNr) = FormatX(.GetErhöhung("LW", "III.14.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_LWIII14" & sNr) = FormatX(.GetErhöhung("LW", "III.14.", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_LWIII15" & sNr) = FormatX(.GetErhöhung("LW", "III.15.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_LWIII15" & sNr) = FormatX(.GetErhöhung("LW", "III.15.", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_STIII12" & sNr) = FormatX(.GetErhöhung("ST", "III.12.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_STIII12" & sNr) = FormatX(.GetErhöhung("ST", "III.12.", "cBeitrag"), "#,##0.00 EUR")
                oRow("GG_PD_VSU_STIII17" & sNr) = FormatX(.GetErhöhung("ST", "III.17.", "cErhoehung"), "#,##0 EUR")
                oRow("GG_PD_NB_STIII17" & sNr) = FormatX(.GetErhöhung("ST", "III.17.", "cBeitrag"), "#,##0.00 EUR")
            End With
        End If

        Exit Sub

Dokument_InsertPD_Error:
        MsgBox(String.Format("Dokument_InsertPD: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Fills the general document fields: footer text, program version, tariff state, process,
    ''' board names and today's date.
    ''' </summary>
    Private Shared Sub Dokument_InsertFields(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)

        On Error GoTo Dokument_InsertFields_Error

        With oAntrag

            If FremdLogo Then
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der "
            Else
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der Rentador Gruppe"
            End If
            ' Each of levels 1, 2 and 3 appends its own short tag to the assembly version. Any
            ' other level leaves "Version" unset.
            If ApplicationLevel = 1 Then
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
            ' The print date is the current day in day.month.year form, independent of the tariff
            ' state date.
            oRow("Datum") = Format(Today, "dd.MM.yyyy")
        End With

        Exit Sub

Dokument_InsertFields_Error:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Builds the salutation line and a six-line address block, then packs the non-empty lines
    ''' upward so the letter window shows no gaps.
    ''' </summary>
    Private Shared Sub Dokument_InsertAnschrift(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)

        On Error GoTo Dokument_InsertAnschrift_Error

        Dim bFIRMA As Boolean
        Dim bOhneAnrede As Boolean
        Dim bPRIVAT As Boolean
        Dim sA1 As String
        Dim sA2 As String
        Dim sA3 As String
        Dim sA4 As String
        Dim sA5 As String
        Dim sA6 As String
        Dim sZusatz As String

        With oAntrag.objInteressent

            sA1 = ""
            sA2 = ""
            sA3 = ""
            sA4 = ""
            sA5 = ""
            sA6 = ""
            sZusatz = ""

            ' No selection and "ohne Anrede" both leave the first address line empty.
            If Not (.cmbAnrede.SelectedIndex = -1) And Not (.cmbAnrede.Text = "ohne Anrede") Then
                sA1 = .cmbAnrede.Text
            End If
            bFIRMA = (.cmbAnrede.Text = "Firma")
            bOhneAnrede = (.cmbAnrede.Text = "ohne Anrede")
            ' Any salutation other than "Firma" or "ohne Anrede" counts as private, including when
            ' nothing is selected.
            bPRIVAT = Not bFIRMA And Not bOhneAnrede

            'Anschrift
            Select Case .cmbAnrede.Text
                Case "Herr"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrter Herr {0} {1},", .txtVorname.Text, .txtName.Text)
                Case "Frau"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrte Frau {0} {1},", .txtVorname.Text, .txtName.Text)
                Case Else
                    ' Every salutation except "Herr" and "Frau" gets the neutral plural greeting,
                    ' companies included.
                    oRow("Ansprache_Kunde") = "Sehr geehrte Damen und Herren,"
            End Select

            If bPRIVAT Then
                ' Trim removes the leading blank when no title is entered. A missing first name
                ' still leaves a double space inside.
                sA2 = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
                oRow("Kunde_Vorname_Name") = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
            Else
                sA2 = .txtFirma1.Text
                sA3 = .txtFirma2.Text
                sA4 = .txtGeschäftsführer.Text
                oRow("Kunde_Vorname_Name") = String.Format("{0} {1}", .txtFirma1.Text, .txtFirma2.Text).Trim
            End If

            sA5 = .txtStrasse.Text
            sA6 = .txtAdresszusatz.Text
            ' Postcode and town share one line, held apart from sA1–sA6 so it can be placed last.
            sZusatz = String.Format("{0} {1}", .txtPLZ.Text, .txtOrt.Text).Trim

            ' Each pass shifts lines upward by one where the line above is empty. Passes cover one
            ' line fewer each time. Example: "Herr", name, "", "", street, "", "PLZ Ort" becomes
            ' "Herr", name, "", street, "", "PLZ Ort" after pass one, then "Herr", name, street,
            ' "", "PLZ Ort", "" after pass two, then "Herr", name, street, "PLZ Ort", "", "" after
            ' pass three.
            ZeileHoch(sA1, sA2)
            ZeileHoch(sA2, sA3)
            ZeileHoch(sA3, sA4)
            ZeileHoch(sA4, sA5)
            ZeileHoch(sA5, sA6)
            ZeileHoch(sA6, sZusatz)

            ZeileHoch(sA1, sA2)
            ZeileHoch(sA2, sA3)
            ZeileHoch(sA3, sA4)
            ZeileHoch(sA4, sA5)
            ZeileHoch(sA5, sA6)

            ZeileHoch(sA1, sA2)
            ZeileHoch(sA2, sA3)
            ZeileHoch(sA3, sA4)
            ZeileHoch(sA4, sA5)

            ZeileHoch(sA1, sA2)
            ZeileHoch(sA2, sA3)
            ZeileHoch(sA3, sA4)

            ' sZusatz is still non-empty only when the first pass could not move it into sA6
            ' because that line was occupied. In that case it is written into the last line.
            If sZusatz <> "" Then
                sA6 = sZusatz
            End If

            oRow("Anschrift1") = sA1
            oRow("Anschrift2") = sA2
            oRow("Anschrift3") = sA3
            oRow("Anschrift4") = sA4
            oRow("Anschrift5") = sA5
            oRow("Anschrift6") = sA6

        End With

        Exit Sub

Dokument_InsertAnschrift_Error:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub


    ''' <summary>
    ''' Copies the contact data of the first broker into the document fields. Only the properties
    ''' numbered 1 are used.
    ''' </summary>
    Private Shared Sub Dokument_InsertVermittler(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)

        On Error GoTo Dokument_InsertVermittler_Error

        With oAntrag.objVertrieb
            oRow("Vermittler_Name") = .NameVermittler1
            oRow("Vermittler_Anschrift1") = .Anschrift1_1
            oRow("Vermittler_Anschrift2") = .Anschrift1_2
            oRow("Vermittler_PLZ_Ort") = .PLZ_Ort1
            oRow("Vermittler_Telefon") = .Telefon1
            oRow("Vermittler_Telefax") = .Telefax1
            oRow("Vermittler_Mobil") = .Mobil1
            oRow("Vermittler_Mail") = .EMail1
            oRow("Vermittler_Internet") = .Internet1
        End With

        Exit Sub

Dokument_InsertVermittler_Error:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub


    ''' <summary>
    ''' Fills the application header: customer identity, legal form, birth date, contact and bank
    ''' data, contract references and the broker numbers with their commission split.
    ''' </summary>
    Private Shared Sub Dokument_InsertAntragskopf(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow)

        On Error GoTo Dokument_InsertVermittler_Error

        Dim iVermittlerAnteil As Short

        With oAntrag.objInteressent
            ' The short salutation is only written for a real selection. Otherwise the column
            ' keeps whatever the row already holds.
            If Not (.cmbAnrede.SelectedIndex = -1) And Not (.cmbAnrede.Text = "ohne Anrede") Then
                oRow("Kunde_AnredeKurz") = .cmbAnrede.Text
            End If
            oRow("Kunde_Titel") = .txtTitel.Text
            ' The private/company choice here comes from IstPrivatKunde, not from the salutation
            ' as in the address block.
            If .IstPrivatKunde Then
                oRow("Kunde_NameAntrag") = .txtVorname.Text & " " & .txtName.Text
            Else
                oRow("Kunde_NameAntrag") = .txtFirma1.Text & " " & .txtFirma2.Text
            End If

            oRow("Kunde_Zustellvermerk") = .txtAdresszusatz.Text
            oRow("Kunde_Strasse") = .txtStrasse.Text
            oRow("Kunde_PLZ") = .txtPLZ.Text
            oRow("Kunde_Ort") = .txtOrt.Text

            ' Legal form and nationality are only written when an entry is selected, so free text
            ' without a selection is not printed.
            If Not (.cmbRechtsform.SelectedIndex = -1) Then
                oRow("Rechtsform") = .cmbRechtsform.Text
            End If

            oRow("Geschaeftsfuehrer") = .txtGeschäftsführer.Text
            oRow("Handelsregister") = .txtHandelsregistereintrag.Text

            oRow("Geburtsdatum") = .dtmGeburtsdatum.Text

            If Not (.cmbStaatsangehoerigkeit.SelectedIndex = -1) Then
                oRow("Staatsangehoerigkeit") = .cmbStaatsangehoerigkeit.Text
            End If

            oRow("Telefon_privat") = .txtTelefon.Text
            oRow("Telefon_geschaeftlich") = .txtMobil.Text
            oRow("Telefax") = ""
            oRow("EMail") = .txtMail.Text

            ' The new/existing customer answer and the contract number come from the general
            ' questions part of the form, not from the customer object.
            oRow("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
            oRow("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text

            oRow("IBAN") = .txtIBAN.Text
            oRow("BIC") = .txtBIC.Text
            oRow("Bank_Name") = .txtBank.Text
            oRow("Abbuchungstag") = .cmbFaelligkeit.Text

        End With

        With oAntrag.objVertrieb
            oRow("Vermittler_Vermittler1") = .txtVermittlerNr1.Text
            oRow("Vermittler_Partnerdaten1") = .txtPartnerdaten1.Text

            oRow("Vermittler_Vermittler2") = .txtVermittlerNr2.Text
            oRow("Vermittler_Partnerdaten2") = .txtPartnerdaten2.Text
            oRow("Vermittler_Betreuer") = .txtBetreuer.Text
            oRow("Vermittler_BetreuerVD") = .txtBetreuerVD.Text
            oRow("Vermittler_Inkasso") = .txtInkasso.Text
            oRow("Vermittler_PIF") = .txtPIF.Text

            ' A second broker counts as chosen when its combo no longer shows the null text. The
            ' track bar then holds the second broker's share in percent.
            If .cmbVermittler2.Text <> .cmbVermittler2.Properties.NullText Then
                iVermittlerAnteil = .objTrackBarTeilung.Value

                ' The percentage becomes a fraction with one decimal: a value of 30 gives 0,7 for
                ' the first broker and 0,3 for the second, with separators following the current
                ' culture.
                oRow("Ant1") = FormatX((100 - iVermittlerAnteil) / 100, "#,##0.0")
                ' With a share of 0, Ant2 is not written at all, so the column keeps its previous
                ' value instead of showing 0,0.
                If iVermittlerAnteil <> 0 Then
                    oRow("Ant2") = FormatX(iVermittlerAnteil / 100, "#,##0.0")
                End If
            Else
                ' Without a second broker, the first broker gets the full share as the literal
                ' "1,0" and Ant2 is cleared.
                oRow("Ant1") = "1,0"
                oRow("Ant2") = ""
            End If

        End With

        Exit Sub

Dokument_InsertVermittler_Error:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Moves sB up into sA when sA is empty and clears sB. Both are passed ByRef, so the caller's
    ''' variables change. If sA is not empty, nothing changes, even when sB is empty.
    ''' </summary>
    Private Shared Sub ZeileHoch(ByRef sA As String, ByRef sB As String)
        If sA = "" Then
            sA = sB
            sB = ""
        End If
    End Sub

End Class
