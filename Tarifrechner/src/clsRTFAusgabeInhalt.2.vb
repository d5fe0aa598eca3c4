' Builds the text fields of a document data row from the state of an application form
' (frmAntragInhalt). The AddCol routines create string columns on a DataTable, and the matching
' InsertFields and InsertAnschrift routines read the form's controls and properties and write
' values under those same column names. The columns must therefore exist before a row is created
' and filled, because writing to an unknown column name raises an error. Entschaedigungsgrenzen
' puts together one multi-section text from the form's compensation settings. The routines that
' fill the row trap errors, show a message box and resume, so one failing field does not stop the
' others.
Imports DevExpress.RichEdit.Export
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class clsRTFAusgabeInhalt
#Region "Dokument_InsertFields"
    ''' <summary>
    ''' Returns one section for each line of insurance, and for each of its business-interruption
    ''' variants, whose compensation amount is above zero and whose switches are on. Each section is
    ''' a heading, a tab, "Erhöhung um", a line break and the text GetPDTexte builds from that
    ''' line's grid view.
    ''' </summary>
    Private Shared Function Entschaedigungsgrenzen(ByRef oAntrag As frmAntragInhalt) As String
        ' With Resume Next, a statement that fails is skipped and execution goes on with the next
        ' one. A section that raises an error is left out, and the function still returns whatever
        ' sOut holds by then.
        On Error Resume Next
        Dim sOut As String = ""
        With oAntrag
            ' VB's And evaluates every operand even when the first is already False, so all three
            ' controls are read on every call. A section needs the amount above zero, chkCalc_GG
            ' checked and the fire line checked.
            If .objSparteGewerbe.curCalc_EE_F.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_F.Checked Then
                sOut = sOut & "in der Feuerversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_F)
            End If
            ' A business-interruption section also needs its own chkGG_BU flag and the same line
            ' checkbox as the plain section. For example, with fire checked, chkCalc_GG checked,
            ' EE_F at 0, EE_BU_F at 500 and chkGG_BU_F checked, only the fire-interruption section
            ' appears.
            If .objSparteGewerbe.curCalc_EE_BU_F.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_F.Checked And .objSparteGewerbe.chkGG_BU_F.Checked Then
                sOut = sOut & "in der Feuer-Betriebsunterbrechungsversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_F_BU)
            End If
            If .objSparteGewerbe.curCalc_EE_ED.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_ED.Checked Then
                sOut = sOut & "in der Einbruchdiebstahlversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_ED)
            End If
            If .objSparteGewerbe.curCalc_EE_BU_ED.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_ED.Checked And .objSparteGewerbe.chkGG_BU_ED.Checked Then
                sOut = sOut & "in der Einbruchdiebstahl-Betriebsunterbrechungsversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_ED_BU)
            End If
            If .objSparteGewerbe.curCalc_EE_LW.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_LW.Checked Then
                sOut = sOut & "in der Leitungswasserversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_LW)
            End If
            If .objSparteGewerbe.curCalc_EE_BU_LW.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_LW.Checked And .objSparteGewerbe.chkGG_BU_LW.Checked Then
                sOut = sOut & "in der Leitungswasser-Betriebsunterbrechungsversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_LW_BU)
            End If
            If .objSparteGewerbe.curCalc_EE_ST.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_ST.Checked Then
                sOut = sOut & "in der Sturmversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_ST)
            End If
            If .objSparteGewerbe.curCalc_EE_BU_ST.DecimalValue > 0 And .chkCalc_GG.Checked And .objSparteGewerbe.chkCalc_ST.Checked And .objSparteGewerbe.chkGG_BU_ST.Checked Then
                sOut = sOut & "in der Sturm-Betriebsunterbrechungsversicherung" & vbTab & "Erhöhung um" & vbNewLine & _
                    GetPDTexte(.objGridViewPD_ST_BU)
            End If
        End With
        ' If no condition holds, the result is an empty string. Otherwise sections follow in the
        ' fixed order fire, fire-BU, burglary, burglary-BU, water, water-BU, storm, storm-BU, and
        ' nothing is placed between them except what GetPDTexte returns.
        Return sOut
    End Function
