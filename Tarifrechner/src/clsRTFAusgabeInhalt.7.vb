' Fills the calculation-path columns of a DataRow from controls on the form passed in.
' Rechenweg_InsertFields reads every value through the With block on that form and treats three
' kinds of values differently. Rates go through FormatUnit with a unit sign. Amounts are copied as
' the controls' TextOhneEUR text. The _GE and similar totals are built by adding the controls'
' DecimalValue and formatting the sum. The method only reads the form and writes the row, so the
' controls must already hold their computed values and the row's table must contain every column
' named here. If any single assignment fails, a message box reports it and the method continues
' with the next statement.
Option Strict Off
Option Explicit On

Partial Public Class clsRTFAusgabeInhalt
#Region "Inhalt_Rechenweg"

    ''' <summary>
    ''' Rechenweg-Tabellen füllen
    ''' </summary>
    ''' <param name="oAntrag">Antragsformular</param>
    ''' <param name="oRow">Datenzeile</param>
    Private Shared Sub Rechenweg_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        ' With this handler armed, any runtime error jumps to Err_Rechenweg_InsertFields instead
        ' of reaching the caller, such as a column name the row's table does not contain (the
        ' DataRow indexer throws for unknown names). The handler then resumes after the failing
        ' statement, so the remaining columns are still filled.
        On Error GoTo Err_Rechenweg_InsertFields

        ' Every dotted member below is resolved on oAntrag. DataRow is a reference type, so the
        ' assignments change the caller's row directly whether or not it is passed ByRef.
        With oAntrag
            '######################################
            '## 03-11 R e c h e n w e g
            '######################################

            oRow("RW_311_FE") = FormatUnit(.bsRechenweg_22_F.Text, "‰")
            ' Rate columns pass the control's Text, not a numeric value, to FormatUnit together
            ' with the per-mille sign. The row therefore receives the displayed figure as text, in
            ' whatever form FormatUnit returns.
            oRow("RW_311_LW") = FormatUnit(.bsRechenweg_22_LW.Text, "‰")
            oRow("RW_311_ST") = FormatUnit(.bsRechenweg_22_ST.Text, "‰")
            ' The three RW_ABW columns come from controls on the nested objSparteGewerbe object
            ' rather than from the form itself, and they use a percent sign instead of the
            ' per-mille sign.
            oRow("RW_ABW_FE") = FormatUnit(.objSparteGewerbe.perCalc_Abw_F.Text, "%")
            oRow("RW_ABW_LW") = FormatUnit(.objSparteGewerbe.perCalc_Abw_LW.Text, "%")
            oRow("RW_ABW_ST") = FormatUnit(.objSparteGewerbe.perCalc_Abw_ST.Text, "%")
            oRow("RW_32_FE") = FormatUnit(.bsRechenweg_33_F.Text, "‰")
            oRow("RW_32_LW") = FormatUnit(.bsRechenweg_33_LW.Text, "‰")
            oRow("RW_32_ST") = FormatUnit(.bsRechenweg_33_ST.Text, "‰")

            oRow("RW_ZS2_FE") = FormatUnit(.bsRechenweg_ZS1_F.Text, "‰")
            oRow("RW_ZS2_LW") = FormatUnit(.bsRechenweg_ZS1_LW.Text, "‰")
            oRow("RW_ZS2_ST") = FormatUnit(.bsRechenweg_ZS1_ST.Text, "‰")

            oRow("RW_33_LW") = FormatUnit(.bsRechenweg_323_LW.Text, "‰")
            oRow("RW_33_ST") = FormatUnit(.bsRechenweg_323_ST.Text, "‰")
            oRow("RW_ZS3_LW") = FormatUnit(.bsRechenweg_ZS2_LW.Text, "‰")
            oRow("RW_ZS3_ST") = FormatUnit(.bsRechenweg_ZS2_ST.Text, "‰")

            oRow("RW_35_FE") = FormatUnit(.bsRechenweg_35_F.Text, "‰")
            oRow("RW_35_ST") = FormatUnit(.bsRechenweg_35_ST.Text, "‰")

            oRow("RW_BBS_FE") = FormatUnit(.bsRechenweg_BS_F.Text, "‰")
            oRow("RW_BBS_LW") = FormatUnit(.bsRechenweg_BS_LW.Text, "‰")
            oRow("RW_BBS_ST") = FormatUnit(.bsRechenweg_BS_ST.Text, "‰")
            ' Amount columns copy the control's TextOhneEUR string as it is, so the control
            ' decides their formatting. Only the totals are formatted inside this method.
            oRow("RW_GBE_FE") = .curRechenweg_B_F.TextOhneEUR
            oRow("RW_GBE_ED") = .curRechenweg_B_ED.TextOhneEUR
            oRow("RW_GBE_LW") = .curRechenweg_B_LW.TextOhneEUR
            oRow("RW_GBE_ST") = .curRechenweg_B_ST.TextOhneEUR
            ' Totals are recomputed from DecimalValue rather than read from a control, and Format
            ' with "#,##0.00" follows the current culture. For example, F 1000, ED 200.5, LW 0 and
            ' ST 34 sum to 1234.5, which becomes "1,234.50" under an English culture and
            ' "1.234,50" under a German one. This total is written even when it is zero, giving
            ' "0.00".
            oRow("RW_GBE_GE") = Format(.curRechenweg_B_F.DecimalValue + .curRechenweg_B_ED.DecimalValue + .curRechenweg_B_LW.DecimalValue + .curRechenweg_B_ST.DecimalValue, "#,##0.00")
            oRow("RW_SMB_ED") = .curRechenweg_B_ED_StaffelMB.TextOhneEUR
            oRow("RW_SMB_LW") = .curRechenweg_B_LW_StaffelMB.TextOhneEUR
            oRow("RW_313_ED") = .curRechenweg_324_ED.TextOhneEUR
            oRow("RW_313_LW") = .curRechenweg_324_LW.TextOhneEUR
            oRow("RW_313_ST") = .curRechenweg_324_ST.TextOhneEUR
            oRow("RW_ZS4_ED") = .curRechenweg_ZS4_ED.TextOhneEUR
            oRow("RW_ZS4_LW") = .curRechenweg_ZS4_LW.TextOhneEUR
            oRow("RW_ZS4_ST") = .curRechenweg_ZS4_ST.TextOhneEUR
            ' This total, like the ZS5, ZS6, ZS8 and NBI totals further down, is written
            ' unconditionally. The BN, EGN and DN totals, by contrast, are guarded by a non-zero
            ' check.
            oRow("RW_ZS4_GE") = Format(.curRechenweg_B_F.DecimalValue + .curRechenweg_ZS4_ED.DecimalValue + .curRechenweg_ZS4_LW.DecimalValue + .curRechenweg_ZS4_ST.DecimalValue, "#,##0.00")

            oRow("RW_341_FE") = .curRechenweg_341_F.TextOhneEUR
            oRow("RW_341_ED") = .curRechenweg_341_ED.TextOhneEUR
            oRow("RW_341_LW") = .curRechenweg_341_LW.TextOhneEUR
            oRow("RW_341_ST") = .curRechenweg_341_ST.TextOhneEUR
            oRow("RW_342_FE") = .curRechenweg_342_F.TextOhneEUR
            oRow("RW_342_LW") = .curRechenweg_342_LW.TextOhneEUR
            oRow("RW_342_ST") = .curRechenweg_342_ST.TextOhneEUR
            oRow("RW_343_LW") = .curRechenweg_343_LW.TextOhneEUR
            oRow("RW_344_LW") = .curRechenweg_344_LW.TextOhneEUR
            oRow("RW_345_FE") = .curRechenweg_345_F.TextOhneEUR
            oRow("RW_345_ED") = .curRechenweg_345_ED.TextOhneEUR
            oRow("RW_345_LW") = .curRechenweg_345_LW.TextOhneEUR
            oRow("RW_345_ST") = .curRechenweg_345_ST.TextOhneEUR
            oRow("RW_346_FE") = .curRechenweg_346_F.TextOhneEUR
            oRow("RW_346_ED") = .curRechenweg_346_ED.TextOhneEUR
            oRow("RW_346_LW") = .curRechenweg_346_LW.TextOhneEUR
            oRow("RW_346_ST") = .curRechenweg_346_ST.TextOhneEUR

            oRow("RW_ZS5_FE") = .curRechenweg_ZS5_F.TextOhneEUR
            oRow("RW_ZS5_ED") = .curRechenweg_ZS5_ED.TextOhneEUR
            oRow("RW_ZS5_LW") = .curRechenweg_ZS5_LW.TextOhneEUR
            oRow("RW_ZS5_ST") = .curRechenweg_ZS5_ST.TextOhneEUR
            oRow("RW_ZS5_GE") = Format(.curRechenweg_ZS5_F.DecimalValue + .curRechenweg_ZS5_ED.DecimalValue + .curRechenweg_ZS5_LW.DecimalValue + .curRechenweg_ZS5_ST.DecimalValue, "#,##0.00")
            oRow("RW_38_FE") = .curRechenweg_38_F.TextOhneEUR
            oRow("RW_38_ED") = .curRechenweg_38_ED.TextOhneEUR
            oRow("RW_38_LW") = .curRechenweg_38_LW.TextOhneEUR
            oRow("RW_38_ST") = .curRechenweg_38_ST.TextOhneEUR

            oRow("RW_ZS6_FE") = .curRechenweg_ZS6_F.TextOhneEUR
            oRow("RW_ZS6_ED") = .curRechenweg_ZS6_ED.TextOhneEUR
            oRow("RW_ZS6_LW") = .curRechenweg_ZS6_LW.TextOhneEUR
            oRow("RW_ZS6_ST") = .curRechenweg_ZS6_ST.TextOhneEUR
            oRow("RW_ZS6_GE") = Format(.curRechenweg_ZS6_F.DecimalValue + .curRechenweg_ZS6_ED.DecimalValue + .curRechenweg_ZS6_LW.DecimalValue + .curRechenweg_ZS6_ST.DecimalValue, "#,##0.00")

            oRow("RW_BN_FE") = .curRechenweg_BN_F.TextOhneEUR
            oRow("RW_BN_ED") = .curRechenweg_BN_ED.TextOhneEUR
            oRow("RW_BN_LW") = .curRechenweg_BN_LW.TextOhneEUR
            oRow("RW_BN_ST") = .curRechenweg_BN_ST.TextOhneEUR
            ' The BN total is written only when the four parts add up to something other than
            ' zero. Otherwise RW_BN_GE is not touched and keeps whatever value the row already
            ' held, instead of receiving "0.00". The check is on the sum, so parts of 50 and -50
            ' also leave the column unset.
            If .curRechenweg_BN_F.DecimalValue + .curRechenweg_BN_ED.DecimalValue + .curRechenweg_BN_LW.DecimalValue + .curRechenweg_BN_ST.DecimalValue <> 0 Then
                oRow("RW_BN_GE") = Format(.curRechenweg_BN_F.DecimalValue + .curRechenweg_BN_ED.DecimalValue + .curRechenweg_BN_LW.DecimalValue + .curRechenweg_BN_ST.DecimalValue, "#,##0.00")
            End If

            oRow("RW_ZS7_FE") = .curRechenweg_ZS7_F.TextOhneEUR
            oRow("RW_ZS7_ED") = .curRechenweg_ZS7_ED.TextOhneEUR
            oRow("RW_ZS7_LW") = .curRechenweg_ZS7_LW.TextOhneEUR
            oRow("RW_ZS7_ST") = .curRechenweg_ZS7_ST.TextOhneEUR
            oRow("RW_ZS7_GE") = Format(.curRechenweg_ZS7_F.DecimalValue + .curRechenweg_ZS7_ED.DecimalValue + .curRechenweg_ZS7_LW.DecimalValue + .curRechenweg_ZS7_ST.DecimalValue, "#,##0.00")

            oRow("RW_EGN_FE") = .curRechenweg_EGN_F.TextOhneEUR
            oRow("RW_EGN_ED") = .curRechenweg_EGN_ED.TextOhneEUR
            oRow("RW_EGN_LW") = .curRechenweg_EGN_LW.TextOhneEUR
            oRow("RW_EGN_ST") = .curRechenweg_EGN_ST.TextOhneEUR
            ' The same non-zero guard as for the BN total, applied here to the four EGN parts.
            If .curRechenweg_EGN_F.DecimalValue + .curRechenweg_EGN_ED.DecimalValue + .curRechenweg_EGN_LW.DecimalValue + .curRechenweg_EGN_ST.DecimalValue <> 0 Then
                oRow("RW_EGN_GE") = Format(.curRechenweg_EGN_F.DecimalValue + .curRechenweg_EGN_ED.DecimalValue + .curRechenweg_EGN_LW.DecimalValue + .curRechenweg_EGN_ST.DecimalValue, "#,##0.00")
            End If

            ' The RW_ZS8 columns are filled from the curRechenweg_ZS9 controls. Their total again
            ' sums all four parts and is written unconditionally.
            oRow("RW_ZS8_FE") = .curRechenweg_ZS9_F.TextOhneEUR
            oRow("RW_ZS8_ED") = .curRechenweg_ZS9_ED.TextOhneEUR
            oRow("RW_ZS8_LW") = .curRechenweg_ZS9_LW.TextOhneEUR
            oRow("RW_ZS8_ST") = .curRechenweg_ZS9_ST.TextOhneEUR
            oRow("RW_ZS8_GE") = Format(.curRechenweg_ZS9_F.DecimalValue + .curRechenweg_ZS9_ED.DecimalValue + .curRechenweg_ZS9_LW.DecimalValue + .curRechenweg_ZS9_ST.DecimalValue, "#,##0.00")

            oRow("RW_DN_FE") = .curRechenweg_DN_F.TextOhneEUR
            oRow("RW_DN_ED") = .curRechenweg_DN_ED.TextOhneEUR
            oRow("RW_DN_LW") = .curRechenweg_DN_LW.TextOhneEUR
            oRow("RW_DN_ST") = .curRechenweg_DN_ST.TextOhneEUR
            ' The same non-zero guard applies to the DN total; all-zero parts leave RW_DN_GE
            ' untouched.
            If .curRechenweg_DN_F.DecimalValue + .curRechenweg_DN_ED.DecimalValue + .curRechenweg_DN_LW.DecimalValue + .curRechenweg_DN_ST.DecimalValue <> 0 Then
                oRow("RW_DN_GE") = Format(.curRechenweg_DN_F.DecimalValue + .curRechenweg_DN_ED.DecimalValue + .curRechenweg_DN_LW.DecimalValue + .curRechenweg_DN_ST.DecimalValue, "#,##0.00")
            End If

            oRow("RW_NBI_FE") = .curRechenweg_NB_F.TextOhneEUR
            oRow("RW_NBI_ED") = .curRechenweg_NB_ED.TextOhneEUR
            oRow("RW_NBI_LW") = .curRechenweg_NB_LW.TextOhneEUR
            oRow("RW_NBI_ST") = .curRechenweg_NB_ST.TextOhneEUR
            ' The NBI total is written without a guard, so four zero parts produce "0.00" here.
            oRow("RW_NBI_GE") = Format(.curRechenweg_NB_F.DecimalValue + .curRechenweg_NB_ED.DecimalValue + .curRechenweg_NB_LW.DecimalValue + .curRechenweg_NB_ST.DecimalValue, "#,##0.00")

            '######################################
            '## 03-11 R e c h e n w e g 
            '## Einschl. Betriebsunterbrechung   B A U
            '##                                  B A S
            '##                                  E I L
            '######################################
            oRow("RW_BSU_FE") = FormatUnit(.bsRechenweg_BS_F_BU.Text, "‰")
            ' This block handles the columns tied to the _BU controls. Unlike the block above, it
            ' includes an ED rate, and each total adds a fifth Elem component. The Elem values
            ' themselves are copied to their own columns further down.
            oRow("RW_BSU_ED") = FormatUnit(.bsRechenweg_BS_ED_BU.Text, "‰")
            oRow("RW_BSU_LW") = FormatUnit(.bsRechenweg_BS_LW_BU.Text, "‰")
            oRow("RW_BSU_ST") = FormatUnit(.bsRechenweg_BS_ST_BU.Text, "‰")

            oRow("RW_GBU_FE") = .curRechenweg_B_F_BU.TextOhneEUR
            oRow("RW_GBU_ED") = .curRechenweg_B_ED_BU.TextOhneEUR
            oRow("RW_GBU_LW") = .curRechenweg_B_LW_BU.TextOhneEUR
            oRow("RW_GBU_ST") = .curRechenweg_B_ST_BU.TextOhneEUR
            ' The BU totals include the Elem amount even though this group has no Elem cell next
            ' to F, ED, LW and ST. So RW_GBU_GE can be non-zero while those four are all zero:
            ' with only Elem at 120, the total becomes "120.00".
            If (.curRechenweg_B_F_BU.DecimalValue + .curRechenweg_B_ED_BU.DecimalValue + .curRechenweg_B_LW_BU.DecimalValue + .curRechenweg_B_ST_BU.DecimalValue + .curRechenweg_B_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_GBU_GE") = Format(.curRechenweg_B_F_BU.DecimalValue + .curRechenweg_B_ED_BU.DecimalValue + .curRechenweg_B_LW_BU.DecimalValue + .curRechenweg_B_ST_BU.DecimalValue + .curRechenweg_B_Elem_BU.DecimalValue, "#,##0.00")
            End If
            ' The RW_38B group has no total column, so no sum is computed for it.
            oRow("RW_38B_FE") = .curRechenweg_38_F_BU.TextOhneEUR
            oRow("RW_38B_ED") = .curRechenweg_38_ED_BU.TextOhneEUR
            oRow("RW_38B_LW") = .curRechenweg_38_LW_BU.TextOhneEUR
            oRow("RW_38B_ST") = .curRechenweg_38_ST_BU.TextOhneEUR


            ' The Z1B, Z2B and Z3B column groups take their values from the ZS7a, ZS7 and ZS9 BU
            ' controls respectively. Each has the same non-zero-guarded five-part total.
            oRow("RW_Z1B_FE") = .curRechenweg_ZS7a_F_BU.TextOhneEUR
            oRow("RW_Z1B_ED") = .curRechenweg_ZS7a_ED_BU.TextOhneEUR
            oRow("RW_Z1B_LW") = .curRechenweg_ZS7a_LW_BU.TextOhneEUR
            oRow("RW_Z1B_ST") = .curRechenweg_ZS7a_ST_BU.TextOhneEUR
            If (.curRechenweg_ZS7a_F_BU.DecimalValue + .curRechenweg_ZS7a_ED_BU.DecimalValue + .curRechenweg_ZS7a_LW_BU.DecimalValue + .curRechenweg_ZS7a_ST_BU.DecimalValue + .curRechenweg_ZS7a_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_Z1B_GE") = Format(.curRechenweg_ZS7a_F_BU.DecimalValue + .curRechenweg_ZS7a_ED_BU.DecimalValue + .curRechenweg_ZS7a_LW_BU.DecimalValue + .curRechenweg_ZS7a_ST_BU.DecimalValue + .curRechenweg_ZS7a_Elem_BU.DecimalValue, "#,##0.00")
            End If

            ' The BNB group follows the same five-part pattern; its total stays unset when F, ED,
            ' LW, ST and Elem sum to zero.
            oRow("RW_BNB_FE") = .curRechenweg_BN_F_BU.TextOhneEUR
            oRow("RW_BNB_ED") = .curRechenweg_BN_ED_BU.TextOhneEUR
            oRow("RW_BNB_LW") = .curRechenweg_BN_LW_BU.TextOhneEUR
            oRow("RW_BNB_ST") = .curRechenweg_BN_ST_BU.TextOhneEUR
            If (.curRechenweg_BN_F_BU.DecimalValue + .curRechenweg_BN_ED_BU.DecimalValue + .curRechenweg_BN_LW_BU.DecimalValue + .curRechenweg_BN_ST_BU.DecimalValue + .curRechenweg_BN_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_BNB_GE") = Format(.curRechenweg_BN_F_BU.DecimalValue + .curRechenweg_BN_ED_BU.DecimalValue + .curRechenweg_BN_LW_BU.DecimalValue + .curRechenweg_BN_ST_BU.DecimalValue + .curRechenweg_BN_Elem_BU.DecimalValue, "#,##0.00")
            End If

            oRow("RW_Z2B_FE") = .curRechenweg_ZS7_F_BU.TextOhneEUR
            oRow("RW_Z2B_ED") = .curRechenweg_ZS7_ED_BU.TextOhneEUR
            oRow("RW_Z2B_LW") = .curRechenweg_ZS7_LW_BU.TextOhneEUR
            oRow("RW_Z2B_ST") = .curRechenweg_ZS7_ST_BU.TextOhneEUR
            If (.curRechenweg_ZS7_F_BU.DecimalValue + .curRechenweg_ZS7_ED_BU.DecimalValue + .curRechenweg_ZS7_LW_BU.DecimalValue + .curRechenweg_ZS7_ST_BU.DecimalValue + .curRechenweg_ZS7_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_Z2B_GE") = Format(.curRechenweg_ZS7_F_BU.DecimalValue + .curRechenweg_ZS7_ED_BU.DecimalValue + .curRechenweg_ZS7_LW_BU.DecimalValue + .curRechenweg_ZS7_ST_BU.DecimalValue + .curRechenweg_ZS7_Elem_BU.DecimalValue, "#,##0.00")
            End If

            ' The ENB columns map to the EGN BU controls with the same guarded five-part sum.
            oRow("RW_ENB_FE") = .curRechenweg_EGN_F_BU.TextOhneEUR
            oRow("RW_ENB_ED") = .curRechenweg_EGN_ED_BU.TextOhneEUR
            oRow("RW_ENB_LW") = .curRechenweg_EGN_LW_BU.TextOhneEUR
            oRow("RW_ENB_ST") = .curRechenweg_EGN_ST_BU.TextOhneEUR
            If (.curRechenweg_EGN_F_BU.DecimalValue + .curRechenweg_EGN_ED_BU.DecimalValue + .curRechenweg_EGN_LW_BU.DecimalValue + .curRechenweg_EGN_ST_BU.DecimalValue + .curRechenweg_EGN_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_ENB_GE") = Format(.curRechenweg_EGN_F_BU.DecimalValue + .curRechenweg_EGN_ED_BU.DecimalValue + .curRechenweg_EGN_LW_BU.DecimalValue + .curRechenweg_EGN_ST_BU.DecimalValue + .curRechenweg_EGN_Elem_BU.DecimalValue, "#,##0.00")
            End If

            oRow("RW_Z3B_FE") = .curRechenweg_ZS9_F_BU.TextOhneEUR
            oRow("RW_Z3B_ED") = .curRechenweg_ZS9_ED_BU.TextOhneEUR
            oRow("RW_Z3B_LW") = .curRechenweg_ZS9_LW_BU.TextOhneEUR
            oRow("RW_Z3B_ST") = .curRechenweg_ZS9_ST_BU.TextOhneEUR
            If (.curRechenweg_ZS9_F_BU.DecimalValue + .curRechenweg_ZS9_ED_BU.DecimalValue + .curRechenweg_ZS9_LW_BU.DecimalValue + .curRechenweg_ZS9_ST_BU.DecimalValue + .curRechenweg_ZS9_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_Z3B_GE") = Format(.curRechenweg_ZS9_F_BU.DecimalValue + .curRechenweg_ZS9_ED_BU.DecimalValue + .curRechenweg_ZS9_LW_BU.DecimalValue + .curRechenweg_ZS9_ST_BU.DecimalValue + .curRechenweg_ZS9_Elem_BU.DecimalValue, "#,##0.00")
            End If

            ' The DNB columns map to the DN BU controls, again with a guarded five-part sum.
            oRow("RW_DNB_FE") = .curRechenweg_DN_F_BU.TextOhneEUR
            oRow("RW_DNB_ED") = .curRechenweg_DN_ED_BU.TextOhneEUR
            oRow("RW_DNB_LW") = .curRechenweg_DN_LW_BU.TextOhneEUR
            oRow("RW_DNB_ST") = .curRechenweg_DN_ST_BU.TextOhneEUR
            If (.curRechenweg_DN_F_BU.DecimalValue + .curRechenweg_DN_ED_BU.DecimalValue + .curRechenweg_DN_LW_BU.DecimalValue + .curRechenweg_DN_ST_BU.DecimalValue + .curRechenweg_DN_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_DNB_GE") = Format(.curRechenweg_DN_F_BU.DecimalValue + .curRechenweg_DN_ED_BU.DecimalValue + .curRechenweg_DN_LW_BU.DecimalValue + .curRechenweg_DN_ST_BU.DecimalValue + .curRechenweg_DN_Elem_BU.DecimalValue, "#,##0.00")
            End If

            oRow("RW_NBB_FE") = .curRechenweg_NB_F_BU.TextOhneEUR
            oRow("RW_NBB_ED") = .curRechenweg_NB_ED_BU.TextOhneEUR
            oRow("RW_NBB_LW") = .curRechenweg_NB_LW_BU.TextOhneEUR
            oRow("RW_NBB_ST") = .curRechenweg_NB_ST_BU.TextOhneEUR
            ' RW_NB_STElem is an extra subtotal of only ST and Elem for this group, guarded like
            ' the totals. ST 300 and Elem 45 give "345.00", while both at zero leave the column
            ' unset.
            If (.curRechenweg_NB_ST_BU.DecimalValue + .curRechenweg_NB_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_NB_STElem") = Format(.curRechenweg_NB_ST_BU.DecimalValue + .curRechenweg_NB_Elem_BU.DecimalValue, "#,##0.00")
            End If
            ' The full NBB total is checked separately, so it can be written even when the
            ' ST-plus-Elem subtotal was skipped, for example when only F is non-zero.
            If (.curRechenweg_NB_F_BU.DecimalValue + .curRechenweg_NB_ED_BU.DecimalValue + .curRechenweg_NB_LW_BU.DecimalValue + .curRechenweg_NB_ST_BU.DecimalValue + .curRechenweg_NB_Elem_BU.DecimalValue <> 0) Then
                oRow("RW_NBB_GE") = Format(.curRechenweg_NB_F_BU.DecimalValue + .curRechenweg_NB_ED_BU.DecimalValue + .curRechenweg_NB_LW_BU.DecimalValue + .curRechenweg_NB_ST_BU.DecimalValue + .curRechenweg_NB_Elem_BU.DecimalValue, "#,##0.00")
            End If


            ' Explizit hinzugefügt für GEWERBE
            oRow("RW_BSU_Elem") = FormatUnit(.bsRechenweg_BS_Elem_BU.Text, "‰")
            ' These Elem columns are copied as text from the same controls whose DecimalValue
            ' already went into the BU totals above. Neither step uses the other's output, so
            ' their order does not affect the results.
            oRow("RW_GBU_Elem") = .curRechenweg_B_Elem_BU.TextOhneEUR
            oRow("RW_Z1B_Elem") = .curRechenweg_ZS7a_Elem_BU.TextOhneEUR
            oRow("RW_BNB_Elem") = .curRechenweg_BN_Elem_BU.TextOhneEUR
            oRow("RW_Z2B_Elem") = .curRechenweg_ZS7_Elem_BU.TextOhneEUR
            oRow("RW_ENB_Elem") = .curRechenweg_EGN_Elem_BU.TextOhneEUR
            oRow("RW_Z3B_Elem") = .curRechenweg_ZS9_Elem_BU.TextOhneEUR
            oRow("RW_DNB_Elem") = .curRechenweg_DN_Elem_BU.TextOhneEUR
            oRow("RW_NBB_Elem") = .curRechenweg_NB_Elem_BU.TextOhneEUR


            '######################################
            '## 03-11 R e c h e n w e g  Mindestbeitrag 
            '######################################
            oRow("RW_NB_FE") = .curRechenweg3_NB_F_Min.TextOhneEUR
            ' This group reads from the curRechenweg3 controls with the _Min suffix and fills
            ' RW_NB_* columns, which are separate from the RW_NBI and RW_NBB columns above.
            oRow("RW_NB_ED") = .curRechenweg3_NB_ED_Min.TextOhneEUR
            oRow("RW_NB_LW") = .curRechenweg3_NB_LW_Min.TextOhneEUR
            oRow("RW_NB_ST") = .curRechenweg3_NB_ST_Min.TextOhneEUR
            ' This total has no guard, so all-zero parts give "0.00" rather than an untouched
            ' column.
            oRow("RW_NB_GE") = Format(.curRechenweg3_NB_F_Min.DecimalValue +
                                      .curRechenweg3_NB_ED_Min.DecimalValue +
                                      .curRechenweg3_NB_LW_Min.DecimalValue +
                                      .curRechenweg3_NB_ST_Min.DecimalValue, "#,##0.00")

            ' RW_TE_GE and RW_TEB_GE are single values copied straight from their controls, with
            ' no per-column parts and no computed sum.
            oRow("RW_TE_GE") = .curRechenweg3_NB_FE_WeTerror.TextOhneEUR
            oRow("RW_TEB_GE") = .curRechenweg3_NB_FE_WeTerrorBU.TextOhneEUR


            '######################################
            '## 03-11 R e c h e n w e g  Stabsrechtsschutz
            '######################################
            oRow("RW_VS_FE") = .curRechenweg3_VS_F.TextOhneEUR
            ' The VS columns come from curRechenweg3 controls in the same four-part layout as the
            ' group above.
            oRow("RW_VS_ED") = .curRechenweg3_VS_ED.TextOhneEUR
            oRow("RW_VS_LW") = .curRechenweg3_VS_LW.TextOhneEUR
            oRow("RW_VS_ST") = .curRechenweg3_VS_ST.TextOhneEUR
            ' As with the other curRechenweg3 groups, the total is summed here from the four
            ' DecimalValue parts and always written.
            oRow("RW_VS_GE") = Format(.curRechenweg3_VS_F.DecimalValue +
                                      .curRechenweg3_VS_ED.DecimalValue +
                                      .curRechenweg3_VS_LW.DecimalValue +
                                      .curRechenweg3_VS_ST.DecimalValue, "#,##0.00")


            '######################################
            '## 03-11 R e c h e n w e g  besondere Bedigungen
            '######################################
            oRow("RW_BB_FE") = .curRechenweg3_BB_F.TextOhneEUR
            ' The BB group follows the same four-part pattern as the VS group.
            oRow("RW_BB_ED") = .curRechenweg3_BB_ED.TextOhneEUR
            oRow("RW_BB_LW") = .curRechenweg3_BB_LW.TextOhneEUR
            oRow("RW_BB_ST") = .curRechenweg3_BB_ST.TextOhneEUR
            ' This is the last block. Its total is unconditional, so a zero sum still writes
            ' "0.00".
            oRow("RW_BB_GE") = Format(.curRechenweg3_BB_F.DecimalValue +
                                      .curRechenweg3_BB_ED.DecimalValue +
                                      .curRechenweg3_BB_LW.DecimalValue +
                                      .curRechenweg3_BB_ST.DecimalValue, "#,##0.00")

        End With

        ' Exit Sub keeps normal completion from falling through into the error handler, which
        ' would otherwise show a message box even when nothing failed.
        Exit Sub

' Execution reaches this label only through the On Error GoTo set at the start of the method.
Err_Rechenweg_InsertFields:
        ' The format string puts vbNewLine before the bracketed error number. The box therefore
        ' shows the method name on one line and the error number in brackets, followed by the
        ' description, on the next.
        MsgBox(String.Format("Rechenweg_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Resume Next returns to the statement after the one that failed, so one bad column costs
        ' only that assignment. Because a message box appears for each failing statement, a table
        ' missing several columns produces several boxes in a row.
        Resume Next

    End Sub

#End Region


End Class
