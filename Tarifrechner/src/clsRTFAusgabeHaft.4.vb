' Decides which named sections of the liability output document to drop, and declares the column
' layout of the DataTable that supplies its fields. Each of the three DelSelections methods reads
' control states from the frmAntragHaft form passed in. Each calls RemoveSelection with a section
' name when the matching option is off, unanswered or zero, and leaves a section alone when its
' condition fails. Each shared Dokument_Add helper appends a fixed group of String columns to one
' table, so the full schema comes from calling each helper once on that table. Each DelSelections
' method reports runtime errors in a message box and carries on with the next statement.
Imports System.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports ChilkatDotNet2

Partial Public Class clsRTFAusgabeHaft


  ''' <summary>
  ''' Strips the environmental-liability sections for options not chosen. The Gebinde sections
  ''' depend on where risk 873200 was entered. With page04Umwelt visible, only the combo on
  ''' objUHVUSVVersicherungsumfang counts, and only for GID. Otherwise the GID case still uses that
  ''' combo, while the non-GID case uses the checkbox and option group on objHaftDeckungskonzept.
  ''' </summary>
  Private Sub DelSelectionsUmwelt(ByRef oAntrag As frmAntragHaft)

    ' Any runtime error, such as a sub-object being Nothing, jumps to ErrExit, shows the message
    ' and resumes after the failing statement, so the remaining removals still run.
    On Error GoTo ErrExit
    With oAntrag
      ' Whole-section removals come first: each coverage block is dropped when its panel on the
      ' coverage concept is inactive.
      If .objHaftDeckungskonzept.grpGewaesserschaden.AktivesPanel = False Then RemoveSelection("Gewässerschadenhaftpflichtversicherung")
      If .objHaftDeckungskonzept.grpUHV01_04.AktivesPanel = False Then RemoveSelection("Umwelthaftpflichtversicherung")

      ' From here the leading dot means objHaftDeckungskonzept or the scope panel, so the form
      ' itself has to be named as oAntrag.
      With .objHaftDeckungskonzept
        ' On this branch only UHV_GebindeNicht, UHV_Gebinde_gid and UHV_Gebinde_Beitrag can
        ' survive, and UHV_WNR873200 is never removed.
        If oAntrag.page04Umwelt.PageVisible = True Then
          With oAntrag.objUHVUSVVersicherungsumfang

            ' A GID case with a combo entry selected means a container choice exists, so the
            ' "Nicht" text goes.
            If .chkRisiko873200.Checked = True And .cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True Then
              RemoveSelection("UHV_GebindeNicht")
            End If

            ' The fixed 2000 and 3000 variants come from the option group on the coverage concept,
            ' so on this branch they are always dropped.
            RemoveSelection("UHV_Gebinde2000")
            RemoveSelection("UHV_Gebinde3000")
            ' The IsGID = False term adds nothing, because the bracketed condition already
            ' requires IsGID. Both this test and the next keep their section only when the GID
            ' combo condition holds.
            If oAntrag.IsGID = False Or (.chkRisiko873200.Checked = True And .cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True) = False Then
              RemoveSelection("UHV_Gebinde_gid")
            End If
            If (.chkRisiko873200.Checked = True And .cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True) = False Then
              RemoveSelection("UHV_Gebinde_Beitrag")
            End If
          End With
        Else
          ' The 873200 risk line stays if the risk is available, or if a GID container was chosen
          ' in the combo.
          If .Risiko873200Verfuegbar = False And (oAntrag.objUHVUSVVersicherungsumfang.chkRisiko873200.Checked = True And oAntrag.objUHVUSVVersicherungsumfang.cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True) = False Then RemoveSelection("UHV_WNR873200")
          ' And binds tighter than Or, so this reads as (GID combo chosen) Or (non-GID option
          ' chosen); either case removes the "Nicht" text.
          If oAntrag.objUHVUSVVersicherungsumfang.chkRisiko873200.Checked = True And (oAntrag.objUHVUSVVersicherungsumfang.cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True) Or (.chkRisiko873200.Checked = True And .optRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = False) Then
            RemoveSelection("UHV_GebindeNicht")
          End If
          ' Example: non-GID, checkbox on, option index 1 keeps UHV_Gebinde3000 and
          ' UHV_Gebinde_Beitrag, and drops UHV_Gebinde2000, UHV_GebindeNicht and UHV_Gebinde_gid.
          If (.chkRisiko873200.Checked = True And .optRisiko873200.SelectedIndex = 0 And oAntrag.IsGID = False) = False Then
            RemoveSelection("UHV_Gebinde2000")
          End If
          If (.chkRisiko873200.Checked = True And .optRisiko873200.SelectedIndex = 1 And oAntrag.IsGID = False) = False Then
            RemoveSelection("UHV_Gebinde3000")
          End If
          If oAntrag.IsGID = False Or (oAntrag.objUHVUSVVersicherungsumfang.chkRisiko873200.Checked = True And oAntrag.objUHVUSVVersicherungsumfang.cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True) = False Then
            RemoveSelection("UHV_Gebinde_gid")
          End If
          ' The premium text stays when either path produced a container choice.
          If ((.chkRisiko873200.Checked = True And .optRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = False) Or (oAntrag.objUHVUSVVersicherungsumfang.chkRisiko873200.Checked = True And oAntrag.objUHVUSVVersicherungsumfang.cmbRisiko873200.SelectedIndex <> -1 And oAntrag.IsGID = True)) = False Then
            RemoveSelection("UHV_Gebinde_Beitrag")
          End If

        End If
        ' Availability flags gate the risk lines, and checkboxes gate their detail texts, each
        ' independently of the other.
        If .Risiko873300Verfuegbar = False Then RemoveSelection("UHV_WNR873300")

        If .chkRisiko873300.Checked = False Then RemoveSelection("UHV_WNR873300_Detail")
        If .chkRisiko021000.Checked = False Then RemoveSelection("UHV_WNR002100_Detail")

        If .Risiko877000Verfuegbar = False Then RemoveSelection("UHV_WNR877000")
        If .chkRisiko877000.Checked = False Then RemoveSelection("UHV_WNR877000_Detail")
      End With

      ' Options on the scope panel: each unchecked box drops its own detail section.
      With .objUHVUSVVersicherungsumfang
        If .chkUHVWasser01.Checked = False Then RemoveSelection("UHV_Wasser01_Detail")
        If .chkRisiko873100.Checked = False Then RemoveSelection("UHV_WNR873100_Detail")

        If .chkUHVSonst01.Checked = False Then RemoveSelection("UHV_Sonst01_Detail")
        If .objUHVWasser04.chkRisiko.Checked = False Then RemoveSelection("UHV_04")
        If .objUHVWasser05.chkRisiko.Checked = False Then RemoveSelection("UHV_05")
        If .objUHVWasser06.chkRisiko.Checked = False Then RemoveSelection("UHV_06")

        ' UHV_Altlasten1 follows the checkbox alone, while each of the other three is kept only
        ' for its own option index. Example: checked with index 2 keeps UHV_Altlasten1 and
        ' UHV_Altlasten3, and drops UHV_Altlasten and UHV_Altlasten2; unchecked drops all four.
        If .chkAltlastenausschluss.Checked = False Then RemoveSelection("UHV_Altlasten1")
        If (.optAltlastenausschluss.SelectedIndex = 0 And .chkAltlastenausschluss.Checked = True) = False Then RemoveSelection("UHV_Altlasten")
        If (.optAltlastenausschluss.SelectedIndex = 1 And .chkAltlastenausschluss.Checked = True) = False Then RemoveSelection("UHV_Altlasten2")
        If (.optAltlastenausschluss.SelectedIndex = 2 And .chkAltlastenausschluss.Checked = True) = False Then RemoveSelection("UHV_Altlasten3")

        ' The clause heading goes only when all four clauses are off; the single clauses are
        ' handled one by one below.
        If .chkUmweltKlausel01.Checked = False And .chkUmweltKlausel02.Checked = False And .chkUmweltKlausel03.Checked = False And .chkUmweltKlausel04.Checked = False Then RemoveSelection("UHV_Klauseln")
        If .chkUmweltKlausel01.Checked = False Then RemoveSelection("UHV_Klausel1")
        If .chkUmweltKlausel02.Checked = False Then RemoveSelection("UHV_Klausel2")
        If .chkUmweltKlausel03.Checked = False Then RemoveSelection("UHV_Klausel3")
        If .chkUmweltKlausel04.Checked = False Then RemoveSelection("UHV_Klausel4")
      End With

      ' The acceptance-reservation texts stay if any of the three questions has index 0 selected.
      ' An unanswered group (index -1) counts as not 0.
      If oAntrag.objAllgemeineFragen.optFrage04_01.SelectedIndex <> 0 And oAntrag.objAllgemeineFragen.optFrage04_02.SelectedIndex <> 0 And oAntrag.objAllgemeineFragen.optFrage04_03.SelectedIndex <> 0 Then
        RemoveSelection("Umwelt_Annahmevorbehalt1")
        RemoveSelection("Umwelt_Annahmevorbehalt2")
      End If

    End With
    Exit Sub