#End Region

#Region "Dokument_AddCol"
    ''' <summary>
    ''' Columns.Add with only a name creates String columns, named exactly as Dokument_InsertFields
    ''' writes them. This must run once per table before rows are added; adding a name that already
    ''' exists throws a DuplicateNameException.
    ''' </summary>
    Private Shared Sub Dokument_AddCol(ByRef oDT As System.Data.DataTable)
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
#End Region
#Region "Dokument_InsertFields"
    ''' <summary>
    ''' Fills the footer, version, tariff state, board names, today's date and the truthfulness
    ''' notice into a row whose columns Dokument_AddCol created.
    ''' </summary>
    Private Shared Sub Dokument_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        On Error GoTo L0

        With oAntrag

            ' The footer's right text depends only on the shared FremdLogo flag; the left footer
            ' is empty in both branches.
            If FremdLogo Then
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der "
            Else
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der Rentador Gruppe"
            End If

            ' The application version gets a suffix for each of the three known levels. For any
            ' other level, the Version cell keeps the new row's default value.
            If ApplicationLevel = Applikationsebene.GID Then
                oRow("Version") = My.Application.Info.Version.ToString & " gid"
            ElseIf ApplicationLevel = Applikationsebene.GSO Then
                oRow("Version") = My.Application.Info.Version.ToString & " gso"
            ElseIf ApplicationLevel = Applikationsebene.VFS Then
                oRow("Version") = My.Application.Info.Version.ToString & " vfs"
            End If

            oRow("Tarifstand") = .KonditionenStand
            oRow("Tarifierung") = .Vorgang
            oRow("Aufsichtsrat") = .Aufsichtsrat
            oRow("Vorstand1") = .Vorstand1
            oRow("Vorstand2") = .Vorstand2
            ' Today's local date is written with two-digit day and month and a four-digit year,
            ' separated by dots, independent of the culture's date format.
            oRow("Datum") = Format(Today, "dd.MM.yyyy")

            ' The first option of optVorschaeden selects the shorter notice. Any other index,
            ' including -1 when nothing is selected, selects the notice that also requires five
            ' claim-free years.
            If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten voraus."
            Else
                oRow("HinweisWahrheit") = "Der Vorschlag setzt die wahrheitsgemäße Angabe der abgefragten Risikodaten und die Schadensfreiheit bei dem zu versichernden Risiko in den letzten 5 Jahren voraus."
            End If

        End With

        Exit Sub
L0:
        ' The message shows this routine's name, a line break, the error number and its
        ' description. Resume Next then continues after the failing statement, so the remaining
        ' fields are still filled.
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
#End Region

#Region "Antrag_AddCol"
    ''' <summary>
    ''' Creates the String columns written by Antrag_InsertFields. Abgelehnt is created here but
    ''' this routine never writes it, so it keeps the row's default unless other code sets it.
    ''' </summary>
    Private Shared Sub Antrag_AddCol(ByRef oDT As System.Data.DataTable)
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
#End Region
#Region "Antrag_InsertFields"
    ''' <summary>
    ''' Maps the form's tariff options, lines of insurance, contract dates and term, payment method,
    ''' business type and risk location into display texts in the row. Empty strings stand for
    ''' choices that have no text.
    ''' </summary>
    Private Shared Sub Antrag_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        On Error GoTo L0
        Dim iCount As Int16
        Dim sOut As String

        With oAntrag
            ' The row keeps only the value written last. After this chain, the next statement
            ' always sets Produkt to the fixed combined product text, whichever tariff option is
            ' checked.
            If .optTarifNormaltarif.Checked Then
                oRow("Produkt") = "Gebündelte Geschäftsversicherung"
            ElseIf .optTarifGewerbe.Checked Then
                oRow("Produkt") = "Dialog Gewerbe - das Sicherheitspaket"
            ElseIf .optTarifSpezial.Checked Then
                oRow("Produkt") = "Dialog Gewerbe Spezial - das Sicherheitspaket"
            Else
                oRow("Produkt") = ""
            End If
            oRow("Produkt") = "Gebündelte Geschäftsversicherung/Juwelierdeklaration"

            If .optTarifNormaltarif.Checked Then
                oRow("ProduktGeschaeftsversicherung") = "Gebündelte Geschäftsversicherung"
            ElseIf .optTarifGewerbe.Checked Then
                oRow("ProduktGeschaeftsversicherung") = "Dynamische Sachversicherung"
            ElseIf .optTarifSpezial.Checked Then
                oRow("ProduktGeschaeftsversicherung") = "Dynamische Sachversicherung"
            Else
                oRow("ProduktGeschaeftsversicherung") = ""
            End If
            ' As with Produkt, this fixed text replaces whatever the chain above wrote.
            oRow("ProduktGeschaeftsversicherung") = "Gebündelte Geschäftsversicherung"

            If .optTarifNormaltarif.Checked Then
                oRow("ProduktGeschaeftsversicherungKlein") = "gebündelte Geschäftsversicherung"
            ElseIf .optTarifGewerbe.Checked Then
                oRow("ProduktGeschaeftsversicherungKlein") = "dynamische Sachversicherung"
            ElseIf .optTarifSpezial.Checked Then
                oRow("ProduktGeschaeftsversicherungKlein") = "dynamische Sachversicherung"
            Else
                oRow("ProduktGeschaeftsversicherungKlein") = ""
            End If

            ' Counts the chosen lines of insurance: the four from objSparteGewerbe plus glass from
            ' chkCalc_GL. The count gives 0 to 5.
            iCount = 0
            If .objSparteGewerbe.chkCalc_F.Checked Then iCount += 1
            If .objSparteGewerbe.chkCalc_ED.Checked Then iCount += 1
            If .objSparteGewerbe.chkCalc_LW.Checked Then iCount += 1
            If .objSparteGewerbe.chkCalc_ST.Checked Then iCount += 1
            If .chkCalc_GL.Checked Then iCount += 1

            ' With two or more lines, the lowercase product text is replaced by a list. For
            ' example, fire and storm checked gives "Beantragte Versicherungen:" followed by the
            ' lines "- Feuerversicherung" and "- Sturmversicherung". With zero or one line, the
            ' tariff-based text from above stays.
            If iCount > 1 Then
                sOut = "Alle aufgrund dieses Antrages abgeschlossene Versicherungen sind rechtlich selbständige und voneinander unabhängige Verträge."
                sOut = "Beantragte Versicherungen:"
                If .objSparteGewerbe.chkCalc_F.Checked Then sOut = sOut & vbNewLine & "- Feuerversicherung"
                If .objSparteGewerbe.chkCalc_ED.Checked Then sOut = sOut & vbNewLine & "- Einbruchdiebstahlversicherung"
                If .objSparteGewerbe.chkCalc_LW.Checked Then sOut = sOut & vbNewLine & "- Leitungswasserversicherung"
                If .objSparteGewerbe.chkCalc_ST.Checked Then sOut = sOut & vbNewLine & "- Sturmversicherung"
                If .chkCalc_GL.Checked Then sOut = sOut & vbNewLine & "- Glasversicherung"

                oRow("ProduktGeschaeftsversicherungKlein") = sOut
            End If

            ' Each target-group text starts with a line break so it can follow the product name on
            ' its own line. For the special tariff, the flags are tested in the order Gastro,
            ' Lebensmittel, Buero, and the first True flag wins.
            If .optTarifNormaltarif.Checked Then
                oRow("Produkt_Zielgruppe") = ""
            ElseIf .optTarifGewerbe.Checked Then
                oRow("Produkt_Zielgruppe") = vbNewLine & "für Geschäfte und Betriebe"
            ElseIf .optTarifSpezial.Checked Then
                If .SELEKTASpezialGastro Then
                    oRow("Produkt_Zielgruppe") = vbNewLine & "für Gastronomiebetriebe"
                ElseIf .SELEKTASpezialLebensmittel Then
                    oRow("Produkt_Zielgruppe") = vbNewLine & "für Lebensmittelhandelsbetriebe"
                ElseIf .SELEKTASpezialBuero Then
                    oRow("Produkt_Zielgruppe") = vbNewLine & "für Bürobetriebe"
                Else
                    oRow("Produkt_Zielgruppe") = ""
                End If
            Else
                oRow("Produkt_Zielgruppe") = ""
            End If

            oRow("Rechtsform") = .objInteressent.cmbRechtsform.Text
            ' JaNein receives True exactly when the first option of the respective radio group is
            ' selected, and False when any other option or none is selected.
            oRow("Versicherungen") = JaNein(.objVorversicherungenVorschaeden.optVorversicherung.SelectedIndex = 0)
            oRow("Vorschaeden") = JaNein(.objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0)
            oRow("Versicherungsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text
            oRow("Versicherungsablauf") = .objAllgemeineFragen.dtmVertragsende.Text
            oRow("Vertragsbeginn") = .objAllgemeineFragen.dtmVertragsbeginn.Text & " 12 Uhr"
            ' DateTime.AddMonths keeps the day of the month but clamps it to the target month's
            ' length. A start on the 31st of a month whose third following month has 30 days
            ' therefore ends on the 30th.
            oRow("VertragsbeginnPlus3Monate") = .objAllgemeineFragen.dtmVertragsbeginn.DateTime.AddMonths(3).ToString("dd.MM.yyyy") & " 12 Uhr"

            ' Index 0 means one year and index 1 means three years; index 2 (individual) and no
            ' selection leave the term empty, so only the unit text below describes them.
            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then  '3 Jahre
                oRow("Laufzeit") = "3"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then  '1 Jahr
                oRow("Laufzeit") = "1"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then  'Individuell
                oRow("Laufzeit") = ""
            Else
                oRow("Laufzeit") = ""
            End If

            If .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 1 Then  '3 Jahre
                oRow("Laufzeit_Einheit") = "Jahre"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0 Then  '1 Jahr
                oRow("Laufzeit_Einheit") = "Jahr"
            ElseIf .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2 Then  'Individuell
                ' The unit text for an individual term depends on the dates. An end earlier than
                ' the start plus three years gives "individuell". An end on or after that date
                ' gives the "mind. 3 Jahre" variant, so an end exactly three years after the start
                ' counts as at least three years.
                If CDate(.objAllgemeineFragen.dtmVertragsende.EditValue) < DateAdd(DateInterval.Year, 3, CDate(.objAllgemeineFragen.dtmVertragsbeginn.EditValue)) Then
                    oRow("Laufzeit_Einheit") = "individuell"
                Else
                    oRow("Laufzeit_Einheit") = "individuell (mind. 3 Jahre)"
                End If
            Else
                oRow("Laufzeit_Einheit") = ""
            End If

            ' With no payment option selected, the text stays empty. Otherwise the first option of
            ' optEinzugsermaechtigung (a direct-debit mandate) adds the SEPA suffix to every
            ' interval. Without a mandate, the monthly text says that monthly payment needs one.
            If .objAllgemeineFragen.optZahlweise.SelectedIndex = -1 Then
                oRow("Zahlungsweise") = ""
            ElseIf .objInteressent.optEinzugsermaechtigung.SelectedIndex = 0 Then
                Select Case .Zahlungsweise
                    Case frmAntragInhalt.enumZahlweise.Jahrlich
                        oRow("Zahlungsweise") = "jährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragInhalt.enumZahlweise.Halbjahrlich
                        oRow("Zahlungsweise") = "halbjährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragInhalt.enumZahlweise.Vierteljahrlich
                        oRow("Zahlungsweise") = "vierteljährlich (per SEPA - Lastschriftmandat)"
                    Case frmAntragInhalt.enumZahlweise.monatlich_Einzugsermaechtigung
                        oRow("Zahlungsweise") = "monatlich (per SEPA - Lastschriftmandat)"
                    Case Else
                        oRow("Zahlungsweise") = ""
                End Select
            Else
                Select Case .Zahlungsweise
                    Case frmAntragInhalt.enumZahlweise.Jahrlich
                        oRow("Zahlungsweise") = "jährlich"
                    Case frmAntragInhalt.enumZahlweise.Halbjahrlich
                        oRow("Zahlungsweise") = "halbjährlich"
                    Case frmAntragInhalt.enumZahlweise.Vierteljahrlich
                        oRow("Zahlungsweise") = "vierteljährlich"
                    Case frmAntragInhalt.enumZahlweise.monatlich_Einzugsermaechtigung
                        oRow("Zahlungsweise") = "monatlich (nur bei SEPA - Lastschriftmandat möglich)"
                    Case Else
                        oRow("Zahlungsweise") = ""
                End Select
            End If

            ' The free-text business description takes precedence. Only when it is empty does the
            ' main-risk combo text fill Betriebsart.
            If .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text = "" Then
                oRow("Betriebsart") = .cmbHauptwagnis.Text
            Else
                oRow("Betriebsart") = .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text
            End If

            If .Existenzgruender Then
                oRow("Existenzgruender") = "Existenzgründer"
            Else
                oRow("Existenzgruender") = ""
            End If

            oRow("Betriebsartenbeschreibung") = .objAllgemeineFragen.txtBetriebsartenbeschreibung.Text
            ' When the field is empty, this cell is never written, so it keeps the row's default
            ' value rather than an empty string.
            If .objAllgemeineFragen.txtKompetenztraegerBeitrag.Text <> "" Then
                oRow("KompetenztraegerBeitrag") = "in Absprache mit " & .objAllgemeineFragen.txtKompetenztraegerBeitrag.Text
            End If
            oRow("KompetenztraegerAnnahme") = .objAllgemeineFragen.txtKompetenztraegerAnnahme.Text

            oRow("RKZ") = .cmbRKZ.Text
            oRow("Navigator") = .cmbNavigator.Text

            oRow("Risikogruppe") = .txtRisikogruppe.Text
            oRow("Zone_ED") = .txtRisikozone.Text
            oRow("Sicherheitsklasse") = .txtSicherheitsklasse.Text

            oRow("Risiko_Strasse") = .objAllgemeineFragen.txtStrasse.Text
            ' The two parts are joined with a space and not trimmed. An empty postcode with town
            ' "X" therefore gives " X", unlike the customer's address line, which is trimmed.
            oRow("Risiko_PLZ_Ort") = String.Format("{0} {1}", .objAllgemeineFragen.txtPLZ.Text, .objAllgemeineFragen.txtOrt.Text)
            oRow("Risiko_PLZ") = .objAllgemeineFragen.txtPLZ.Text
            oRow("Risiko_Ort") = .objAllgemeineFragen.txtOrt.Text

            oRow("Anlagenliste") = .ListeAllerAnlage
            oRow("AnlagenlisteKurz") = .ListeAllerAnlageKurz

            ' A non-empty existing-contract number becomes "zu Vertrag " followed by the number;
            ' otherwise the cell is set to an empty string.
            If oAntrag.objAllgemeineFragen.txtVertrag.Text <> "" Then
                oRow("Bestandsvertrag") = "zu Vertrag " & oAntrag.objAllgemeineFragen.txtVertrag.Text
            Else
                oRow("Bestandsvertrag") = ""
            End If

        End With

        Exit Sub
L0:
        MsgBox(String.Format("Antrag_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
#End Region
#Region "Dokument_InsertAnschrift"
    ''' <summary>
    ''' Builds the salutation, the customer name and six address lines for a private person or a
    ''' company. It then closes empty gaps between the address lines before writing them into the
    ''' Anschrift columns.
    ''' </summary>
    Private Shared Sub Dokument_InsertAnschrift(ByRef oAntrag As frmAntragInhalt, ByRef oRow As System.Data.DataRow)
        On Error GoTo L0

        Dim bFirma As Boolean
        Dim bOhneAnrede As Boolean
        Dim bNatürlichePerson As Boolean

        With oAntrag.objInteressent

            Dim sAz1 As String = ""
            Dim sAz2 As String = ""
            Dim sAz3 As String = ""
            Dim sAz4 As String = ""
            Dim sAz5 As String = ""
            Dim sAz6 As String = ""
            Dim sAz7 As String = ""

            ' The salutation line is only used when an entry is selected and it is not "ohne
            ' Anrede"; "Firma" itself does become the first line.
            If .cmbAnrede.SelectedIndex <> -1 And Not .cmbAnrede.Text = "ohne Anrede" Then
                sAz1 = .cmbAnrede.Text
            End If
            bFirma = (.cmbAnrede.Text = "Firma")
            bOhneAnrede = (.cmbAnrede.Text = "ohne Anrede")
            ' Anything other than "Firma" or "ohne Anrede" counts as a natural person, including
            ' no selection at all with an empty combo text.
            bNatürlichePerson = Not bFirma And Not bOhneAnrede
            ' Only "Herr" and "Frau" produce a personal greeting with first and last name; every
            ' other text, including "Firma", gets the general greeting.
            Select Case .cmbAnrede.Text
                Case "Herr"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrter Herr {0} {1},", .txtVorname.Text, .txtName.Text)
                Case "Frau"
                    oRow("Ansprache_Kunde") = String.Format("Sehr geehrte Frau {0} {1},", .txtVorname.Text, .txtName.Text)
                Case Else
                    oRow("Ansprache_Kunde") = "Sehr geehrte Damen und Herren,"
            End Select

            If bNatürlichePerson Then
                ' Trim removes only outer spaces. No title with "Anna" and "Berg" gives " Anna
                ' Berg", trimmed to "Anna Berg". An empty first name with a title still leaves a
                ' double space inside.
                sAz2 = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
                oRow("Kunde_Vorname_Name") = String.Format("{2} {0} {1}", .txtVorname.Text, .txtName.Text, .txtTitel.Text).Trim
            Else
                sAz2 = .txtFirma1.Text
                sAz3 = .txtFirma2.Text
                sAz4 = .txtGeschäftsführer.Text
                oRow("Kunde_Vorname_Name") = String.Format("{0} {1}", .txtFirma1.Text, .txtFirma2.Text).Trim
            End If

            sAz5 = .txtStrasse.Text
            sAz6 = .txtAdresszusatz.Text
            sAz7 = String.Format("{0} {1}", .txtPLZ.Text, .txtOrt.Text).Trim

            ' ZeileHoch is applied to neighbouring line pairs from the top down in four passes of
            ' 6, 5, 4 and 3 calls, each pass stopping one pair earlier than the one before.
            ZeileHoch(sAz1, sAz2)
            ZeileHoch(sAz2, sAz3)
            ZeileHoch(sAz3, sAz4)
            ZeileHoch(sAz4, sAz5)
            ZeileHoch(sAz5, sAz6)
            ZeileHoch(sAz6, sAz7)

            ZeileHoch(sAz1, sAz2)
            ZeileHoch(sAz2, sAz3)
            ZeileHoch(sAz3, sAz4)
            ZeileHoch(sAz4, sAz5)
            ZeileHoch(sAz5, sAz6)

            ZeileHoch(sAz1, sAz2)
            ZeileHoch(sAz2, sAz3)
            ZeileHoch(sAz3, sAz4)
            ZeileHoch(sAz4, sAz5)

            ZeileHoch(sAz1, sAz2)
            ZeileHoch(sAz2, sAz3)
            ZeileHoch(sAz3, sAz4)

            ' Lines go to the row only through Anschrift1 to Anschrift6, and there is no seventh
            ' column. A non-empty postcode-and-town line is therefore always written into
            ' Anschrift6, replacing whatever sAz6 held after the passes.
            If sAz7 <> "" Then
                sAz6 = sAz7
            End If

            oRow("Anschrift1") = sAz1
            oRow("Anschrift2") = sAz2
            oRow("Anschrift3") = sAz3
            oRow("Anschrift4") = sAz4
            oRow("Anschrift5") = sAz5
            oRow("Anschrift6") = sAz6
        End With

        Exit Sub
L0:
        ' The message shows the routine name given in the text, the error number and its
        ' description. Resume Next then continues, so later address lines are still written.
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.ApplicationModal, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub
#End Region

End Class
