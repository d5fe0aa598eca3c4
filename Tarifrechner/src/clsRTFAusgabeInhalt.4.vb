' Fills one output DataRow with the text for the commercial business-insurance section, reading
' the check boxes, amount fields, combo boxes and a grid on the application form (oAntrag) and its
' commercial sub-form (objSparteGewerbe). Most columns get formatted strings: agreed/not-agreed
' flags from VereinbartNicht or JaNein, amounts from FormatUnit or FormatCurrency, per-mille rates
' from TarifierungED.GetBS, and per-position gross premiums worked out as sum × rate / 1000 plus
' insurance tax. Those premiums are also added into a running total that is written once at the
' end of the premium block. Any runtime error shows a message box and then resumes at the next
' statement, so a single failing column is skipped and every later column is still filled. The
' row's table must already hold every column named here.
Partial Public Class clsRTFAusgabeInhalt

    ''' <summary>
    ''' Only reads the forms and writes into oRow. Neither parameter is reassigned, so ByRef has no
    ''' effect on the caller.
    ''' </summary>
    Private Shared Sub Geschaeft_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        ' Assigning Nothing to a Decimal gives 0. This is the running total of every gross premium
        ' added below, and it ends up in BB_Juwelier.
        Dim Erhoehung As Decimal = Nothing

        ' Because the handler ends in Resume Next, an error such as a failed conversion or a
        ' missing column only drops the statement that raised it.
        On Error GoTo err_

        Dim dTmp As Decimal
        Dim sSicherungsanforderungen As String
        Dim sBemerkung As String

        ' Inside this block a leading dot refers to the commercial sub-form. The main form is
        ' always named explicitly as oAntrag, except inside the nested With further down.
        With oAntrag.objSparteGewerbe

            ' Every Risiko_ flag below is ANDed with chkCalc_GG, so when the business section is
            ' switched off none of them can show as agreed.
            oRow("Geschaeftsversicherung") = VereinbartNicht(oAntrag.chkCalc_GG.Checked)

            oRow("Risiko_GG_F") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_F.Checked)
            oRow("Risiko_GG_ED") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_ED.Checked)
            oRow("Risiko_GG_LW") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_LW.Checked)
            oRow("Risiko_GG_ST") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_ST.Checked)
            ' Business interruption counts as agreed as soon as any one of the four BU peril boxes
            ' is ticked.
            oRow("Risiko_GG_BU") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked))

            oRow("Zone_ELEM") = .TarifierungST.ZoneElementar

            ' {0} appears three times, so each of the three reservation sentences starts on its
            ' own line.
            If .chkCalc_Opt3_Elementar.Checked Then
                oRow("Annahmevorbehalt") = String.Format("{0}Wartezeit 1 Monat ab Antragsunterzeichnung!{0}Zürs-Anfrage + Gesamt-Fragebogen Sach.{0}Annahmevorbehalt durch die Gesellschaft.", vbNewLine)
            Else
                oRow("Annahmevorbehalt") = ""
            End If

            ' Elementar cover also requires storm (ST) to be selected; Elementar alone yields not
            ' agreed.
            oRow("Risiko_GG_ELEM") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_Opt3_Elementar.Checked And .chkCalc_ST.Checked)


            ' The mapping is inverted: a ticked box produces "ohne" and an unticked one produces
            ' "mit".
            If oAntrag.objAllgemeineFragen.chkGG_OPT1.Checked Then
                oRow("GG_Opt1") = "ohne"
            Else
                oRow("GG_Opt1") = "mit"
            End If

            If oAntrag.objAllgemeineFragen.chkGG_OPT2.Checked Then
                oRow("GG_Opt2") = "ohne fremdes Eigentum"
            Else
                oRow("GG_Opt2") = "mit fremdem Eigentum"
            End If

            If Not .chkVSeSummarisch.Checked Then
                oRow("GG_Summarisch") = ""
            Else
                oRow("GG_Summarisch") = "summarisch, d.h. in einer Position, "
            End If

            oRow("Risiko_GG_UNRUHE") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_Opt1_Unruhen.Checked)
            oRow("Risiko_GG_ANPRALL") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_Opt2_Fahrzeuganprall.Checked)

            ' VSU_1, VSU_2 and VSU_3 are written only while VSU4 is zero; otherwise these columns
            ' are left untouched.
            If .curCalc_GG_VSU4.DecimalValue = 0 Then
                oRow("GG_VSU_1") = FormatUnit(.curCalc_GG_VSU1.Text, "EUR")
            End If

            If .curCalc_GG_VSU4.DecimalValue = 0 Then
                oRow("GG_VSU_2") = FormatUnit(.curCalc_GG_VSU2.Text, "EUR")
            End If

            oRow("GG_VSU_Waren") = oAntrag.objAllgemeineFragen.txtVorräte.Text

            If .curCalc_GG_VSU4.DecimalValue = 0 Then
                oRow("GG_VSU_3") = FormatUnit(.curCalc_GG_VSU3.Text, "EUR")
            End If

            ' The nine sub-position sums are always written, whatever VSU4 holds.
            oRow("GG_VSU_2_1") = FormatUnit(.curCalc_GG_VSU2_1.Text, "EUR")
            oRow("GG_VSU_2_2") = FormatUnit(.curCalc_GG_VSU2_2.Text, "EUR")
            oRow("GG_VSU_2_3") = FormatUnit(.curCalc_GG_VSU2_3.Text, "EUR")
            oRow("GG_VSU_2_4") = FormatUnit(.curCalc_GG_VSU2_4.Text, "EUR")
            oRow("GG_VSU_2_5") = FormatUnit(.curCalc_GG_VSU2_5.Text, "EUR")
            oRow("GG_VSU_2_6") = FormatUnit(.curCalc_GG_VSU2_6.Text, "EUR")
            oRow("GG_VSU_2_7") = FormatUnit(.curCalc_GG_VSU2_7.Text, "EUR")
            oRow("GG_VSU_2_8") = FormatUnit(.curCalc_GG_VSU2_8.Text, "EUR")
            oRow("GG_VSU_2_9") = FormatUnit(.curCalc_GG_VSU2_9.Text, "EUR")

            ' The numeric editors are read in reverse order: GenNumericEdit8 feeds position 2_1
            ' and GenNumericEdit3 feeds 2_6.
            oRow("Vorräte_Anz_2_1") = BehälterText(.GenNumericEdit8.DecimalValue)
            oRow("Vorräte_Anz_2_2") = BehälterText(.GenNumericEdit7.DecimalValue)
            oRow("Vorräte_Anz_2_3") = BehälterText(.GenNumericEdit6.DecimalValue)
            oRow("Vorräte_Anz_2_4") = BehälterText(.GenNumericEdit5.DecimalValue)
            oRow("Vorräte_Anz_2_5") = BehälterText(.GenNumericEdit4.DecimalValue)
            oRow("Vorräte_Anz_2_6") = BehälterText(.GenNumericEdit3.DecimalValue)
            ' Position 2_7 builds its own wording: 1 gives the singular "in einem", 0 gives the
            ' article form without a count, and any other count such as 3 is inserted into the
            ' plural sentence.
            If .GenNumericEdit2.DecimalValue = 1 Then
                oRow("Vorräte_Anz_2_7") = "in einem mehrwandigen fest verankerten Stahlschrank"
            Else
                If .GenNumericEdit2.DecimalValue = 0 Then
                    oRow("Vorräte_Anz_2_7") = "im mehrwandigen fest verankerten Stahlschrank"
                Else
                    oRow("Vorräte_Anz_2_7") = String.Format("in {0} mehrwandigen fest verankerten Stahlschraänken", .GenNumericEdit2.DecimalValue)
                End If
            End If

            oRow("Anz_2_1") = FormatAnzahlOhneNull(.GenNumericEdit8.DecimalValue)
            oRow("Anz_2_2") = FormatAnzahlOhneNull(.GenNumericEdit7.DecimalValue)
            oRow("Anz_2_3") = FormatAnzahlOhneNull(.GenNumericEdit6.DecimalValue)
            oRow("Anz_2_4") = FormatAnzahlOhneNull(.GenNumericEdit5.DecimalValue)
            oRow("Anz_2_5") = FormatAnzahlOhneNull(.GenNumericEdit4.DecimalValue)
            oRow("Anz_2_6") = FormatAnzahlOhneNull(.GenNumericEdit3.DecimalValue)
            oRow("Anz_2_7") = FormatAnzahlOhneNull(.GenNumericEdit2.DecimalValue)

            ' Each rate column is filled only when its position's sum is nonzero, using a fixed
            ' GetBS argument per position. The rate is shown with three decimals and a per-mille
            ' sign, so 2.5 becomes "2.500 ‰" with the current culture's separators.
            If .curCalc_GG_VSU1.DecimalValue <> 0 Then
                oRow("BS_1") = Format(.TarifierungED.GetBS(18, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_1.DecimalValue <> 0 Then
                oRow("BS_2_1") = Format(.TarifierungED.GetBS(1.1D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_2.DecimalValue <> 0 Then
                oRow("BS_2_2") = Format(.TarifierungED.GetBS(2.2D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_3.DecimalValue <> 0 Then
                oRow("BS_2_3") = Format(.TarifierungED.GetBS(1.3D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_4.DecimalValue <> 0 Then
                oRow("BS_2_4") = Format(.TarifierungED.GetBS(1.5D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_5.DecimalValue <> 0 Then
                oRow("BS_2_5") = Format(.TarifierungED.GetBS(3, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_6.DecimalValue <> 0 Then
                oRow("BS_2_6") = Format(.TarifierungED.GetBS(2.6D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_7.DecimalValue <> 0 Then
                oRow("BS_2_7") = Format(.TarifierungED.GetBS(7.5D, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_8.DecimalValue <> 0 Then
                oRow("BS_2_8") = Format(.TarifierungED.GetBS(27, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2_9.DecimalValue <> 0 Then
                oRow("BS_2_9") = Format(.TarifierungED.GetBS(54, False), "#,##0.000") & " ‰"
            End If
            If .curCalc_GG_VSU2.DecimalValue <> 0 Then
                oRow("BS_2") = Format(.TarifierungED.GetBS(18, False), "#,##0.000") & " ‰"
            End If

            ' The net premium is rounded to cents before tax and the gross is rounded again.
            ' Example: 50,000 × 2.5 / 1000 = 125.00, and with a tax rate of 0.19 that gives
            ' 148.75. BB_1 multiplies the control's value, whereas the BB_2_x lines test the
            ' control but multiply TarifierungED's VSU_ properties.
            If .curCalc_GG_VSU1.DecimalValue <> 0 Then
                oRow("BB_1") = FormatCurrency(Round(Round(.curCalc_GG_VSU1.DecimalValue * .TarifierungED.GetBS(18, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_1.DecimalValue <> 0 Then
                oRow("BB_2_1") = FormatCurrency(Round(Round(.TarifierungED.VSU_21 * .TarifierungED.GetBS(1.1D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_2.DecimalValue <> 0 Then
                oRow("BB_2_2") = FormatCurrency(Round(Round(.TarifierungED.VSU_22 * .TarifierungED.GetBS(2.2D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_3.DecimalValue <> 0 Then
                oRow("BB_2_3") = FormatCurrency(Round(Round(.TarifierungED.VSU_23 * .TarifierungED.GetBS(1.3D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_4.DecimalValue <> 0 Then
                oRow("BB_2_4") = FormatCurrency(Round(Round(.TarifierungED.VSU_24 * .TarifierungED.GetBS(1.5D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_5.DecimalValue <> 0 Then
                oRow("BB_2_5") = FormatCurrency(Round(Round(.TarifierungED.VSU_25 * .TarifierungED.GetBS(3, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_6.DecimalValue <> 0 Then
                oRow("BB_2_6") = FormatCurrency(Round(Round(.TarifierungED.VSU_26 * .TarifierungED.GetBS(2.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_7.DecimalValue <> 0 Then
                oRow("BB_2_7") = FormatCurrency(Round(Round(.TarifierungED.VSU_27 * .TarifierungED.GetBS(7.5D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_8.DecimalValue <> 0 Then
                oRow("BB_2_8") = FormatCurrency(Round(Round(.TarifierungED.VSU_28 * .TarifierungED.GetBS(27, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2_9.DecimalValue <> 0 Then
                oRow("BB_2_9") = FormatCurrency(Round(Round(.TarifierungED.VSU_29 * .TarifierungED.GetBS(54, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If
            If .curCalc_GG_VSU2.DecimalValue <> 0 Then
                oRow("BB_2") = FormatCurrency(Round(Round(.TarifierungED.VSU_Vorraete * .TarifierungED.GetBS(18, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If

            ' Repeats exactly the conditions, GetBS arguments and rounding of the BB_ block, so
            ' the total equals the sum of the figures shown. A change to one block has to be made
            ' in the other as well.
            If .curCalc_GG_VSU1.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.curCalc_GG_VSU1.DecimalValue * .TarifierungED.GetBS(18, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_1.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_21 * .TarifierungED.GetBS(1.1D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_2.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_22 * .TarifierungED.GetBS(2.2D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_3.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_23 * .TarifierungED.GetBS(1.3D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_4.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_24 * .TarifierungED.GetBS(1.5D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_5.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_25 * .TarifierungED.GetBS(3, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_6.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_26 * .TarifierungED.GetBS(2.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_7.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_27 * .TarifierungED.GetBS(7.5D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_8.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_28 * .TarifierungED.GetBS(27, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2_9.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_29 * .TarifierungED.GetBS(54, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If
            If .curCalc_GG_VSU2.DecimalValue <> 0 Then
                Erhoehung = Erhoehung + Round(Round(.TarifierungED.VSU_Vorraete * .TarifierungED.GetBS(18, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If

            ' Small and medium BU use the same GetBS argument and the same curBUVSU sum; only the
            ' flag decides which column is filled. The conditions are independent, so if both
            ' flags are set both columns are filled and both premiums are added.
            If oAntrag.chkCalc_GG.Checked And .KleinBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("BS_KBU") = Format(.TarifierungED.GetBS(3.6D, False), "#,##0.000") & " ‰"
            End If

            If oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("BS_MBU") = Format(.TarifierungED.GetBS(3.6D, False), "#,##0.000") & " ‰"
            End If

            If oAntrag.chkCalc_GG.Checked And .KleinBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("BB_KBU") = FormatCurrency(Round(Round(.curBUVSU.DecimalValue * .TarifierungED.GetBS(3.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If

            If oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("BB_MBU") = FormatCurrency(Round(Round(.curBUVSU.DecimalValue * .TarifierungED.GetBS(3.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2))
            End If

            If oAntrag.chkCalc_GG.Checked And .KleinBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                Erhoehung = Erhoehung + Round(Round(.curBUVSU.DecimalValue * .TarifierungED.GetBS(3.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If

            If oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                Erhoehung = Erhoehung + Round(Round(.curBUVSU.DecimalValue * .TarifierungED.GetBS(3.6D, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If

            ' Grid row 0 is used only when its cErhoehung cell is numeric. Blank or text cells
            ' skip the whole position, including its contribution to the total. Here the sum is
            ' printed without decimals and the premium is printed through Format rather than
            ' FormatCurrency.
            If IsNumeric(oAntrag.objGridViewPD_ED.GetRowCellValue(0, "cErhoehung")) Then
                dTmp = CDec(oAntrag.objGridViewPD_ED.GetRowCellValue(0, "cErhoehung"))
                oRow("GG_VSU_61") = Format(dTmp, "#,##0 EUR")
                oRow("BS_61") = Format(.TarifierungED.GetBS(6, False), "#,##0.000") & " ‰"
                oRow("BB_61") = Format(Round(Round(dTmp * .TarifierungED.GetBS(6, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2), "#,##0.00 EUR")
                Erhoehung = Erhoehung + Round(Round(dTmp * .TarifierungED.GetBS(6, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If

            ' Grid row 1 works like row 0 but passes 4 to GetBS instead of 6.
            If IsNumeric(oAntrag.objGridViewPD_ED.GetRowCellValue(1, "cErhoehung")) Then
                dTmp = CDec(oAntrag.objGridViewPD_ED.GetRowCellValue(1, "cErhoehung"))
                oRow("GG_VSU_62") = Format(dTmp, "#,##0 EUR")
                oRow("BS_62") = Format(.TarifierungED.GetBS(4, False), "#,##0.000") & " ‰"
                oRow("BB_62") = Format(Round(Round(dTmp * .TarifierungED.GetBS(4, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2), "#,##0.00 EUR")
                Erhoehung = Erhoehung + Round(Round(dTmp * .TarifierungED.GetBS(4, False) / 1000, 2) * (1 + .TarifierungED.VersicherungssteuerSatz), 2)
            End If

            ' With no applicable positions the total stays 0 and is still written as a currency
            ' value.
            oRow("BB_Juwelier") = FormatCurrency(Erhoehung)

            oRow("GG_VSU_4") = FormatUnit(.curCalc_GG_VSU4.Text, "EUR")
            oRow("GG_VSU") = FormatUnit(.curCalc_GG_VSU.Text, "EUR")
            '--------------------------------------------------------------

            oRow("Risiko_BU_F") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_F.Checked And .chkGG_BU_F.Checked And (.KleinBU Or .MittlereBU))
            ' The BU flag for a peril needs the section, the peril itself, that peril's BU box and
            ' at least one BU size.
            oRow("Risiko_BU_ED") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_ED.Checked And .chkGG_BU_ED.Checked And (.KleinBU Or .MittlereBU))
            oRow("Risiko_BU_LW") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_LW.Checked And .chkGG_BU_LW.Checked And (.KleinBU Or .MittlereBU))
            oRow("Risiko_BU_ST") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_ST.Checked And .chkGG_BU_ST.Checked And (.KleinBU Or .MittlereBU))

            ' Elementar BU additionally requires storm, the Elementar option and its own BU box.
            oRow("Risiko_BU_ELEM") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .chkCalc_ST.Checked And .chkCalc_Opt3_Elementar.Checked And .chkGG_BU_Elementar.Checked And (.KleinBU Or .MittlereBU))

            ' The medium-BU conditions are chosen when that variant applies. In every other case,
            ' even when no BU is selected at all, the small-BU conditions text is written.
            If oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("ZusatzbedingungBU1") = "Zusatzbedingungen für die Mittlere Betriebsunterbrechungsversicherung"
                oRow("ZusatzbedingungBU2") = "(ZMBU 99) – – Fassung Januar 2009"
            Else
                oRow("ZusatzbedingungBU1") = "Zusatzbedingungen für die einfache Betriebsunterbrechungsversicherung"
                oRow("ZusatzbedingungBU2") = "(Klein-BU-Versicherung) – ZKBU 87 – – Fassung Januar 2008"
            End If

            ' The sum column is blanked whenever the flag is not agreed, so no amount appears next
            ' to a "not agreed" line.
            oRow("GG_BU_Klein") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .KleinBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked))
            If oAntrag.chkCalc_GG.Checked And .KleinBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("GG_VSU_BUk") = FormatUnit(.curBUVSU.Text, "EUR")
            Else
                oRow("GG_VSU_BUk") = ""
            End If


            ' Mirrors the small-BU pair above, but for the medium variant.
            oRow("GG_BU_Mittlere") = VereinbartNicht(oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked))
            If oAntrag.chkCalc_GG.Checked And .MittlereBU And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                oRow("GG_VSU_BUm") = FormatUnit(.curBUVSU.Text, "EUR")
            Else
                oRow("GG_VSU_BUm") = ""
            End If

            ' Indexes 0 to 4 map to "12" through "36". Any other index, including -1 for no
            ' selection, falls back to "12". The column stays empty without BU.
            If oAntrag.chkCalc_GG.Checked And (.KleinBU Or .MittlereBU) And (.chkGG_BU_F.Checked Or .chkGG_BU_ED.Checked Or .chkGG_BU_LW.Checked Or .chkGG_BU_ST.Checked) Then
                Select Case .cmbBUHaftzeit.SelectedIndex
                    Case 0 : oRow("BU_Haftzeit") = "12"
                    Case 1 : oRow("BU_Haftzeit") = "18"
                    Case 2 : oRow("BU_Haftzeit") = "24"
                    Case 3 : oRow("BU_Haftzeit") = "30"
                    Case 4 : oRow("BU_Haftzeit") = "36"
                    Case Else : oRow("BU_Haftzeit") = "12"
                End Select
            Else
                oRow("BU_Haftzeit") = ""
            End If

            ' Shifting the index by one means indexes 1 and 2 ("18", "24") produce the two-year
            ' sentence and indexes 3 and 4 ("30", "36") produce the three-year sentence. Index 0,
            ' no selection and any higher index produce an empty text. This select does not check
            ' whether BU is agreed.
            Select Case .cmbBUHaftzeit.SelectedIndex - 1
                Case 0, 1 : oRow("BU_Jahressumme") = "Die BU-Versicherungssumme ist die Zweijahressumme."
                Case 2, 3 : oRow("BU_Jahressumme") = "Die BU-Versicherungssumme ist die Dreijahressumme."
                Case Else : oRow("BU_Jahressumme") = ""
            End Select

            ' The discount sentence has a line break before and after it, so the template can
            ' place it inline. A zero discount leaves the column empty.
            If .perNachlassHaftzeit.DecimalValue <> 0 Then
                oRow("BU_Nachlass") = vbNewLine & String.Format("Der Nachlass für unterjährige Haftzeit beträgt {0} %.", .perNachlassHaftzeit.DecimalValue) & vbNewLine
            Else
                oRow("BU_Nachlass") = ""
            End If

            oRow("GG_BesGef_1") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag1.Checked)
            oRow("GG_BesGef_2") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag2.Checked)
            oRow("GG_BesGef_3") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag3.Checked)
            oRow("GG_BesGef_4") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag4.Checked)

            oRow("GG_BesGef_5") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag5.Checked)
            oRow("GG_BesGef_6") = JaNein(oAntrag.chkCalc_GG.Checked And .chkCalcGefahren_Zuschlag6.Checked)

            ' Each special-equipment line needs a nonzero sum and at least one of its peril boxes.
            ' Position 342 has no ED box, and positions 343 and 344 check only LW.
            oRow("GG_BesEin_1") = JaNein(oAntrag.chkCalc_GG.Checked And .curCalc341_VSU.DecimalValue <> 0 And (.chkCalc341_F.Checked Or .chkCalc341_ED.Checked Or .chkCalc341_LW.Checked Or .chkCalc341_ST.Checked))
            oRow("GG_BesEin_2") = JaNein(oAntrag.chkCalc_GG.Checked And .curCalc342_VSU.DecimalValue <> 0 And (.chkCalc342_F.Checked Or .chkCalc342_LW.Checked Or .chkCalc342_ST.Checked))
            oRow("GG_BesEin_3") = JaNein(oAntrag.chkCalc_GG.Checked And .curCalc343_VSU.DecimalValue <> 0 And .chkCalc343_LW.Checked)

            oRow("GG_BesEin_4") = JaNein(oAntrag.chkCalc_GG.Checked And .curCalc344_VSU.DecimalValue <> 0 And .chkCalc344_LW.Checked)

            ' The premium-free wording appears only when the clause is ticked and enabled and both
            ' terror rates are zero. Otherwise a plain yes/no is written, and that answer ignores
            ' Enabled.
            If oAntrag.chkCalc_GG.Checked And .chkVSeKlauselTerror.Checked And .chkVSeKlauselTerror.Enabled And .bsTerrorWE.DecimalValue = 0 And .bsTerrorWEBU.DecimalValue = 0 Then
                oRow("BesEin_Terror") = "Wiedereinschluss beitragsfrei"
            Else
                oRow("BesEin_Terror") = JaNein(oAntrag.chkCalc_GG.Checked And .chkVSeKlauselTerror.Checked)
            End If

            oRow("GG_VSU_BE1") = FormatUnit(.curCalc341_VSU.Text, "EUR")
            oRow("GG_VSU_BE2") = FormatUnit(.curCalc342_VSU.Text, "EUR")
            oRow("GG_VSU_BE3") = FormatUnit(.curCalc343_VSU.Text, "EUR")
            oRow("GG_VSU_BE4") = FormatUnit(.curCalc344_VSU.Text, "EUR")

            '----------------------------------------------------------------
            oRow("Text_SonstVSU1") = oAntrag.objAllgemeineFragen.txtSonstVSU1.Text
            ' GetOptionString turns the selected option of the group into its output text.
            oRow("Option_SonstVSU1") = GetOptionString(oAntrag.objAllgemeineFragen.optSonstVSU1)
            oRow("SonstVSU1") = FormatUnit(oAntrag.objAllgemeineFragen.curSonstVSU1.Text, "EUR")

            oRow("Text_SonstVSU2") = oAntrag.objAllgemeineFragen.txtSonstVSU2.Text
            oRow("Option_SonstVSU2") = GetOptionString(oAntrag.objAllgemeineFragen.optSonstVSU2)
            oRow("SonstVSU2") = FormatUnit(oAntrag.objAllgemeineFragen.curSonstVSU2.Text, "EUR")

            ' Deductible indexes map 0 to "nicht vereinbart", 1 to 500, 2 to 1.000 and 3 to 2.500
            ' EUR; any other index, including none selected, gives "n/a". When the peril is not
            ' selected the text is always "nicht vereinbart". The LW and ST blocks below follow
            ' the same scheme.
            If oAntrag.chkCalc_GG.Checked And .chkCalc_ED.Checked Then
                Select Case .cmbCalcSB_ED.SelectedIndex
                    Case 0
                        oRow("GG_SB_ED") = "nicht vereinbart"
                    Case 1
                        oRow("GG_SB_ED") = "500 EUR"
                    Case 2
                        oRow("GG_SB_ED") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_ED") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_ED") = "n/a"
                End Select
            Else
                oRow("GG_SB_ED") = "nicht vereinbart"
            End If


            If oAntrag.chkCalc_GG.Checked And .chkCalc_LW.Checked Then
                Select Case .cmbCalcSB_LW.SelectedIndex
                    Case 0
                        oRow("GG_SB_LW") = "nicht vereinbart"
                    Case 1
                        oRow("GG_SB_LW") = "500 EUR"
                    Case 2
                        oRow("GG_SB_LW") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_LW") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_LW") = "n/a"
                End Select
            Else
                oRow("GG_SB_LW") = "nicht vereinbart"
            End If


            If oAntrag.chkCalc_GG.Checked And .chkCalc_ST.Checked Then
                Select Case .cmbCalcSB_ST.SelectedIndex
                    Case 0
                        oRow("GG_SB_ST") = "nicht vereinbart"
                    Case 1
                        oRow("GG_SB_ST") = "500 EUR"
                    Case 2
                        oRow("GG_SB_ST") = "1.000 EUR"
                    Case 3
                        oRow("GG_SB_ST") = "2.500 EUR"
                    Case Else
                        oRow("GG_SB_ST") = "n/a"
                End Select
            Else
                oRow("GG_SB_ST") = "nicht vereinbart"
            End If

            '------------------------------------------------

            'Nettobeitrag 
            oRow("NBI_FE") = oAntrag.curRechenweg_ZS6_F.TextOhneEUR
            ' The net premiums are copied from the calculation controls as text without the
            ' currency unit.
            oRow("NBI_ED") = oAntrag.curRechenweg_ZS6_ED.TextOhneEUR
            oRow("NBI_LW") = oAntrag.curRechenweg_ZS6_LW.TextOhneEUR
            oRow("NBI_ST") = oAntrag.curRechenweg_ZS6_ST.TextOhneEUR
            oRow("NBU_FE") = oAntrag.curRechenweg_ZS7a_F_BU.TextOhneEUR
            oRow("NBU_ED") = oAntrag.curRechenweg_ZS7a_ED_BU.TextOhneEUR
            oRow("NBU_LW") = oAntrag.curRechenweg_ZS7a_LW_BU.TextOhneEUR
            ' The storm BU figure includes the Elementar BU premium, so it is summed and formatted
            ' here rather than copied.
            oRow("NBU_ST") = Format(oAntrag.curRechenweg_ZS7a_ST_BU.DecimalValue + oAntrag.curRechenweg_ZS7a_Elem_BU.DecimalValue, "#,##0.00")
            oRow("NBI_TE") = oAntrag.curRechenweg3_NB_FE_WeTerror.TextOhneEUR
            oRow("NBU_TE") = oAntrag.curRechenweg3_NB_FE_WeTerrorBU.TextOhneEUR
            ' Inside this nested With a leading dot refers to the main form; after End With it
            ' refers to the commercial sub-form again.
            With oAntrag
                ' The annual premium adds every net component listed. When glass cover is ticked,
                ' the glass subtotal is added too. The result is formatted with a € sign, while
                ' other columns use "EUR".
                If .chkCalc_GL.Checked Then
                    oRow("Jahresbeitrag_GG") = Format( _
                        .curRechenweg_ZS6_F.DecimalValue _
                        + .curRechenweg_ZS6_ED.DecimalValue _
                        + .curRechenweg_ZS6_LW.DecimalValue _
                        + .curRechenweg_ZS6_ST.DecimalValue _
                        + .curRechenweg_ZS7a_F_BU.DecimalValue _
                        + .curRechenweg_ZS7a_ED_BU.DecimalValue _
                        + .curRechenweg_ZS7a_LW_BU.DecimalValue _
                        + .curRechenweg_ZS7a_ST_BU.DecimalValue _
                        + .curRechenweg3_NB_FE_WeTerror.DecimalValue _
                        + .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue _
                        + .objSparteGlas.curZwischensumme0a.DecimalValue _
                        + oAntrag.curRechenweg_ZS7a_Elem_BU.DecimalValue _
                        , "#,##0.00 €")
                Else
                    oRow("Jahresbeitrag_GG") = Format( _
                        .curRechenweg_ZS6_F.DecimalValue _
                        + .curRechenweg_ZS6_ED.DecimalValue _
                        + .curRechenweg_ZS6_LW.DecimalValue _
                        + .curRechenweg_ZS6_ST.DecimalValue _
                        + .curRechenweg_ZS7a_F_BU.DecimalValue _
                        + .curRechenweg_ZS7a_ED_BU.DecimalValue _
                        + .curRechenweg_ZS7a_LW_BU.DecimalValue _
                        + .curRechenweg_ZS7a_ST_BU.DecimalValue _
                        + .curRechenweg3_NB_FE_WeTerror.DecimalValue _
                        + .curRechenweg3_NB_FE_WeTerrorBU.DecimalValue _
                        + oAntrag.curRechenweg_ZS7a_Elem_BU.DecimalValue _
                        , "#,##0.00 €")
                End If
            End With
            '----------------------------------------------------------------

            oRow("Bruchteil_ED") = .cmbCalc_BTR_ED.Text
            ' The text of the selected fraction is copied unchanged from the combo box.
            oRow("Bruchteil_LW") = .cmbCalc_BTR_LW.Text
            oRow("Bruchteil_ST") = .cmbCalc_BTR_ST.Text

            ' Each fraction's sum is wrapped in parentheses so it can follow the fraction text.
            oRow("Bruchteil_ED_VSU") = "(" & .curBTVSeED.Text & ")"
            oRow("Bruchteil_LW_VSU") = "(" & .curBTVSeLW.Text & ")"
            oRow("Bruchteil_ST_VSU") = "(" & .curBTVSeST.Text & ")"

            '----------------------------------------------------------------
            oRow("ErhoehungEntschaedigungsgrenzen") = Entschaedigungsgrenzen(oAntrag)

            ' This column is always written empty.
            oRow("Innenautomaten") = ""

            oRow("Basisjahr") = oAntrag.objAllgemeineFragen.cmbBasisjahr.Text

            oRow("Stichtag") = GetOptionString(oAntrag.objAllgemeineFragen.optStichtag)
            oRow("StichtagTage") = oAntrag.objAllgemeineFragen.txtStichtagTage.Text

            ' Security requirements depend on the security class: class 3 asks for alarm class C
            ' when Bauweise index 1 applies or the sum is at least 100,000; class 2 asks for class
            ' B only above 250,000, so exactly 250,000 gives nothing; class 1 asks for class B
            ' from 1,000,000. Any other class, or class 2 below its threshold, gives an empty
            ' text.
            sSicherungsanforderungen = ""

            If oAntrag.SK = 3 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU >= 100000) Then

                sSicherungsanforderungen = "Sicherungsbeschreibung zur Sicherungsklasse 3 sowie Lageplan, Einbruchmeldeanlage Klasse C erforderlich."

            ElseIf oAntrag.SK = 3 Then

                sSicherungsanforderungen = "Sicherungsbeschreibung zur Sicherungsklasse 3 sowie Lageplan."

            ElseIf oAntrag.SK = 2 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU > 250000) Then

                sSicherungsanforderungen = "Sicherungsbeschreibung zur Sicherungsklasse 2 sowie Lageplan, Einbruchmeldeanlage Klasse B erforderlich."

            ElseIf oAntrag.SK = 2 Then

                sSicherungsanforderungen = ""

            ElseIf oAntrag.SK = 1 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU >= 1000000) Then

                sSicherungsanforderungen = "Sicherungsbeschreibung zur Sicherungsklasse 2 sowie Lageplan, Einbruchmeldeanlage Klasse B erforderlich."

            End If

            ' The extra requirement is appended, with a line break only when text already exists,
            ' so no empty leading line is produced.
            If oAntrag.SicherungsanforderungED <> "" Then
                If sSicherungsanforderungen <> "" Then
                    sSicherungsanforderungen = sSicherungsanforderungen & vbNewLine
                End If
                sSicherungsanforderungen = sSicherungsanforderungen & oAntrag.SicherungsanforderungED
            End If

            oRow("AlternativanforderungenED") = sSicherungsanforderungen

            ' Answer index 3 always raises the generic alarm warning. Otherwise the thresholds of
            ' the requirements chain above are reused: class 3 warns unless the answer is index 2,
            ' while classes 2 and 1 warn unless it is index 1 or 2. Keep these thresholds in step
            ' with that chain.
            If oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 3 Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage erforderlich, aber nicht vorhanden!"
            ElseIf oAntrag.SK = 3 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU >= 100000) And Not (oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2) Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse C erforderlich, aber nicht vorhanden!"
            ElseIf oAntrag.SK = 2 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU > 250000) And (Not oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2 And Not oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1) Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse B oder C erforderlich, aber nicht vorhanden!"
            ElseIf oAntrag.SK = 1 And (oAntrag.objAllgemeineFragen.optBauweise.SelectedIndex = 1 Or oAntrag.VSU >= 1000000) And (Not oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 2 And Not oAntrag.objGewerbeFragebogenED.txtFB_FrageB1_1.SelectedIndex = 1) Then
                oRow("HinweiseEMA") = "Annahmevorbehalt: Es ist eine Einbruchmeldeanlage der Klasse B oder C erforderlich, aber nicht vorhanden!"
            Else
                oRow("HinweiseEMA") = ""
            End If

            oRow("Bauweise") = GetOptionString(oAntrag.objAllgemeineFragen.optBauweise)
            oRow("Mindestsicherungen") = GetOptionString(oAntrag.objAllgemeineFragen.optMindestsicherungen)

            ' The competence sentence ends with a line break, so any important notes start on a
            ' new line after it.
            sBemerkung = ""

            If oAntrag.objAllgemeineFragen.txtKompetenztraegerAnnahme.Text <> "" Then
                sBemerkung = "Für diese Betriebsart besteht Anfragepflicht. Über die Annahme entscheidet der jeweilige Kompetenzträger: " & oAntrag.objAllgemeineFragen.txtKompetenztraegerAnnahme.Text & vbNewLine
            End If

            If oAntrag.objAllgemeineFragen.txtWichtigeHinweise.Text <> "" Then
                sBemerkung = sBemerkung + oAntrag.objAllgemeineFragen.txtWichtigeHinweise.Text
            End If
            oRow("WichtigeHinweise") = sBemerkung

        End With

        ' Keeps the normal path from falling into the error handler.
        Exit Sub
err_:
        ' The message shows the error number and description, and then execution returns to the
        ' statement after the failing one.
        MsgBox(String.Format("Geschaeft_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), vbCritical, "Dialog Gewerbe Tarifrechner")
        Resume Next

    End Sub
End Class
