' Fills the columns of a DataTable row with text taken from the commercial building insurance
' form. The form supplies location and building data, and the panels hosted in its layout groups
' supply the tariff data. Each Add method creates string columns whose names end in a suffix such
' as "_g01" or "_o1", and each Insert method writes one location's or building's values into those
' columns of a single DataRow. Tariff slots are found at index iOrt * 5 + iGebäude, so location 1,
' building 2 reads slot 7. Columns for a suffix must be added before the matching Insert runs.
' Insert errors raise a message box and continue with the next statement, so one failing field
' stays empty while the others are still written.
Imports System.Drawing.Text


Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Services
Imports ChilkatDotNet2

Imports DevExpress.XtraEditors.XtraOpenFileDialog
Imports DevExpress.XtraRichEdit.Commands

Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.Printing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Partial Public Class clsRTFAusgabeGebaeude


   ''' <summary>
   ''' Writes location-level values for location iIndex: the address, an optional completion date,
   ''' silo or open-building premiums, the flat-declaration options and the natural-hazard zone. It
   ''' reads the first building's tariff slot of that location (iIndex * 5), so location 2 reads
   ''' slot 10.
   ''' </summary>
   Private Shared Sub Dokument_InsertVersscherungsorte(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow,
                                                       Optional sNr As String = "_o1", Optional iIndex As Short = 0)
      ' Any failing statement jumps to L0, which reports it and resumes after the failing line, so
      ' the remaining columns are still filled.
      On Error GoTo L0

      oRow("Versicherungsort" & sNr) = oAntrag.marrRisikoorte(iIndex).Risiko.Anschrift

      If oAntrag.Modell2 Or oAntrag.Modell3 Then
         ' The panel is the first item of the slot's layout group. The TypeOf test below skips the
         ' step when another control sits there.
         Dim oItem As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex * 5).Gebäude, LayoutGroup).Item(0), LayoutControlItem)
         If TypeOf (oItem.Control) Is panelGebäudeVersicherung Then
            With CType(oItem.Control, panelGebäudeVersicherung)
               ' Appends to the address written above, so this line needs the assignment at the
               ' top to have run first.
               oRow("Versicherungsort" & sNr) = oRow("Versicherungsort" & sNr) & " (voraussichtliches Fertigstellungsdatum: " & .dtmFertigstellung.Text & ")"
            End With
         End If
      End If

      ' Silo and open-building cases exclude each other. A silo fills the two silo lists and the
      ' FE and ST premiums. An open building fills FE, LW and ST premiums instead, and neither
      ' case fills the other's columns.
      If oAntrag.marrRisikoorte(iIndex).Risiko.IsSilo Then
         '11.04.2019: 2. Position mit Auflistung der Silos:
         Dim oItem As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex * 5).Gebäude, LayoutGroup).Item(0), LayoutControlItem)
         If TypeOf (oItem.Control) Is panelGebäudeVersicherung Then
            With CType(oItem.Control, panelGebäudeVersicherung)
               ' The leading newline makes each silo list start on its own line below its label in
               ' the output. The two boolean arguments select the FE list and the ST list
               ' respectively.
               oRow("SiloFE" & sNr) = vbNewLine & .GetListeSilos(True, False)
               oRow("SiloST" & sNr) = vbNewLine & .GetListeSilos(False, True)
               oRow("GG_PD_Silo" & sNr) = FormatCurrency(.PD_Beitrag_FE)
               oRow("GG_PD_SiloST" & sNr) = FormatCurrency(.PD_Beitrag_ST)
            End With
         End If
      Else
         If oAntrag.marrRisikoorte(iIndex).Risiko.IsOffen Then
            Dim oItem As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex * 5).Gebäude, LayoutGroup).Item(0), LayoutControlItem)
            If TypeOf (oItem.Control) Is panelGebäudeVersicherung Then
               With CType(oItem.Control, panelGebäudeVersicherung)
                  ' Shares the GG_PD_Silo and GG_PD_SiloST column names with the silo branch. Only
                  ' open buildings also get an LW premium.
                  oRow("GG_PD_Silo" & sNr) = FormatCurrency(.PD_Beitrag_FE)
                  oRow("GG_PD_SiloLW" & sNr) = FormatCurrency(.PD_Beitrag_LW)
                  oRow("GG_PD_SiloST" & sNr) = FormatCurrency(.PD_Beitrag_ST)
               End With
            End If
         End If
      End If


      ' The flat-declaration panel is looked up by location index directly, unlike the tariff
      ' array, which is spaced five slots per location.
      Dim oItem1 As LayoutControlItem = CType(CType(oAntrag.m_arrVersicherungsorte(iIndex).Pauschaldeklaration, LayoutGroup).Item(0), LayoutControlItem)
      If TypeOf (oItem1.Control) Is panelGebäudePauschaldeklaration Then
         With CType(oItem1.Control, panelGebäudePauschaldeklaration)
            oRow("GG_IBS" & sNr) = VereinbartNicht(.chkCalc_Opt1_Unruhen.Checked)
            oRow("GG_FRÜ" & sNr) = VereinbartNicht(.chkCalc_Opt2_Fahrzeuganprall.Checked)

            oRow("GG_LWZ1" & sNr) = VereinbartNicht(.chkCalc343_LW.Checked)
            ' The sum-insured column is only written when the option is ticked. Otherwise it stays
            ' empty, not zero.
            If .chkCalc343_LW.Checked Then
               oRow("GG_LWZ1VSU" & sNr) = FormatX(.curCalc343_VSU.DecimalValue, "#,##0 EUR")
            End If

            oRow("GG_LWZ2" & sNr) = VereinbartNicht(.chkCalc344_LW.Checked)
            If .chkCalc344_LW.Checked Then
               oRow("GG_LWZ2VSU" & sNr) = FormatX(.curCalc344_VSU.DecimalValue, "#,##0 EUR")
            End If


            oRow("GG_ELEM" & sNr) = VereinbartNicht(.chkCalc_Opt3_Elementar.Checked)
         End With
      End If


      Dim oItem2 As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iIndex * 5).Gebäude, LayoutGroup).Item(0), LayoutControlItem)
      If TypeOf (oItem2.Control) Is panelGebäudeVersicherung Then
         With CType(oItem2.Control, panelGebäudeVersicherung)
            ' The zone comes from the same first-building panel as the completion date and silo
            ' values.
            oRow("Zone_ELEM" & sNr) = .ElementarZone
         End With
      End If

      Exit Sub
