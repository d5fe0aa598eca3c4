' Copies the state of an agricultural application form into one DataRow, one named column per
' field, for the fire and the ED, LW and ST business lines. The single shared method reads the
' fire panel first, then the EDLWST panel, and also the general questions, the ED questionnaire
' and the form's calculated premium fields. Checkboxes and option groups become agreed/not-agreed
' or yes/no values, and combo indexes become fixed texts. Amounts are formatted as text, and
' premiums are recomputed per payment with tax. Any runtime error is reported in a message box and
' the method carries on with the next statement, so one failing field does not stop the rest of
' the row.
Imports GdPicture9
Imports GdPicture9.BarCodeWriter
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Services
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraRichEdit.Export
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.API.Native.Implementation
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Import
Imports DevExpress.XtraRichEdit.Import.Rtf
Imports DevExpress.XtraRichEdit.Model.History
Imports DevExpress.XtraRichEdit.Internal

Partial Public Class clsRTFAusgabeLandwirtschaft

#Region "Werteübertragung Geschäft Feuer, Einbruch-Diebstahl"

    ''' <summary>
    ''' Both arguments are ByRef but neither is reassigned; the row is only written through its
    ''' indexer. Every column name used here must exist in the row's table, otherwise that
    ''' assignment raises an error, the handler reports it and the column is skipped.
    ''' </summary>
    Private Shared Sub Geschaeft_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        ' Because the handler ends with Resume Next, each failing statement is skipped
        ' individually rather than aborting the whole transfer.
        On Error GoTo Err_Renamed
        Dim strTemp As String
        Dim strEMA As String
        ' These four values are per-payment amounts: each is divided by Zahlungsweise below,
        ' despite the Jahresbeitrag names. They start at 0, and that matters when their computing
        ' line fails.
        Dim curFeuerJahresbeitrag As Decimal
        Dim curEDJahresbeitrag As Decimal
        Dim curLWJahresbeitrag As Decimal
        Dim curSTJahresbeitrag As Decimal

        ' Sum of the four per-payment premiums plus their individually rounded tax, used for the
        ' total and the per-day figures.
        Dim totJB As Decimal

        ' First block: everything taken from the fire panel.
        With oAntrag.panelSparteLandwirtschaftFE
            ' ------ Feuer
            If .optProduktvariante.SelectedIndex = 0 Then oRow("LW_Modell") = "Komfortschutz" Else If .optProduktvariante.SelectedIndex = 1 Then oRow("LW_Modell") = "Basisschutz" Else oRow("LW_Modell") = "kein Modell gewählt"
            oRow("LW_Flaeche") = FormatUnit(.intFläche_ha.Text, "ha")
            oRow("LW_VSU") = FormatUnit(.curVSU.Text, "EUR")
            ' The check avoids a division by zero when no area is entered. Example: 500000 EUR
            ' over 25 ha gives 20000, shown with a group separator; "#,##0" rounds to whole euros.
            If .intFläche_ha.DecimalValue <> 0 Then oRow("LW_VSUha") = Format(.curVSU.DecimalValue / .intFläche_ha.DecimalValue, "#,##0") Else oRow("LW_VSUha") = "n/a"
            oRow("LW_VSU") = FormatUnit(.curVSU.Text, "EUR")
            oRow("LW_VSUabweichend") = FormatUnit(.curVSUabweichend.Text, "EUR")

            ' Machine cover counts as agreed only if fire is calculated and a non-zero machine sum
            ' was entered; the sum itself is written in the next line either way.
            oRow("LW_Risiko_Kfz") = VereinbartNicht(oAntrag.chkCalc_FE.Checked And .curVSUMaschinen.DecimalValue <> 0)
            oRow("LW_VSUKfZ") = FormatUnit(.curVSUMaschinen.Text, "EUR")

            ' Livestock cover depends on fire being calculated and on a non-zero stock value in
            ' the livestock detail control.
            oRow("LW_Risiko_Tier") = VereinbartNicht(oAntrag.chkCalc_FE.Checked And .objDetailTierhaltung.curBestandswert.DecimalValue <> 0)

            ' Only option index 0 of optFeuerEA marks this risk as agreed; indexes 1 and 2 of the
            ' same option feed the BU flags further down instead.
            oRow("LW_Risiko_EA") = VereinbartNicht(oAntrag.chkCalc_FE.Checked And .optFeuerEA.SelectedIndex = 0)
            oRow("LW_VSUEA") = FormatUnit(.curVSUEA.Text, "EUR")

            'Tiere Viehbestand/Nebengeschäft
            oRow("LW_ListeTiere") = .GetListeTiere()


            ' Kopieren der Jahresbeiträge
            oRow("FE_JN") = FormatUnit(.curJNB_FE.Text, "EUR")

        End With

        ' ------ Elementar
        With oAntrag.panelSparteLandwirtschaftEDLWST
            ' Allgemaine Daten
            oRow("Geschaeftsversicherung") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked Or oAntrag.chkCalc_FE.Checked)
            ' The per-line flags combine the form-level calculate checkbox with the panel's Hat_
            ' flags, so a ticked line without the matching Hat_ flag still reads as not agreed.
            oRow("Risiko_GG_F") = VereinbartNicht(oAntrag.chkCalc_FE.Checked)
            oRow("Risiko_GG_ED") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_ED)
            oRow("Risiko_GG_LW") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_LW)
            oRow("Risiko_GG_ST") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_ST)
            ' BU counts as agreed when the EDLWST calculation is on and either fire option index 1
            ' or 2 is chosen or any of the three BU checkboxes is ticked.
            oRow("Risiko_GG_BU") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked _
                                                   And (oAntrag.panelSparteLandwirtschaftFE.optFeuerEA.SelectedIndex = 1 _
                                                   Or oAntrag.panelSparteLandwirtschaftFE.optFeuerEA.SelectedIndex = 2 _
                                                   Or .chkGG_BU_ED.Checked _
                                                   Or .chkGG_BU_LW.Checked _
                                                   Or .chkGG_BU_ST.Checked))

            ' Copied without formatting; whatever TarifierungST holds is written as is.
            oRow("Zone_ELEM") = .TarifierungST.ZoneElementar

            ' The reservation text is produced only when the Elementar option is ticked, and the
            ' column is cleared otherwise.
            If .chkCalc_Opt3_Elementar.Checked = True Then
                ' vbNewLine replaces all three {0} placeholders, so the text starts with a line
                ' break and each sentence sits on its own line.
                oRow("Annahmevorbehalt") = String.Format("{0}Wartezeit 1 Monat ab Antragsunterzeichnung!{0}Zürs-Anfrage + Gesamt-Fragebogen Sach.{0}Annahmevorbehalt durch die Gesellschaft.", vbNewLine)
            Else
                oRow("Annahmevorbehalt") = ""
            End If

            ' Elementar is additionally tied to Hat_ST; without it the flag reads not agreed even
            ' when the Elementar option is ticked.
            oRow("Risiko_GG_ELEM") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .chkCalc_Opt3_Elementar.Checked And .Hat_ST)

            ' Fixed texts, written the same way for every application.
            oRow("GG_Opt1") = "mit"
            oRow("GG_Opt2") = "mit fremdem Eigentum"
            oRow("GG_Summarisch") = "summarisch, d.h. in einer Position, "

            oRow("GG_VSU_Waren") = oAntrag.objAllgemeineFragen.txtVorräte.Text
            ' The same panel sum is written to two columns, converted with CStr and therefore in
            ' the current culture's number format.
            oRow("GG_VSU_4") = FormatUnit(CStr(.VSU.VSU), "EUR")
            oRow("GG_VSU") = FormatUnit(CStr(.VSU.VSU), "EUR")

            oRow("Risiko_BU_F") = VereinbartNicht(oAntrag.chkCalc_FE.Checked And (oAntrag.panelSparteLandwirtschaftFE.optFeuerEA.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.optFeuerEA.SelectedIndex = 2))
            ' Each per-line BU flag requires the line itself (Hat_), its own BU checkbox and one
            ' of the two BU sizes (small or medium).
            oRow("Risiko_BU_ED") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_ED And .chkGG_BU_ED.Checked And (.KleinBU Or .MittlereBU))
            oRow("Risiko_BU_LW") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_LW And .chkGG_BU_LW.Checked And (.KleinBU Or .MittlereBU))
            oRow("Risiko_BU_ST") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_ST And .chkGG_BU_ST.Checked And (.KleinBU Or .MittlereBU))
            oRow("Risiko_BU_ELEM") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .Hat_ST And .chkCalc_Opt3_Elementar.Checked And .chkGG_BU_Elementar.Checked And (.KleinBU Or .MittlereBU))

            ' Small and medium BU are decided by the same checkbox condition, so only the size
            ' flag chosen selects which of the two sum columns receives curBUVSU and which stays
            ' empty.
            oRow("GG_BU_Klein") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .KleinBU And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked))
            If oAntrag.chkCalc_EDLWST.Checked And .KleinBU And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then oRow("GG_VSU_BUk") = FormatUnit(.curBUVSU.Text, "EUR") Else oRow("GG_VSU_BUk") = ""
            oRow("GG_BU_Mittlere") = VereinbartNicht(oAntrag.chkCalc_EDLWST.Checked And .MittlereBU And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked))
            If oAntrag.chkCalc_EDLWST.Checked And .MittlereBU And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then oRow("GG_VSU_BUm") = FormatUnit(.curBUVSU.Text, "EUR") Else oRow("GG_VSU_BUm") = ""
            If oAntrag.chkCalc_EDLWST.Checked And (.KleinBU Or .MittlereBU) And (.chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                ' Liability period in months from the combo index: 0 gives 12, 1 gives 18, 2 gives
                ' 24, 3 gives 30 and 4 gives 36. Any other index falls back to 12.
                Select Case .cmbBUHaftzeit.SelectedIndex
                    Case 0
                        oRow("BU_Haftzeit") = "12"
                    Case 1
                        oRow("BU_Haftzeit") = "18"
                    Case 2
                        oRow("BU_Haftzeit") = "24"
                    Case 3
                        oRow("BU_Haftzeit") = "30"
                    Case 4
                        oRow("BU_Haftzeit") = "36"
                    Case Else
                        oRow("BU_Haftzeit") = "12"
                End Select
            Else
                ' Without an agreed BU the period column is left empty.
                oRow("BU_Haftzeit") = ""
            End If
            ' This check runs whether or not BU is agreed and works on the index shifted by one.
            ' Index 1 or 2 (18 or 24 months) gives the two-year sentence, 3 or 4 (30 or 36 months)
            ' the three-year sentence, and index 0 (12 months) or none gives an empty text.
            Select Case .cmbBUHaftzeit.SelectedIndex - 1
                Case 0, 1
                    oRow("BU_Jahressumme") = "Die BU-Versicherungssumme ist die Zweijahressumme."
                Case 2, 3
                    oRow("BU_Jahressumme") = "Die BU-Versicherungssumme ist die Dreijahressumme."
                Case Else
                    oRow("BU_Jahressumme") = ""
            End Select
            If .perNachlassHaftzeit.DecimalValue <> 0 Then
                ' The percentage uses the default decimal format, so 7.5 appears as "7.5" or "7,5"
                ' depending on culture. The sentence is framed by line breaks so it stands apart
                ' in the document.
                oRow("BU_Nachlass") = vbNewLine & String.Format("Der Nachlass für unterjährige Haftzeit beträgt {0} %.", .perNachlassHaftzeit.DecimalValue) & vbNewLine
            Else
                oRow("BU_Nachlass") = ""
            End If

            ' Surcharges 1 and 4 come from the fire panel's option groups (index 0 means yes),
            ' while 2, 3 and 6 come from checkboxes on the EDLWST panel.
            oRow("GG_BesGef_1") = JaNein(oAntrag.chkCalc_FE.Checked And oAntrag.panelSparteLandwirtschaftFE.optCalcGefahren_Zuschlag1.SelectedIndex = 0)
            oRow("GG_BesGef_4") = JaNein(oAntrag.chkCalc_FE.Checked And oAntrag.panelSparteLandwirtschaftFE.optCalcGefahren_Zuschlag4.SelectedIndex = 0)

            oRow("GG_BesGef_2") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .chkCalcGefahren_Zuschlag2.Checked)
            oRow("GG_BesGef_3") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .chkCalcGefahren_Zuschlag3.Checked)
            oRow("GG_BesGef_6") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .chkCalcGefahren_Zuschlag6.Checked)

            ' A special facility counts only with a non-zero sum and at least one eligible line
            ' ticked; facility 1 allows ED, LW or ST, facility 2 allows LW or ST, and facilities 3
            ' and 4 allow LW only.
            oRow("GG_BesEin_1") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .curCalc341_VSU.DecimalValue <> 0 And (.chkCalc341_ED.Checked Or .chkCalc341_LW.Checked Or .chkCalc341_ST.Checked))
            oRow("GG_BesEin_2") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .curCalc342_VSU.DecimalValue <> 0 And (.chkCalc342_LW.Checked Or .chkCalc342_ST.Checked))
            oRow("GG_BesEin_3") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .curCalc343_VSU.DecimalValue <> 0 And (.chkCalc343_LW.Checked))
            oRow("GG_BesEin_4") = JaNein(oAntrag.chkCalc_EDLWST.Checked And .curCalc344_VSU.DecimalValue <> 0 And (.chkCalc344_LW.Checked))

            ' The four sums are written even when the matching yes/no column above is no.
            oRow("GG_VSU_BE1") = FormatUnit(.curCalc341_VSU.Text, "EUR")
            oRow("GG_VSU_BE2") = FormatUnit(.curCalc342_VSU.Text, "EUR")
            oRow("GG_VSU_BE3") = FormatUnit(.curCalc343_VSU.Text, "EUR")
            oRow("GG_VSU_BE4") = FormatUnit(.curCalc344_VSU.Text, "EUR")

            ' The panel's default indexed property is read with a position from 1 to 4 and a risk
            ' kind. The result is formatted with a literal " EUR" suffix instead of FormatUnit, so
            ' zero shows as "0 EUR".
            oRow("LW_ED_VSU1") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.ED), "#,##0 EUR")
            oRow("LW_ED_VSU2") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.ED), "#,##0 EUR")
            oRow("LW_ED_VSU3") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.ED), "#,##0 EUR")
            oRow("LW_ED_VSU4") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.ED), "#,##0 EUR")
            ' Total for the line from the panel's VSU_ED property, formatted the same way as the
            ' four positions.
            oRow("LW_ED_VSU") = Format(.VSU_ED, "#,##0 EUR")

            oRow("LW_LW_VSU1") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.LW), "#,##0 EUR")
            oRow("LW_LW_VSU2") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.LW), "#,##0 EUR")
            oRow("LW_LW_VSU3") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.LW), "#,##0 EUR")
            oRow("LW_LW_VSU4") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.LW), "#,##0 EUR")
            oRow("LW_LW_VSU") = Format(.VSU_LW, "#,##0 EUR")

            oRow("LW_ST_VSU1") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(1, ucDetailEDLWST.Objekt_Risiko.ST), "#,##0 EUR")
            oRow("LW_ST_VSU2") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(2, ucDetailEDLWST.Objekt_Risiko.ST), "#,##0 EUR")
            oRow("LW_ST_VSU3") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(3, ucDetailEDLWST.Objekt_Risiko.ST), "#,##0 EUR")
            oRow("LW_ST_VSU4") = Format(oAntrag.panelSparteLandwirtschaftEDLWST(4, ucDetailEDLWST.Objekt_Risiko.ST), "#,##0 EUR")
            oRow("LW_ST_VSU") = Format(.VSU_ST, "#,##0 EUR")

            oRow("Text_SonstVSU1") = oAntrag.objAllgemeineFragen.txtSonstVSU1.Text
            ' Free text, option and sum for the two other insured items come from the general
            ' questions.
            oRow("Option_SonstVSU1") = GetOptionString(oAntrag.objAllgemeineFragen.optSonstVSU1)
            oRow("SonstVSU1") = FormatUnit(oAntrag.objAllgemeineFragen.curSonstVSU1.Text, "EUR")

            oRow("Text_SonstVSU2") = oAntrag.objAllgemeineFragen.txtSonstVSU2.Text
            oRow("Option_SonstVSU2") = GetOptionString(oAntrag.objAllgemeineFragen.optSonstVSU2)
            oRow("SonstVSU2") = FormatUnit(oAntrag.objAllgemeineFragen.curSonstVSU2.Text, "EUR")

            ' Deductible per line: index 0 gives none, 1 gives 500, 2 gives 1,000 and 3 gives
            ' 2,500 EUR, and other indexes give none. If the line is not agreed, "nicht
            ' vereinbart" is written instead.
            If oAntrag.chkCalc_EDLWST.Checked And .Hat_ED Then
                Select Case .cmbCalcSB_ED.SelectedIndex
                    Case 0
                        oRow("GG_SB_ED") = "kein Selbstbehalt"
                    Case 1
                        oRow("GG_SB_ED") = "500 EUR"
                    Case 2
                        oRow("GG_SB_ED") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_ED") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_ED") = "kein Selbstbehalt"
                End Select
            Else
                oRow("GG_SB_ED") = "nicht vereinbart"
            End If

            If oAntrag.chkCalc_EDLWST.Checked And .Hat_LW Then
                Select Case .cmbCalcSB_LW.SelectedIndex
                    Case 0
                        oRow("GG_SB_LW") = "kein Selbstbehalt"
                    Case 1
                        oRow("GG_SB_LW") = "500 EUR"
                    Case 2
                        oRow("GG_SB_LW") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_LW") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_LW") = "kein Selbstbehalt"
                End Select
            Else
                oRow("GG_SB_LW") = "nicht vereinbart"
            End If

            If oAntrag.chkCalc_EDLWST.Checked And .Hat_ST Then
                Select Case .cmbCalcSB_ST.SelectedIndex
                    Case 0
                        oRow("GG_SB_ST") = "kein Selbstbehalt"
                    Case 1
                        oRow("GG_SB_ST") = "500 EUR"
                    Case 2
                        oRow("GG_SB_ST") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_ST") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_ST") = "kein Selbstbehalt"
                End Select
            Else
                oRow("GG_SB_ST") = "nicht vereinbart"
            End If

            ' Kopieren der Jahresbeiträge
            oRow("NBI_FE") = oAntrag.curRechenweg_ZS6_F.TextOhneEUR
            oRow("NBI_ED") = oAntrag.curRechenweg_ZS6_ED.TextOhneEUR
            oRow("NBI_LW") = oAntrag.curRechenweg_ZS6_LW.TextOhneEUR
            oRow("NBI_ST") = oAntrag.curRechenweg_ZS6_ST.TextOhneEUR
            oRow("NBU_FE") = oAntrag.curRechenweg_ZS7a_F_BU.TextOhneEUR
            oRow("NBU_ED") = oAntrag.curRechenweg_ZS7a_ED_BU.TextOhneEUR
            oRow("NBU_LW") = oAntrag.curRechenweg_ZS7a_LW_BU.TextOhneEUR
            ' The ST BU column combines the ST and Elementar BU amounts. When their sum is 0,
            ' nothing is written and the column keeps whatever the row already held.
            If (oAntrag.curRechenweg_ZS7a_ST_BU.DecimalValue + oAntrag.curRechenweg_ZS7a_Elem_BU.DecimalValue) <> 0 Then
                oRow("NBU_ST") = Format(oAntrag.curRechenweg_ZS7a_ST_BU.DecimalValue + oAntrag.curRechenweg_ZS7a_Elem_BU.DecimalValue, "#,##0.00")
            End If
            oRow("NBI_TE") = oAntrag.curRechenweg3_NB_FE_WeTerror.TextOhneEUR
            oRow("NBU_TE") = oAntrag.curRechenweg3_NB_FE_WeTerrorBU.TextOhneEUR
            ' The same rule applies to each DN column: the base amount and its BU part are added,
            ' and the column is only written when the sum is non-zero.
            If (oAntrag.curRechenweg_DN_F.DecimalValue + oAntrag.curRechenweg_DN_F_BU.DecimalValue) <> 0 Then
                oRow("FE_DN") = Format(oAntrag.curRechenweg_DN_F.DecimalValue + oAntrag.curRechenweg_DN_F_BU.DecimalValue, "#,##0.00")
            End If
            If (oAntrag.curRechenweg_DN_ED.DecimalValue + oAntrag.curRechenweg_DN_ED_BU.DecimalValue) <> 0 Then
                oRow("ED_DN") = Format(oAntrag.curRechenweg_DN_ED.DecimalValue + oAntrag.curRechenweg_DN_ED_BU.DecimalValue, "#,##0.00")
            End If
            If (oAntrag.curRechenweg_DN_LW.DecimalValue + oAntrag.curRechenweg_DN_LW_BU.DecimalValue) <> 0 Then
                oRow("LW_DN") = Format(oAntrag.curRechenweg_DN_LW.DecimalValue + oAntrag.curRechenweg_DN_LW_BU.DecimalValue, "#,##0.00")
            End If
            If (oAntrag.curRechenweg_DN_ST.DecimalValue + oAntrag.curRechenweg_DN_ST_BU.DecimalValue) <> 0 Then
                oRow("ST_DN") = Format(oAntrag.curRechenweg_DN_ST.DecimalValue + oAntrag.curRechenweg_DN_ST_BU.DecimalValue, "#,##0.00")
            End If

            oRow("FE_ZS2") = oAntrag.curRechenweg3_NB_F_Min.TextOhneEUR
            oRow("ED_ZS2") = oAntrag.curRechenweg3_NB_ED_Min.TextOhneEUR
            oRow("LW_ZS2") = oAntrag.curRechenweg3_NB_LW_Min.TextOhneEUR
            oRow("ST_ZS2") = oAntrag.curRechenweg3_NB_ST_Min.TextOhneEUR
            ' The terror column adds the property and BU terror amounts, for example 12.40 + 3.10
            ' = 15.50.
            oRow("FE_Terror") = Format(oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
            ' FE_JN is written a second time here and replaces the value copied from the fire
            ' panel. It is the fire minimum premium plus both terror amounts.
            oRow("FE_JN") = Format(oAntrag.curRechenweg3_NB_F_Min.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
            oRow("ED_JN") = oAntrag.curRechenweg3_NB_ED_Min.TextOhneEUR
            oRow("LW_JN") = oAntrag.curRechenweg3_NB_LW_Min.TextOhneEUR
            oRow("ST_JN") = oAntrag.curRechenweg3_NB_ST_Min.TextOhneEUR

            ' The payment surcharge percentage is applied and the result is divided by the number
            ' of payments. Example: surcharge 3, base 1000, Zahlungsweise 4 gives 1.03 × 1000 / 4
            ' = 257.50. If this line fails, for example because Zahlungsweise is 0, Resume Next
            ' skips the assignment and the variable stays 0.
            curFeuerJahresbeitrag = Round(((1 + oAntrag.Ratenzuschlagssatz / 100) * (oAntrag.curRechenweg3_NB_F_Min.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue)) / oAntrag.Zahlungsweise, 2)
            If curFeuerJahresbeitrag <> 0 Then
                ' ZW is the per-payment premium, VS the tax on it and BB their sum. With 257.60
                ' and VST_FE 19, the tax is 48.944, rounded to 48.94, giving 306.54. A zero
                ' premium leaves all three columns unset.
                oRow("FE_ZW") = Format(curFeuerJahresbeitrag, "#,##0.00")
                oRow("FE_VS") = Format(Round((curFeuerJahresbeitrag * oAntrag.panelSparteLandwirtschaftFE.VST_FE) / 100, 2), "#,##0.00")
                oRow("FE_BB") = Format(curFeuerJahresbeitrag + Round((curFeuerJahresbeitrag * oAntrag.panelSparteLandwirtschaftFE.VST_FE) / 100, 2), "#,##0.00")
            End If

            ' ED, LW and ST use the EDLWST panel's VST rate, while fire uses VST_FE from the fire
            ' panel; otherwise the calculation matches the fire block.
            curEDJahresbeitrag = Round(((1 + oAntrag.Ratenzuschlagssatz / 100) * oAntrag.curRechenweg3_NB_ED_Min.DecimalValue) / oAntrag.Zahlungsweise, 2)
            If curEDJahresbeitrag <> 0 Then
                oRow("ED_ZW") = Format(curEDJahresbeitrag, "#,##0.00")
                oRow("ED_VS") = Format(Round((curEDJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
                oRow("ED_BB") = Format(curEDJahresbeitrag + Round((curEDJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
            End If

            curLWJahresbeitrag = Round(((1 + oAntrag.Ratenzuschlagssatz / 100) * oAntrag.curRechenweg3_NB_LW_Min.DecimalValue) / oAntrag.Zahlungsweise, 2)
            If curLWJahresbeitrag <> 0 Then
                oRow("LW_ZW") = Format(curLWJahresbeitrag, "#,##0.00")
                oRow("LW_VS") = Format(Round((curLWJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
                oRow("LW_BB") = Format(curLWJahresbeitrag + Round((curLWJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
            End If

            curSTJahresbeitrag = Round(((1 + oAntrag.Ratenzuschlagssatz / 100) * oAntrag.curRechenweg3_NB_ST_Min.DecimalValue) / oAntrag.Zahlungsweise, 2)
            If curSTJahresbeitrag <> 0 Then
                oRow("ST_ZW") = Format(curSTJahresbeitrag, "#,##0.00")
                oRow("ST_VS") = Format(Round((curSTJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
                oRow("ST_BB") = Format(curSTJahresbeitrag + Round((curSTJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2), "#,##0.00")
            End If

            ' The tax parts are rounded again exactly as in the BB columns, so the total equals
            ' the sum of the four BB values. A line with zero premium adds zero.
            totJB = curFeuerJahresbeitrag + curEDJahresbeitrag + curLWJahresbeitrag + curSTJahresbeitrag + Round((curFeuerJahresbeitrag * oAntrag.panelSparteLandwirtschaftFE.VST_FE) / 100, 2) + Round((curEDJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2) + Round((curLWJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2) + Round((curSTJahresbeitrag * oAntrag.panelSparteLandwirtschaftEDLWST.VST) / 100, 2)
            oRow("Jahresbeitrag_GG") = Format(totJB, "#,##0.00")
            ' Example: a total of 306.54 divided by 360 gives 0.8515, rounded to 0.85.
            oRow("Gesamtbeitrag360") = Format(Round(totJB / 360, 2), "#,##0.00")

            oRow("Bruchteil_ED") = .cmbCalc_BTR_ED.Text
            oRow("Bruchteil_LW") = .cmbCalc_BTR_LW.Text
            oRow("Bruchteil_ST") = .cmbCalc_BTR_ST.Text
            ' The partial sum texts are wrapped in parentheses even when empty, giving "()".
            oRow("Bruchteil_ED_VSU") = "(" & .curBTVSeED.Text & ")"
            oRow("Bruchteil_LW_VSU") = "(" & .curBTVSeLW.Text & ")"
            oRow("Bruchteil_ST_VSU") = "(" & .curBTVSeST.Text & ")"

            ' Computed by Entschaedigungsgrenzen from the whole form; Innenautomaten is always
            ' cleared.
            oRow("ErhoehungEntschaedigungsgrenzen") = Entschaedigungsgrenzen(oAntrag)
            oRow("Innenautomaten") = ""

            ' --- Allgemein
            oRow("Basisjahr") = oAntrag.objAllgemeineFragen.cmbBasisjahr.Text
            ' GetOptionString turns the option group into the text written to the column.
            oRow("Stichtag") = GetOptionString(oAntrag.objAllgemeineFragen.optStichtag)

            oRow("StichtagTage") = oAntrag.objAllgemeineFragen.txtStichtagTage.Text
            ' --- Sicherungsklasse

            ' FB-Frage I.7
            strTemp = ""
            ' Branches are checked in order, so the first match wins. SK 3 needs building type
            ' index 1 or a sum of at least 100000, SK 2 a sum strictly above 250000, and SK 1 at
            ' least 1000000. SK 2 without a trigger, SK 1 without a trigger and any other SK value
            ' all leave the text empty.
            If oAntrag.SK = 3 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU >= 100000) Then
                strTemp = "Sicherungsbeschreibung zur Sicherungsklasse 3 sowie Lageplan, Einbruchmeldeanlage Klasse C erforderlich."
            ElseIf oAntrag.SK = 3 Then
                strTemp = "Sicherungsbeschreibung zur Sicherungsklasse 3 sowie Lageplan."
            ElseIf oAntrag.SK = 2 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU > 250000) Then
                strTemp = "Sicherungsbeschreibung zur Sicherungsklasse 2 sowie Lageplan, Einbruchmeldeanlage Klasse B erforderlich."
            ElseIf oAntrag.SK = 2 Then
                strTemp = ""
            ElseIf oAntrag.SK = 1 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU >= 1000000) Then
                ' For SK 1 with a trigger, the class 2 text is written, the same as for SK 2.
                strTemp = "Sicherungsbeschreibung zur Sicherungsklasse 2 sowie Lageplan, Einbruchmeldeanlage Klasse B erforderlich."
            End If
            oRow("AlternativanforderungenED") = strTemp

            ' Answer index 3 of question B1_1 wins regardless of SK. The later branches use the
            ' same triggers as above. For SK 3, only answer index 2 prevents the note; for SK 2
            ' and SK 1, index 1 or 2 prevents it.
            If oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 3 Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage erforderlich, aber nicht vorhanden!"
            ElseIf _
                oAntrag.SK = 3 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU >= 100000) And _
                oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex <> 2 Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse C erforderlich, aber nicht vorhanden!"
            ElseIf _
                oAntrag.SK = 2 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU > 250000) And _
                oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex <> 2 And oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex <> 1 Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse B oder C erforderlich, aber nicht vorhanden!"
            ElseIf _
                oAntrag.SK = 1 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.panelSparteLandwirtschaftFE.VSU >= 1000000) And _
                oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex <> 2 And oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex <> 1 Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse B oder C erforderlich, aber nicht vorhanden!"
            Else
                oRow("HinweiseEMA") = ""
            End If

            ' --- Risiko
            oRow("Bauweise") = GetOptionString(oAntrag.objAllgemeineFragen.optBauweise)
            ' Building type and minimum security are written as option texts, in addition to their
            ' use as index checks above.
            oRow("Mindestsicherungen") = GetOptionString(oAntrag.objAllgemeineFragen.optMindestsicherungen)

            ' --- Weitere Hinweise
            strEMA = ""

            ' The responsibility note ends with a line break, so that the important notes appended
            ' after it start on a new line. If only one of the two texts is filled, only that one
            ' appears, and with both empty the column is cleared.
            If oAntrag.objAllgemeineFragen.txtKompetenztraegerAnnahme.Text <> "" Then
                strEMA = String.Format("{0}{1}{2}", _
                                       "Für diese Betriebsart besteht Anfragepflicht. Über die Annahme entscheidet der jeweilige Kompetenzträger: ", _
                                       oAntrag.objAllgemeineFragen.txtKompetenztraegerAnnahme.Text, vbNewLine)
            End If

            If oAntrag.objAllgemeineFragen.txtWichtigeHinweise.Text <> "" Then
                strEMA = String.Format("{0}{1}", strEMA, oAntrag.objAllgemeineFragen.txtWichtigeHinweise.Text)
            End If
            oRow("WichtigeHinweise") = strEMA

        End With

        ' Leaves before the label so the error handler is not entered on normal completion.
        Exit Sub

Err_Renamed:
        ' The message shows the method name, the error number and description, then Resume Next
        ' continues after the failing statement, so the remaining columns are still filled.
        MsgBox(String.Format("Geschaeft_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

#End Region

End Class
