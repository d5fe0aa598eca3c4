Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Public Class clsRTFAusgabeHaft

#Region "Antrag Inhalte/Felder"

    ''' <summary>
    ''' Builds the six address lines and the letter greeting from the prospect control. Empty lines
    ''' are closed up so the address has no gaps.
    ''' </summary>
    Private Shared Sub Dokument_InsertAnschrift(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        ' After an error the message box is shown and Resume Next continues with the next
        ' statement, so the row can end up partly filled.
        On Error GoTo L0

        Dim bFirma As Boolean
        Dim bPrivatkunde As Boolean
        Dim bSonstige As Boolean

        Dim sAnrede As String
        Dim sNameFirma1 As String
        Dim sFirma2 As String
        Dim sVorstand_GF As String
        Dim sStrasse As String
        Dim sZustellvermerk As String
        Dim sPLZ_Ort As String

        Dim oIntressent As ucInteressent = oAntrag.objInteressent

        sAnrede = ""
        sNameFirma1 = ""
        sFirma2 = ""
        sVorstand_GF = ""
        sStrasse = ""
        sZustellvermerk = ""
        sPLZ_Ort = ""

        ' The salutation is used only when a list item is selected and it is not "ohne Anrede".
        If (oIntressent.cmbAnrede.SelectedIndex <> -1) And oIntressent.cmbAnrede.Text <> "ohne Anrede" Then
            sAnrede = oIntressent.cmbAnrede.Text
        End If

        bFirma = oIntressent.cmbAnrede.Text = "Firma"
        bPrivatkunde = oIntressent.cmbAnrede.Text = "ohne Anrede"
        bSonstige = Not bFirma And Not bPrivatkunde

        ' Only "Herr" and "Frau" get a personal greeting. "Firma", other entries and an empty
        ' selection get the general greeting.
        Select Case oIntressent.cmbAnrede.Text
            Case "Herr"
                oRow("Ansprache_Kunde") = String.Format("Sehr geehrter Herr {0} {1},", oIntressent.txtVorname.Text, oIntressent.txtName.Text)
            Case "Frau"
                oRow("Ansprache_Kunde") = String.Format("Sehr geehrte Frau {0} {1},", oIntressent.txtVorname.Text, oIntressent.txtName.Text)
            Case Else
                oRow("Ansprache_Kunde") = "Sehr geehrte Damen und Herren,"
        End Select

        If bSonstige Then
            ' The title comes first. Trim removes the leading space when the title is empty, e.g.
            ' "" + "Max" + "Muster" gives "Max Muster".
            sNameFirma1 = String.Format("{2} {0} {1}", oIntressent.txtVorname.Text, oIntressent.txtName.Text, oIntressent.txtTitel.Text).Trim()
            oRow("Kunde_Vorname_Name") = String.Format("{2} {0} {1}", oIntressent.txtVorname.Text, oIntressent.txtName.Text, oIntressent.txtTitel.Text).Trim()
        Else
            sNameFirma1 = oIntressent.txtFirma1.Text
            sFirma2 = oIntressent.txtFirma2.Text
            sVorstand_GF = oIntressent.txtGeschäftsführer.Text
            oRow("Kunde_Vorname_Name") = String.Format("{0} {1}", oIntressent.txtFirma1.Text, oIntressent.txtFirma2.Text).Trim()
        End If

        sStrasse = oIntressent.txtStrasse.Text
        sZustellvermerk = oIntressent.txtAdresszusatz.Text
        sPLZ_Ort = String.Format("{0} {1}", oIntressent.txtPLZ.Text, oIntressent.txtOrt.Text).Trim()

        ' Each pass moves a value up one slot into an empty slot above it. Four shorter passes
        ' close gaps of up to four lines. Example: "", Max, "", "", Weg 1, "", "12345 Ort" becomes
        ' Max, Weg 1, 12345 Ort. The order inside each pass must stay top to bottom.
        ZeileHoch(sAnrede, sNameFirma1)
        ZeileHoch(sNameFirma1, sFirma2)
        ZeileHoch(sFirma2, sVorstand_GF)
        ZeileHoch(sVorstand_GF, sStrasse)
        ZeileHoch(sStrasse, sZustellvermerk)
        ZeileHoch(sZustellvermerk, sPLZ_Ort)

        ZeileHoch(sAnrede, sNameFirma1)
        ZeileHoch(sNameFirma1, sFirma2)
        ZeileHoch(sFirma2, sVorstand_GF)
        ZeileHoch(sVorstand_GF, sStrasse)
        ZeileHoch(sStrasse, sZustellvermerk)

        ZeileHoch(sAnrede, sNameFirma1)
        ZeileHoch(sNameFirma1, sFirma2)
        ZeileHoch(sFirma2, sVorstand_GF)
        ZeileHoch(sVorstand_GF, sStrasse)

        ZeileHoch(sAnrede, sNameFirma1)
        ZeileHoch(sNameFirma1, sFirma2)
        ZeileHoch(sFirma2, sVorstand_GF)

        If sPLZ_Ort <> "" Then
            sZustellvermerk = sPLZ_Ort
        End If

        oRow("Anschrift1") = sAnrede
        oRow("Anschrift2") = sNameFirma1
        oRow("Anschrift3") = sFirma2
        oRow("Anschrift4") = sVorstand_GF
        oRow("Anschrift5") = sStrasse
        oRow("Anschrift6") = sZustellvermerk

        oIntressent = Nothing
        Exit Sub
L0:
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    Private Shared Sub Dokument_InsertVermittler(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo L0

        Dim o As ucVertrieb = oAntrag.objVertrieb
#Disable Warning BC42025 ' Accessing 'NameVermittler1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Name") = o.NameVermittler1
#Enable Warning BC42025 ' Accessing 'NameVermittler1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Anschrift1_1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Anschrift1") = o.Anschrift1_1
#Enable Warning BC42025 ' Accessing 'Anschrift1_1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Anschrift1_2' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Anschrift2") = o.Anschrift1_2
#Enable Warning BC42025 ' Accessing 'Anschrift1_2' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'PLZ_Ort1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_PLZ_Ort") = o.PLZ_Ort1
#Enable Warning BC42025 ' Accessing 'PLZ_Ort1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Telefon1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Telefon") = o.Telefon1
#Enable Warning BC42025 ' Accessing 'Telefon1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Telefax1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Telefax") = o.Telefax1
#Enable Warning BC42025 ' Accessing 'Telefax1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Mobil1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Mobil") = o.Mobil1
#Enable Warning BC42025 ' Accessing 'Mobil1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'EMail1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Mail") = o.EMail1
#Enable Warning BC42025 ' Accessing 'EMail1' via an instance is confusing, since it is 'Shared'; qualify with the class name
#Disable Warning BC42025 ' Accessing 'Internet1' via an instance is confusing, since it is 'Shared'; qualify with the class name
        oRow("Vermittler_Internet") = o.Internet1
#Enable Warning BC42025 ' Accessing 'Internet1' via an instance is confusing, since it is 'Shared'; qualify with the class name

        o = Nothing
        Exit Sub
L0:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Fills the customer, bank, payment and commission-split fields for the application header.
    ''' Any error is reported and skipped like above.
    ''' </summary>
    Private Shared Sub Dokument_InsertAntragskopf(ByRef oAntrag As frmAntragHaft, ByRef oRow As System.Data.DataRow)
        On Error GoTo L0

        Dim oIntressent As ucInteressent

        oIntressent = oAntrag.objInteressent
        ' AnredeKurz is not written when no salutation is selected or "ohne Anrede" is chosen.
        If (oIntressent.cmbAnrede.SelectedIndex <> -1) And oIntressent.cmbAnrede.Text <> "ohne Anrede" Then
            oRow("Kunde_AnredeKurz") = oIntressent.cmbAnrede.Text
        End If
        oRow("Kunde_Titel") = oIntressent.txtTitel.Text

        ' No Trim is applied here, so an empty second part leaves a trailing space.
        If oIntressent.IstPrivatKunde Then
            oRow("Kunde_NameAntrag") = String.Format("{0} {1}", oIntressent.txtVorname.Text, oIntressent.txtName.Text)
        Else
            oRow("Kunde_NameAntrag") = String.Format("{0} {1}", oIntressent.txtFirma1.Text, oIntressent.txtFirma2.Text)
        End If

        oRow("Kunde_Zustellvermerk") = oIntressent.txtAdresszusatz.Text
        oRow("Kunde_Strasse") = oIntressent.txtStrasse.Text
        oRow("Kunde_PLZ") = oIntressent.txtPLZ.Text
        oRow("Kunde_Ort") = oIntressent.txtOrt.Text

        If (oIntressent.cmbRechtsform.SelectedIndex <> -1) Then
            oRow("Rechtsform") = oIntressent.cmbRechtsform.Text
        End If

        oRow("Geschaeftsfuehrer") = oIntressent.txtGeschäftsführer.Text
        oRow("Handelsregister") = oIntressent.txtHandelsregistereintrag.Text

        oRow("Geburtsdatum") = oIntressent.dtmGeburtsdatum.Text

        If (oIntressent.cmbStaatsangehoerigkeit.SelectedIndex <> -1) Then
            oRow("Staatsangehoerigkeit") = oIntressent.cmbStaatsangehoerigkeit.Text
        End If

        oRow("Telefon_privat") = oIntressent.txtTelefon.Text
        oRow("Telefon_geschaeftlich") = oIntressent.txtMobil.Text
        oRow("Telefax") = ""
        oRow("EMail") = oIntressent.txtMail.Text

        oRow("Neukunde") = GetOptionString(oAntrag.objAllgemeineFragen.optVertrag)
        oRow("VersNr") = oAntrag.objAllgemeineFragen.txtVertrag.Text

        oRow("IBAN") = oIntressent.txtIBAN.Text
        oRow("BIC") = oIntressent.txtBIC.Text
        oRow("Bank_Name") = oIntressent.txtBank.Text

        oRow("Abbuchungstag") = oIntressent.cmbFaelligkeit.Text

        If oAntrag.oHaft.Einmalbeitrag = True Then
            oRow("ZahlungEinmaligWiederkehrend") = "eine einmalige Zahlung"
        Else
            oRow("ZahlungEinmaligWiederkehrend") = "wiederkehrende Zahlungen"
        End If

        oIntressent = Nothing

        ' The daily premium assumes a 360-day year and is rounded to two decimals, e.g. 1234.56 /
        ' 360 = 3.4293 becomes 3.43.
        oRow("Gesamtbeitrag360") = Round(oAntrag.curBruttoBeitragGesamt.DecimalValue / 360, 2)

        ' Vermittler
        Dim oVermittler As ucVertrieb = oAntrag.objVertrieb
        oRow("Vermittler_Vermittler1") = oVermittler.txtVermittlerNr1.Text
        oRow("Vermittler_Partnerdaten1") = oVermittler.txtPartnerdaten1.Text
        oRow("Vermittler_Vermittler2") = oVermittler.txtVermittlerNr2.Text
        oRow("Vermittler_Partnerdaten2") = oVermittler.txtPartnerdaten2.Text
        oRow("Vermittler_Betreuer") = oVermittler.txtBetreuer.Text
        oRow("Vermittler_BetreuerVD") = oVermittler.txtBetreuerVD.Text
        oRow("Vermittler_Inkasso") = oVermittler.txtInkasso.Text
        oRow("Vermittler_PIF") = oVermittler.txtPIF.Text
        ' A second agent counts only when the combo shows something other than its NullText. A
        ' Properties object that is not a RepositoryItemComboBox raises an error, which goes to
        ' the handler.
        If oVermittler.cmbVermittler2.Text <> DirectCast(oVermittler.cmbVermittler2.Properties, RepositoryItemComboBox).NullText Then
            ' The track bar value is the second agent's share in percent. For 30, Ant1 is 0.7 and
            ' Ant2 is 0.3, formatted by the current culture.
            Dim tbValue As Int16 = CShort(oVermittler.objTrackBarTeilung.Value)
            oRow("Ant1") = Format((100 - tbValue) / 100, "#,##0.0")
            ' At 0 percent Ant2 is not written at all.
            If tbValue <> 0 Then
                oRow("Ant2") = Format(tbValue / 100, "#,##0.0")
            End If
        Else
            ' The comma is hard-coded and matches German-culture output of Format.
            oRow("Ant1") = "1,0"
            oRow("Ant2") = ""
        End If
        oVermittler = Nothing
        Exit Sub
L0:
        MsgBox(String.Format("Dokument_InsertVermittler: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub

    ''' <summary>
    ''' Moves sB up into sA only when sA is exactly empty. A non-empty sA leaves both unchanged.
    ''' Whitespace counts as content.
    ''' </summary>
    Private Shared Sub ZeileHoch(ByRef sA As String, ByRef sB As String)
        If sA = "" Then
            sA = sB
            sB = ""
        End If
    End Sub

#End Region

End Class