L0:
      ' The message is shown once per failing statement, and Resume Next then carries on with the
      ' following line.
      MsgBox(String.Format("Dokument_InsertMietverlust: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
      Resume Next
   End Sub

   ''' <summary>
   ''' Creates one building's column set for the given suffix. Columns added by name only are of
   ''' type String, so every value written later is stored as text. Dokument_InsertGebäude writes
   ''' into these columns and also into the MV_BG columns, so Dokument_AddMietverlust must be called
   ''' for the same suffix as well.
   ''' </summary>
   Private Shared Sub Dokument_AddGebäude(ByRef oDT As DataTable, Optional sNr As String = "_g01")

      oDT.Columns.Add("Gebäude" & sNr)
      oDT.Columns.Add("Typ" & sNr)
      oDT.Columns.Add("Baujahr" & sNr)
      oDT.Columns.Add("RKZ" & sNr)
      oDT.Columns.Add("Navigator" & sNr)

      oDT.Columns.Add("Gebäudeversicherung" & sNr)
      oDT.Columns.Add("Berechnung" & sNr)
      oDT.Columns.Add("Ermittlung" & sNr)

      oDT.Columns.Add("VSU1" & sNr)
      oDT.Columns.Add("VSU2" & sNr)
      oDT.Columns.Add("VSU" & sNr)

      oDT.Columns.Add("GG_FE" & sNr)
      oDT.Columns.Add("GG_LW" & sNr)
      oDT.Columns.Add("GG_ST" & sNr)

      oDT.Columns.Add("GG_BG1" & sNr)
      oDT.Columns.Add("GG_BG2" & sNr)
      oDT.Columns.Add("GG_BG4" & sNr)
      oDT.Columns.Add("GG_BG6" & sNr)
      oDT.Columns.Add("GG_BG5" & sNr)

      oDT.Columns.Add("GG_SB_LW" & sNr)
      oDT.Columns.Add("GG_SB_ST" & sNr)

      oDT.Columns.Add("GG_BA_FGB" & sNr)
      oDT.Columns.Add("GG_nichtFGB50" & sNr)
   End Sub

   ''' <summary>
   ''' Writes one building's description and, when building insurance is agreed, its valuation
   ''' basis, sums insured, premiums, hazard surcharges and deductibles. The data comes from tariff
   ''' slot iOrt * 5 + iGebäude. When building insurance is not agreed, only "nicht vereinbart" is
   ''' written, and the detail columns stay empty.
   ''' </summary>
   Private Shared Sub Dokument_InsertGebäude(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow,
                                             Optional sNr As String = "_g01", Optional iOrt As Short = 0, Optional iGebäude As Short = 0)
      On Error GoTo L0

      oRow("Gebäude" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbHauptwagnis.Text

      ' The construction type appends a suffix to the building type. The two open-sided
      ' constructions name their material, and any other selection is marked as having no special
      ' construction.
      If oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbBauweise.Text = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)" Then
         oRow("Typ" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbGebaeudeTyp.Text & " mit offenen Seiten (Holz u./o. Weichdach)"
      ElseIf oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbBauweise.Text = "Gebäude mit offenen Seiten (massiv/hart)" Then
         oRow("Typ" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbGebaeudeTyp.Text & " mit offenen Seiten (massiv/hart)"
      Else
         oRow("Typ" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).cmbGebaeudeTyp.Text & " (keine besondere Bauweise)"
      End If

      oRow("Baujahr" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.marrGebaeude(iGebäude).txtGebaeudeBaujahr.Text
      ' RKZ and Navigator are indexed by building within the location's risk, not by tariff slot.
      oRow("RKZ" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.RKZ(iGebäude)
      oRow("Navigator" & sNr) = oAntrag.marrRisikoorte(iOrt).Risiko.Navigator(iGebäude)

      ' Example: location 0, building 3 reads tariff slot 3, and location 1, building 0 reads slot
      ' 5.
      Dim oItem As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iOrt * 5 + iGebäude).Gebäude, LayoutGroup).Item(0), LayoutControlItem)
      If TypeOf (oItem.Control) Is panelGebäudeVersicherung Then
         With CType(oItem.Control, panelGebäudeVersicherung)

            ' DatumBezug carries no suffix, so it is filled only once, from the first building
            ' "_g01". The table must already contain that column, because Dokument_AddGebäude does
            ' not add it.
            If (oAntrag.Modell2 Or oAntrag.Modell3) And sNr = "_g01" Then
               oRow("DatumBezug") = Format(.dtmFertigstellung.EditValue, "dd.MM.yyyy")
            End If

            If Not oAntrag.m_arrTarifierung(iOrt * 5 + iGebäude).RisikoGG Then
               oRow("Gebäudeversicherung" & sNr) = "nicht vereinbart"
            Else
               oRow("Gebäudeversicherung" & sNr) = "vereinbart"



               ' The valuation basis is chosen by the combo box text. Any text not listed yields
               ' an empty string, so the column is always written.
               Select Case .cmbBetriebsunterbrechung.Text
                  Case "gleitender Neuwert 1914"
                     ' The current sliding new-value factor is read from the tariff data node and
                     ' shown with two decimals.
                     oRow("Berechnung" & sNr) = "zum gleitenden Neuwert auf der Baupreisgrundlage des Jahres 1914" & vbLf & "derzeitiger gleitender Neuwertfaktor: " & Format(MyDec(ReadNode("/Haupttarif/gNWF")), "0.00")

                  Case "Wertzuschlagsklausel 1970"
                     oRow("Berechnung" & sNr) = "zum Neuwert nach Wertzuschlagsklausel (Preisbasis 1970: " & FormatX(.Grundsumme, "#,##0 EUR") & ")"

                  Case "Wertzuschlagsklausel 1980"
                     oRow("Berechnung" & sNr) = "zum Neuwert nach Wertzuschlagsklausel (Preisbasis 1980: " & FormatX(.Grundsumme, "#,##0 EUR") & ")"

                  Case "fester Neuwert"
                     oRow("Berechnung" & sNr) = "zum festen Neuwert"

                  Case "Zeitwert"
                     oRow("Berechnung" & sNr) = "zum Zeitwert"

                  Case Else
                     oRow("Berechnung" & sNr) = ""
               End Select

               ' There is no Case Else here, so an unlisted method leaves the Ermittlung column
               ' unset.
               Select Case .cmbErmittlungVSU.Text
                  Case "Angaben des Antragstellers"
                     oRow("Ermittlung" & sNr) = "Die Versicherungssumme wurde gemäß Angaben des Antragstellers festgelegt."
                  Case "Gutachten Bausachverständiger"
                     oRow("Ermittlung" & sNr) = "Die Versicherungssumme wurde gemäß Gutachten eines Bausachverständigen festgelegt." & vbLf & "Aufgrund der Wertermittlungsmethode soll für dieses Gebäude Unterversicherungsverzicht gelten."
                  Case "Gebäudewertermittlungsprogramm"
                     oRow("Ermittlung" & sNr) = "Die Versicherungssumme wurde mit Hilfe eines Gebäudewertermittlungsprogramm ermittelt." & vbLf & "Aufgrund der Wertermittlungsmethode soll für dieses Gebäude Unterversicherungsverzicht gelten."
                  Case "Wertermittlung nach Kubikmeter umbauter Raum"
                     oRow("Ermittlung" & sNr) = "Die Versicherungssumme wurde nach Kubikmeter umbauter Raum ermittelt."
               End Select

               ' Sums in 1914 marks are printed unconverted. Otherwise VSU1 is scaled by
               ' FaktorVSU, while VSU2 and VSU are printed as entered. Example: VSU1 1,000 with
               ' factor 2.5 gives 2,500 EUR.
               If .IsMark1914 Then
                  oRow("VSU1" & sNr) = FormatX(.curCalc_GG_VSU1.DecimalValue, "#,##0 Mark (1914)")
                  oRow("VSU2" & sNr) = FormatX(.curCalc_GG_VSU3.DecimalValue, "#,##0 Mark (1914)")
                  oRow("VSU" & sNr) = FormatX(.curCalc_GG_VSU.DecimalValue, "#,##0 Mark (1914)")
               Else
                  oRow("VSU1" & sNr) = FormatX(.curCalc_GG_VSU1.DecimalValue * .FaktorVSU, "#,##0 EUR")
                  oRow("VSU2" & sNr) = FormatX(.curCalc_GG_VSU3.DecimalValue, "#,##0 EUR")
                  oRow("VSU" & sNr) = FormatX(.curCalc_GG_VSU.DecimalValue, "#,##0 EUR")
               End If

               ' A zero premium leaves its column empty rather than printing 0.00 EUR.
               If .NettoPraemie_FE <> Decimal.Zero Then
                  oRow("GG_FE" & sNr) = FormatX(.NettoPraemie_FE, "#,##0.00 EUR")
               End If
               If .NettoPraemie_LW <> Decimal.Zero Then
                  oRow("GG_LW" & sNr) = FormatX(.NettoPraemie_LW, "#,##0.00 EUR")
               End If
               If .NettoPraemie_ST <> Decimal.Zero Then
                  oRow("GG_ST" & sNr) = FormatX(.NettoPraemie_ST, "#,##0.00 EUR")
               End If


               ' A hazard surcharge is only relevant when its peril is insured. Silos are excluded
               ' from BG1, BG2 and BG6 but not from BG4, which depends on fire alone.
               If Not .IsSilo And (.chkCalc_F.Checked Or .chkCalc_ST.Checked) Then
                  ' The first option of each radio group counts as yes, so SelectedIndex 0 gives
                  ' the yes text and any other index gives the no text.
                  oRow("GG_BG1" & sNr) = JaNein(.optCalcGefahren_Zuschlag1.SelectedIndex = 0)
               Else
                  oRow("GG_BG1" & sNr) = "nicht relevant"
               End If
               If Not .IsSilo And .chkCalc_ST.Checked Then
                  oRow("GG_BG2" & sNr) = JaNein(.optCalcGefahren_Zuschlag5.SelectedIndex = 0)
               Else
                  oRow("GG_BG2" & sNr) = "nicht relevant"
               End If
               If .chkCalc_F.Checked Then
                  oRow("GG_BG4" & sNr) = JaNein(.optCalcGefahren_Zuschlag2.SelectedIndex = 0)
               Else
                  oRow("GG_BG4" & sNr) = "nicht relevant"
               End If
               If Not .IsSilo And .chkCalc_ST.Checked Then
                  oRow("GG_BG6" & sNr) = JaNein(.optCalcGefahren_Zuschlag6.SelectedIndex = 0)
               Else
                  oRow("GG_BG6" & sNr) = "nicht relevant"
               End If


               'Mietverlust:
               If Not .IsSilo And (.chkCalc_F.Checked Or .chkCalc_ST.Checked) Then
                  ' The rent-loss surcharge columns get the same values as the building ones.
                  ' Dokument_InsertMietverlust overwrites them when it runs later for the same
                  ' suffix and its panel has the fire-risk capture.
                  oRow("MV_BG1" & sNr) = JaNein(.optCalcGefahren_Zuschlag1.SelectedIndex = 0)
               Else
                  oRow("MV_BG1" & sNr) = "nicht relevant"
               End If
               If Not .IsSilo And .chkCalc_ST.Checked Then
                  oRow("MV_BG2" & sNr) = JaNein(.optCalcGefahren_Zuschlag5.SelectedIndex = 0)
               Else
                  oRow("MV_BG2" & sNr) = "nicht relevant"
               End If
               If .chkCalc_F.Checked Then
                  oRow("MV_BG4" & sNr) = JaNein(.optCalcGefahren_Zuschlag2.SelectedIndex = 0)
               Else
                  oRow("MV_BG4" & sNr) = "nicht relevant"
               End If
               If Not .IsSilo And .chkCalc_ST.Checked Then
                  oRow("MV_BG6" & sNr) = JaNein(.optCalcGefahren_Zuschlag6.SelectedIndex = 0)
               Else
                  oRow("MV_BG6" & sNr) = "nicht relevant"
               End If


               ' SB:
               If .cmbCalcSB_LW.Text = "kein" Then
                  ' A deductible of "kein" is printed as not agreed. Any other selection is copied
                  ' verbatim from the combo box.
                  oRow("GG_SB_LW" & sNr) = "nicht vereinbart"
               Else
                  oRow("GG_SB_LW" & sNr) = .cmbCalcSB_LW.Text
               End If
               If .cmbCalcSB_ST.Text = "kein" Then
                  oRow("GG_SB_ST" & sNr) = "nicht vereinbart"
               Else
                  oRow("GG_SB_ST" & sNr) = .cmbCalcSB_ST.Text
               End If

            End If
         End With
      End If

      Exit Sub
L0:
      MsgBox(String.Format("Dokument_InsertGebäude: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
      ' Resume Next continues with the next assignment, so only the failing column is left unset.
      Resume Next
   End Sub

   ''' <summary>
   ''' Creates one building's rent-loss columns for the given suffix, all as String columns. This
   ''' includes the MV_BG columns that Dokument_InsertGebäude also writes.
   ''' </summary>
   Private Shared Sub Dokument_AddMietverlust(ByRef oDT As DataTable, Optional sNr As String = "_g01")
      oDT.Columns.Add("MV_FE" & sNr)
      oDT.Columns.Add("MV_IBS" & sNr)
      oDT.Columns.Add("MV_FRÜ" & sNr)
      ' The LW rent-loss premium is written under this exact name by Dokument_InsertMietverlust,
      ' so both places must be renamed together.
      oDT.Columns.Add("MW_LW" & sNr)
      oDT.Columns.Add("MV_LWZ1" & sNr)
      oDT.Columns.Add("MV_ST" & sNr)
      oDT.Columns.Add("MV_ELEM" & sNr)

      oDT.Columns.Add("MV_BG1" & sNr)
      oDT.Columns.Add("MV_BG2" & sNr)
      oDT.Columns.Add("MV_BG4" & sNr)
      oDT.Columns.Add("MV_BG6" & sNr)
      oDT.Columns.Add("MV_BG5" & sNr)

      oDT.Columns.Add("MV_HZ" & sNr)
      oDT.Columns.Add("MV_VSUGebäude" & sNr)
      oDT.Columns.Add("MV_VSU" & sNr)
      oDT.Columns.Add("MV_HZNL" & sNr)
      oDT.Columns.Add("MV_BA_FGB" & sNr)
      oDT.Columns.Add("MV_nichtFGB50" & sNr)
   End Sub

   ''' <summary>
   ''' Writes one building's rent-loss data from the rent-loss panel of tariff slot iOrt * 5 +
   ''' iGebäude, the same slot numbering used for the building panel. The panel's absence or another
   ''' control type in the slot leaves all rent-loss columns untouched.
   ''' </summary>
   Private Shared Sub Dokument_InsertMietverlust(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow,
                                                 Optional sNr As String = "_g01", Optional iOrt As Short = 0, Optional iGebäude As Short = 0)
      On Error GoTo L0
      Dim oItem As LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iOrt * 5 + iGebäude).Mietverlust, LayoutGroup).Item(0), LayoutControlItem)
      If TypeOf (oItem.Control) Is panelGebäudeMietverlust Then
         With CType(oItem.Control, panelGebäudeMietverlust)
            oRow("MV_HZ" & sNr) = .cmbHaftzeit.Text
            ' Both amounts are formatted from the edit controls' text with the unit appended, not
            ' from their numeric values.
            oRow("MV_VSUGebäude" & sNr) = FormatUnit(.curGebäudeVSU.Text, "EUR")
            oRow("MV_VSU" & sNr) = FormatUnit(.curJahresmietwert.Text, "EUR")
            oRow("MV_HZNL" & sNr) = .HaftzeitNL
            ' As with building premiums, a zero premium leaves its column empty.
            If .NettoPraemie_FE <> Decimal.Zero Then
               oRow("MV_FE" & sNr) = FormatX(.NettoPraemie_FE, "#,##0.00 EUR")
            End If
            If .NettoPraemie_LW <> Decimal.Zero Then
               oRow("MW_LW" & sNr) = FormatX(.NettoPraemie_LW, "#,##0.00 EUR")
            End If
            If .NettoPraemie_ST <> Decimal.Zero Then
               oRow("MV_ST" & sNr) = FormatX(.NettoPraemie_ST, "#,##0.00 EUR")
            End If

            oRow("MV_IBS" & sNr) = VereinbartNicht(.chkCalc_Opt1_Unruhen.Checked)
            oRow("MV_FRÜ" & sNr) = VereinbartNicht(.chkCalc_Opt2_Fahrzeuganprall.Checked)
            ' The LWZ1 option is taken from the sprinkler checkbox of this panel.
            oRow("MV_LWZ1" & sNr) = VereinbartNicht(.chkSprinkler.Checked)
            oRow("MV_ELEM" & sNr) = VereinbartNicht(.chkCalc_Opt3_Elementar.Checked)

            ' The surcharges are only written when the panel captures fire-hazardous businesses.
            ' Otherwise the MV_BG values written by Dokument_InsertGebäude, if any, remain. Unlike
            ' the building version, these use checkboxes and have no silo exclusion.
            If .HatErfassungFeuergefBetriebe Then
               If .chkCalc_F.Checked Or .chkCalc_ST.Checked Then
                  oRow("MV_BG1" & sNr) = JaNein(.chkCalcGefahren_Zuschlag1.Checked)
               Else
                  oRow("MV_BG1" & sNr) = "nicht relevant"
               End If
               If .chkCalc_ST.Checked Then
                  oRow("MV_BG2" & sNr) = JaNein(.chkCalcGefahren_Zuschlag5.Checked)
               Else
                  oRow("MV_BG2" & sNr) = "nicht relevant"
               End If
               If .chkCalc_F.Checked Then
                  oRow("MV_BG4" & sNr) = JaNein(.chkCalcGefahren_Zuschlag2.Checked)
               Else
                  oRow("MV_BG4" & sNr) = "nicht relevant"
               End If
               If .chkCalc_ST.Checked Then
                  oRow("MV_BG6" & sNr) = JaNein(.chkCalcGefahren_Zuschlag6.Checked)
               Else
                  oRow("MV_BG6" & sNr) = "nicht relevant"
               End If
            End If
         End With
      End If

      Exit Sub
L0:
      ' Each failing statement is reported, and execution resumes with the next one.
      MsgBox(String.Format("Dokument_InsertMietverlust: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
      Resume Next
   End Sub


   ''' <summary>
   ''' Creates one building's glass insurance columns, all of type String and suffixed like the
   ''' other column sets, so several buildings can share one row without name clashes.
   ''' </summary>
   Private Shared Sub Dokument_AddGlas(ByRef oDT As DataTable, Optional sNr As String = "_g01")
      oDT.Columns.Add("GL_Berechnung" & sNr)
      oDT.Columns.Add("GL_Hinweis" & sNr)
      oDT.Columns.Add("GL_VSU" & sNr)
      oDT.Columns.Add("GL_BS1" & sNr)
      oDT.Columns.Add("GL_NB1" & sNr)
      oDT.Columns.Add("GL_FL" & sNr)
      oDT.Columns.Add("GL_BS2" & sNr)
      oDT.Columns.Add("GL_NB2" & sNr)
      oDT.Columns.Add("GL_Büro" & sNr)
      oDT.Columns.Add("GL_ZE1" & sNr)
      oDT.Columns.Add("GL_ZE2" & sNr)
      oDT.Columns.Add("GL_ZE3" & sNr)
      oDT.Columns.Add("GL_ZE4" & sNr)
      oDT.Columns.Add("GL_BSZE1" & sNr)
      oDT.Columns.Add("GL_BSZE2" & sNr)
      oDT.Columns.Add("GL_BSZE3" & sNr)
      oDT.Columns.Add("GL_BSZE4" & sNr)
      oDT.Columns.Add("GL_BZE1" & sNr)
      oDT.Columns.Add("GL_BZE2" & sNr)
      oDT.Columns.Add("GL_BZE3" & sNr)
      oDT.Columns.Add("GL_BZE4" & sNr)

      oDT.Columns.Add("GL_SKVSU" & sNr)
      oDT.Columns.Add("GL_SKBS" & sNr)
      oDT.Columns.Add("GL_SKNB" & sNr)
      oDT.Columns.Add("GL_WAVSU" & sNr)
      oDT.Columns.Add("GL_WABS" & sNr)
      oDT.Columns.Add("GL_WANB" & sNr)
      oDT.Columns.Add("GL_EZEVSU" & sNr)
      oDT.Columns.Add("GL_EZEBS" & sNr)
      oDT.Columns.Add("GL_EZENB" & sNr)

      oDT.Columns.Add("GL_GNLS" & sNr)
      oDT.Columns.Add("GL_GNLB" & sNr)
      oDT.Columns.Add("GL_SBNLS" & sNr)
      oDT.Columns.Add("GL_SBNLB" & sNr)

      oDT.Columns.Add("GL_SB" & sNr)
   End Sub

End Class