ErrExit:
    MsgBox(String.Format("DelSelectionsAllg: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
    ' Resume Next continues after the failing statement instead of leaving the sub, so several
    ' errors in one run show several message boxes.
    Resume Next
  End Sub


  ''' <summary>
  ''' Drops extension sections whose checkboxes on objPanelDeckungserweiterungen are all off.
  ''' </summary>
  Private Sub DelSelectionsDeckungserweiterungen(ByRef oAntrag As frmAntragHaft)

    On Error GoTo ErrExit
    With oAntrag
      With .objPanelDeckungserweiterungen
        If .chkDeckungserw01.Checked = False Then RemoveSelection("Nebenwagnisse")
        ' Auslandsschäden stays if either of its two checkboxes is on, and Selbstbehalten stays if
        ' any of the four boxes on the next line is on.
        If .chkDeckungserw02.Checked = False And .chkDeckungserw02b.Checked = False Then RemoveSelection("Auslandsschäden")
        If .chkSB_P.Checked = False And .chkSB_S.Checked = False And .chkSB_V.Checked = False And .chkDeckungserweiterungSBSV.Checked = False Then RemoveSelection("Selbstbehalten")
      End With
    End With
    Exit Sub
ErrExit:
    MsgBox(String.Format("DelSelectionsDeckungserweiterungen: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
    Resume Next
  End Sub

  ''' <summary>
  ''' Removes free-text, discount, payment-mode, premium and prior-claims sections that do not apply
  ''' to the current form state.
  ''' </summary>
  Private Sub DelSelectionsBeitragsberechnung(ByRef oAntrag As frmAntragHaft)

    On Error GoTo ErrExit
    With oAntrag

      With .objAllgemeineFragen
        ' Only a truly empty memo removes the section; whitespace-only text keeps it.
        If .memoVereinbarungen.Text = "" Then RemoveSelection("BesondereVereinbarungen")
        ' Beitrags- und Rechnungsdaten
        If .Laufzeitrabatt = False Then RemoveSelection("Dauernachlasszeile")
        ' The same flag gates both the plain line and its Antrag_ variant, so the two stay in
        ' step.
        If .Laufzeitrabatt = False Then RemoveSelection("Antrag_Dauernachlasszeile")
      End With
      ' Beitragszeile Zahlweise
      If .oHaft.Ratenzuschlag = False Or .oHaft.ZahlweiseZuschlagSatz <= 0 Then RemoveSelection("Ratenzahlungszuschlag")
      ' The sign of ZahlweiseZuschlagSatz picks the line. With Ratenzuschlag on, a rate of 3 keeps
      ' Ratenzahlungszuschlag and drops Zahlungsbonus, -2 does the reverse, and 0 drops both. With
      ' Ratenzuschlag off, both go.
      If .oHaft.Ratenzuschlag = False Or .oHaft.ZahlweiseZuschlagSatz >= 0 Then RemoveSelection("Zahlungsbonus")

      ' Beitragsberechnung: Zeilen ohne Beitrag löschen
      If .oUHV.NettojahresBeitrag = 0 Then
        RemoveSelection("Beitragszeile_USV")
      End If

      If .oPHV.NettojahresBeitrag = 0 Then
        RemoveSelection("Beitragszeile_PHV")
      End If

      If .oUHV.NettojahresBeitrag = 0 Then
        RemoveSelection("Antrag_Beitragszeile_USV")
      End If

      If .oPHV.NettojahresBeitrag = 0 Then
        RemoveSelection("Antrag_Beitragszeile_PHV")
      End If

      ' FB_Vorschaeden
      If .objVorversicherungenVorschaeden.optVorschaeden.SelectedIndex = 0 Then RemoveSelection("Vorschäden")

    End With
    Exit Sub
ErrExit:
    MsgBox(String.Format("DelSelectionsBeitragsberechnung: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
    Resume Next
  End Sub

  ''' <summary>
  ''' Adds the footer, document-info, company and header columns. Columns.Add with only a name
  ''' creates a String column and throws if that name already exists in oDT, so each Dokument_Add
  ''' helper may run only once per table.
  ''' </summary>
  Private Shared Sub Dokument_AddCol(ByRef oDT As DataTable)
    ' Fußzeile
    oDT.Columns.Add("Footer_Left")
    oDT.Columns.Add("Footer_Right")
    ' Dokumentinfos
    oDT.Columns.Add("Version")
    oDT.Columns.Add("Tarifstand")
    oDT.Columns.Add("Tarifierung")
    ' Adresse Haus
    oDT.Columns.Add("Aufsichtsrat")
    oDT.Columns.Add("Vorstand1")
    oDT.Columns.Add("Vorstand2")
    ' Kopfdaten
    oDT.Columns.Add("Datum")
    oDT.Columns.Add("Kunde_Vorname_Name")
    oDT.Columns.Add("Ansprache_Kunde")

  End Sub
  ''' <summary>
  ''' Adds six address-line columns numbered 1 to 6. None of them clash with the Vermittler_ names,
  ''' so this helper and Dokument_AddVermittler can run on the same table.
  ''' </summary>
  Private Shared Sub Dokument_AddAnschrift(ByRef oDT As DataTable)
    oDT.Columns.Add("Anschrift1")
    oDT.Columns.Add("Anschrift2")
    oDT.Columns.Add("Anschrift3")
    oDT.Columns.Add("Anschrift4")
    oDT.Columns.Add("Anschrift5")
    oDT.Columns.Add("Anschrift6")
  End Sub
  Private Shared Sub Dokument_AddVermittler(ByRef oDT As DataTable)
    ' Adresse Vermittler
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
  ''' Adds the application-header columns: customer data, two numbered sets of intermediary and
  ''' partner references, the support and collection fields, bank data and the total premium.
  ''' </summary>
  Private Shared Sub Dokument_AddAntragskopf(ByRef oDT As DataTable)
    ' Kunde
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
    ' zuständige Partneradresse (bei Haft evtl. Antragsteller, Vermittler oder Interner)
    oDT.Columns.Add("Vermittler_Partnerdaten1")
    oDT.Columns.Add("Ant1")

    ' 2. Vermittler und Partneradresse
    oDT.Columns.Add("Vermittler_Vermittler2")
    oDT.Columns.Add("Vermittler_Partnerdaten2")
    oDT.Columns.Add("Ant2")


    oDT.Columns.Add("Vermittler_Betreuer")
    oDT.Columns.Add("Vermittler_BetreuerVD")
    oDT.Columns.Add("Vermittler_Inkasso")
    oDT.Columns.Add("Vermittler_PIF")


    ' Bank
    oDT.Columns.Add("IBAN")
    oDT.Columns.Add("BIC")
    oDT.Columns.Add("Bank_Name")
    oDT.Columns.Add("Bank_Ort")
    oDT.Columns.Add("Abbuchungstag")
    oDT.Columns.Add("ZahlungEinmaligWiederkehrend")

    oDT.Columns.Add("Gesamtbeitrag360")
  End Sub

  ''' <summary>
  ''' Adds contract, premium-period, special-question, address and prior-history columns. Prior
  ''' insurances and prior claims each get exactly two numbered column sets, suffixes 1 and 2.
  ''' </summary>
  Private Shared Sub Dokument_AddRisiko(ByRef oDT As DataTable)
    ' Vertragsdaten
    oDT.Columns.Add("Produkt")
    oDT.Columns.Add("Betriebsart")
    oDT.Columns.Add("Tarifabschnitt")
    oDT.Columns.Add("Tarifposition")
    oDT.Columns.Add("Tarifbezeichnung")
    oDT.Columns.Add("Wagnisnummer")
    oDT.Columns.Add("SN_BHV")
    ' Kompetenzträger Beitrag
    oDT.Columns.Add("KompetenztraegerBeitrag")

    oDT.Columns.Add("RisikoHeader")
    oDT.Columns.Add("BetriebsartHeader")
    oDT.Columns.Add("AbweichendeBetriesart")
    ' Beitrags- und Rechnungsdaten
    oDT.Columns.Add("Laufzeit")
    oDT.Columns.Add("Zahlungsweise")
    oDT.Columns.Add("Vertragsbeginn")
    oDT.Columns.Add("Vertragsablauf")
    oDT.Columns.Add("VertragsbeginnPlus3Monate")
    oDT.Columns.Add("EinMonat")

    ' Spezielle Fragen
    oDT.Columns.Add("memoFrage01_01")
    oDT.Columns.Add("chkSaisonbetrieb")
    oDT.Columns.Add("txtVon")
    oDT.Columns.Add("txtBis")
    oDT.Columns.Add("chkMitversicherungFilialen")
    oDT.Columns.Add("ListeFilialen")
    oDT.Columns.Add("ListeBoote")

    ' Annahmevorbehalt Risiken
    oDT.Columns.Add("Versicherungssumme")
    oDT.Columns.Add("Selbstbehalt")
    oDT.Columns.Add("Bestandsvertrag")
    ' Objektadresse
    oDT.Columns.Add("RisikoStrasse")
    oDT.Columns.Add("RisikoPLZOrt")

    oDT.Columns.Add("FB_BEREITSNOCHNICHT")
    ' FB_Vorschaeden / strukturierte Vorversicherungsdaten
    oDT.Columns.Add("ListeVorversicherungen")
    oDT.Columns.Add("FB_Vorschaeden_KEINE")
    ' FB_Vorschaeden / strukturierte Vorschäden
    oDT.Columns.Add("ListeVorschäden")

    ' 2 Vorversicherungen
    oDT.Columns.Add("Vorversicherung_Sparte1")
    oDT.Columns.Add("Vorversicherung_Gesellschaft1")
    oDT.Columns.Add("Vorversicherung_VersNr1")
    oDT.Columns.Add("Vorversicherung_Ablauf1")
    oDT.Columns.Add("Vorversicherung_Kündigung1")
    oDT.Columns.Add("Vorversicherung_Sparte2")
    oDT.Columns.Add("Vorversicherung_Gesellschaft2")
    oDT.Columns.Add("Vorversicherung_VersNr2")
    oDT.Columns.Add("Vorversicherung_Ablauf2")
    oDT.Columns.Add("Vorversicherung_Kündigung2")

    ' 2 Vorschäden
    oDT.Columns.Add("Vorschäden_Sparte1")
    oDT.Columns.Add("Vorschäden_Gesellschaft1")
    oDT.Columns.Add("Vorschäden_VersNr1")
    oDT.Columns.Add("Vorschäden_Schadentag1")
    oDT.Columns.Add("Vorschäden_Schadenhöhe1")
    oDT.Columns.Add("Vorschäden_Unterbrechung1")
    oDT.Columns.Add("Vorschäden_Sparte2")
    oDT.Columns.Add("Vorschäden_Gesellschaft2")
    oDT.Columns.Add("Vorschäden_VersNr2")
    oDT.Columns.Add("Vorschäden_Schadentag2")
    oDT.Columns.Add("Vorschäden_Schadenhöhe2")
    oDT.Columns.Add("Vorschäden_Unterbrechung2")

  End Sub

  ''' <summary>
  ''' Adds one column per general-question field, named by question number. For example, 03_02 gets
  ''' its option column plus the sub-fields a1, a2 and a3.
  ''' </summary>
  Private Shared Sub Dokument_AddAllgFragen(ByRef oDT As DataTable)

    oDT.Columns.Add("optFrage01_03")
    oDT.Columns.Add("perFrage01_04")
    oDT.Columns.Add("curFrage01_05")
    oDT.Columns.Add("memoFrage01_06")

    oDT.Columns.Add("optFrage03_01")
    oDT.Columns.Add("memoFrage03_01a")
    oDT.Columns.Add("optFrage03_02")
    oDT.Columns.Add("txtFrage03_02a1")
    oDT.Columns.Add("txtFrage03_02a2")
    oDT.Columns.Add("perFrage03_02a3")
    oDT.Columns.Add("optFrage03_03")
    oDT.Columns.Add("memoFrage03_03a")
    oDT.Columns.Add("optFrage03_04")
    oDT.Columns.Add("memoFrage03_04a")
    oDT.Columns.Add("optFrage03_05")
    oDT.Columns.Add("memoFrage03_05a")

    oDT.Columns.Add("optJagdBestätigung")
    oDT.Columns.Add("optJagdKünftig")
  End Sub

  ''' <summary>
  ''' Adds two numbered sets of main-risk columns (suffixes 1 and 2) plus one Mindestbeitrag column
  ''' that is not numbered. Both Haft_Einheit columns are added together, between the two sets.
  ''' </summary>
  Private Shared Sub Dokument_AddHauptWagnis(ByRef oDT As DataTable)
    oDT.Columns.Add("Haft_Art1")
    oDT.Columns.Add("Haft_Wagnis1")
    oDT.Columns.Add("Haft_Menge1")
    oDT.Columns.Add("Haft_BS1")
    oDT.Columns.Add("Haft_Min1")
    oDT.Columns.Add("Haft_Beitrag1")
    oDT.Columns.Add("Mindestbeitrag")
    oDT.Columns.Add("Haft_Einheit1")
    oDT.Columns.Add("Haft_Einheit2")
    oDT.Columns.Add("Haft_Art2")
    oDT.Columns.Add("Haft_Wagnis2")
    oDT.Columns.Add("Haft_Menge2")
    oDT.Columns.Add("Haft_BS2")
    oDT.Columns.Add("Haft_Min2")
    oDT.Columns.Add("Haft_Beitrag2")
  End Sub

End Class
