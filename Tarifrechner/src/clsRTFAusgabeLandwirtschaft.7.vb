' Copies the values shown on an application form object into named columns of a report DataRow as
' text. Rates go through FormatUnit with a per-mille or percent sign, and amounts go through
' TextOhneEUR. Cross-segment totals are summed from DecimalValue and formatted with "#,##0.00".
' The four segments are FE, ED, LW and ST, with an extra Elem share on the BU side. The AddCol
' methods create columns on a DataTable, and each InsertFields method writes into a row of a table
' that already has its columns. Writing a column name the table lacks raises an error, which the
' On Error handlers report in a message box before carrying on.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports Tarifrechner.Business.Types
Imports Tarifrechner.Business.Types.SparteLandwirtschaft
Imports Tarifrechner.Business.Types.Helpers.Manager
Imports Tarifrechner.Business.Types.Helpers.Extensions
Imports Tarifrechner.Business.Types.Helpers.Fragebogen
Imports Tarifrechner.Business.Types.CoreTypeArtDerBaulichkeit
Imports ZALBEFEN.Helpers

Partial Public Class clsRTFAusgabeLandwirtschaft

#Region "Private definitions"
    ''' <summary>
    ''' Fills the calculation-path columns in three stages. First come per-segment blocks gated by
    ''' checkboxes, then totals summed across segments, then BU, Elem, minimum-contribution, VS and
    ''' BB values that are written whatever the checkboxes say. Columns the method skips keep their
    ''' previous value, which is DBNull on a freshly created row.
    ''' </summary>
    Private Shared Sub Rechenweg_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        ' Because the handler ends with Resume Next, a failing assignment shows one message box
        ' and execution continues after it. A single bad control or missing column does not stop
        ' the rest of the row from being filled, but several failures produce several dialogs.
        On Error GoTo L0
        With oAntrag
            ' The FE rows are written only when FE calculation is ticked, independent of the
            ' ED/LW/ST checkbox.
            If .chkCalc_FE.Checked = True Then
                ' Rate fields pass the control text through FormatUnit with "‰" or "%" appended.
                ' Amount fields below use TextOhneEUR, so the row holds display text and not
                ' numbers.
                oRow.Item("RW_311_FE") = FormatUnit(.bsRechenweg_22_F.Text, "‰")
                oRow.Item("RW_ABW_FE") = FormatUnit(.curRechenweg_ZS8_F.Text, "%")
                oRow.Item("RW_32_FE") = FormatUnit(.bsRechenweg_33_F.Text, "‰")
                oRow.Item("RW_ZS2_FE") = FormatUnit(.bsRechenweg_ZS1_F.Text, "‰")
                oRow.Item("RW_35_FE") = FormatUnit(.bsRechenweg_35_F.Text, "‰")
                oRow.Item("RW_BBS_FE") = FormatUnit(.bsRechenweg_BS_F.Text, "‰")
                oRow.Item("RW_GBE_FE") = .curRechenweg_B_F.TextOhneEUR
                oRow.Item("RW_INTTIER") = .curRechenweg_Intensivtierhaltung_FE.TextOhneEUR
                oRow.Item("RW_341_FE") = .curRechenweg_341_F.TextOhneEUR
                oRow.Item("RW_342_FE") = .curRechenweg_342_F.TextOhneEUR
                oRow.Item("RW_345_FE") = .curRechenweg_345_F.TextOhneEUR
                oRow.Item("RW_346_FE") = .curRechenweg_346_F.TextOhneEUR
                oRow.Item("RW_ZS5_FE") = .curRechenweg_ZS5_F.TextOhneEUR
                oRow.Item("RW_38_FE") = .curRechenweg_38_F.TextOhneEUR
                oRow.Item("RW_ZS6_FE") = .curRechenweg_ZS6_F.TextOhneEUR
                oRow.Item("RW_DN_FE") = .curRechenweg_DN_F.TextOhneEUR
                oRow.Item("RW_NBI_FE") = .curRechenweg_NB_F.TextOhneEUR
            End If
            ' ED, LW and ST share the single chkCalc_EDLWST checkbox, and each also needs its own
            ' Hat_ flag on the panel. VB's And is not short-circuiting, so both operands are
            ' always evaluated.
            If .chkCalc_EDLWST.Checked = True And .panelSparteLandwirtschaftEDLWST.Hat_ED = True Then
                oRow.Item("RW_311_ED") = FormatUnit(.bsRechenweg_22_ED.Text, "‰")
                ' For ED, LW and ST the deviation percentage comes from the EDLWST panel's
                ' perCalc_Abw control. For FE it comes from a calculation-path control
                ' (curRechenweg_ZS8_F).
                oRow.Item("RW_ABW_ED") = FormatUnit(.panelSparteLandwirtschaftEDLWST.perCalc_Abw_ED.Text, "%")
                oRow.Item("RW_314_ED") = FormatUnit(.bsRechenweg_314_ED.Text, "‰")
                oRow.Item("RW_ZS1_ED") = FormatUnit(.bsRechenweg_ZS0_ED.Text, "‰")
                oRow.Item("RW_32_ED") = FormatUnit(.bsRechenweg_33_ED.Text, "‰")
                oRow.Item("RW_ZS2_ED") = FormatUnit(.bsRechenweg_ZS1_ED.Text, "‰")
                oRow.Item("RW_33_ED") = FormatUnit(.bsRechenweg_323_ED.Text, "‰")
                oRow.Item("RW_ZS3_ED") = FormatUnit(.bsRechenweg_ZS2_ED.Text, "‰")
                oRow.Item("RW_BBS_ED") = FormatUnit(.bsRechenweg_BS_ED.Text, "‰")
                oRow.Item("RW_GBE_ED") = .curRechenweg_B_ED.TextOhneEUR
                oRow.Item("RW_SMB_ED") = .curRechenweg_B_ED_StaffelMB.TextOhneEUR
                oRow.Item("RW_313_ED") = .curRechenweg_324_ED.TextOhneEUR
                oRow.Item("RW_ZS4_ED") = .curRechenweg_ZS4_ED.TextOhneEUR
                oRow.Item("RW_341_ED") = .curRechenweg_341_ED.TextOhneEUR
                oRow.Item("RW_345_ED") = .curRechenweg_345_ED.TextOhneEUR
                oRow.Item("RW_346_ED") = .curRechenweg_346_ED.TextOhneEUR
                oRow.Item("RW_ZS5_ED") = .curRechenweg_ZS5_ED.TextOhneEUR
                oRow.Item("RW_38_ED") = .curRechenweg_38_ED.TextOhneEUR
                oRow.Item("RW_ZS6_ED") = .curRechenweg_ZS6_ED.TextOhneEUR
                oRow.Item("RW_DN_ED") = .curRechenweg_DN_ED.TextOhneEUR
                oRow.Item("RW_NBI_ED") = .curRechenweg_NB_ED.TextOhneEUR
            End If
            ' The segments do not share one column set. Only LW writes 343 and 344, only FE and ST
            ' write 35, and ED has no 342. A report field for a segment that never writes it stays
            ' empty.
            If .chkCalc_EDLWST.Checked = True And .panelSparteLandwirtschaftEDLWST.Hat_LW = True Then
                oRow.Item("RW_311_LW") = FormatUnit(.bsRechenweg_22_LW.Text, "‰")
                oRow.Item("RW_ABW_LW") = FormatUnit(.panelSparteLandwirtschaftEDLWST.perCalc_Abw_LW.Text, "%")
                oRow.Item("RW_32_LW") = FormatUnit(.bsRechenweg_33_LW.Text, "‰")
                oRow.Item("RW_ZS2_LW") = FormatUnit(.bsRechenweg_ZS1_LW.Text, "‰")
                oRow.Item("RW_33_LW") = FormatUnit(.bsRechenweg_323_LW.Text, "‰")
                oRow.Item("RW_ZS3_LW") = FormatUnit(.bsRechenweg_ZS2_LW.Text, "‰")
                oRow.Item("RW_BBS_LW") = FormatUnit(.bsRechenweg_BS_LW.Text, "‰")
                oRow.Item("RW_GBE_LW") = .curRechenweg_B_LW.TextOhneEUR
                oRow.Item("RW_SMB_LW") = .curRechenweg_B_LW_StaffelMB.TextOhneEUR
                oRow.Item("RW_313_LW") = .curRechenweg_324_LW.TextOhneEUR
                oRow.Item("RW_ZS4_LW") = .curRechenweg_ZS4_LW.TextOhneEUR
                oRow.Item("RW_341_LW") = .curRechenweg_341_LW.TextOhneEUR
                oRow.Item("RW_342_LW") = .curRechenweg_342_LW.TextOhneEUR
                oRow.Item("RW_343_LW") = .curRechenweg_343_LW.TextOhneEUR
                oRow.Item("RW_344_LW") = .curRechenweg_344_LW.TextOhneEUR
                oRow.Item("RW_345_LW") = .curRechenweg_345_LW.TextOhneEUR
                oRow.Item("RW_346_LW") = .curRechenweg_346_LW.TextOhneEUR
                oRow.Item("RW_ZS5_LW") = .curRechenweg_ZS5_LW.TextOhneEUR
                oRow.Item("RW_38_LW") = .curRechenweg_38_LW.TextOhneEUR
                oRow.Item("RW_ZS6_LW") = .curRechenweg_ZS6_LW.TextOhneEUR
                oRow.Item("RW_DN_LW") = .curRechenweg_DN_LW.TextOhneEUR
                oRow.Item("RW_NBI_LW") = .curRechenweg_NB_LW.TextOhneEUR
            End If
            If .chkCalc_EDLWST.Checked = True And .panelSparteLandwirtschaftEDLWST.Hat_ST = True Then
                oRow.Item("RW_311_ST") = FormatUnit(.bsRechenweg_22_ST.Text, "‰")
                oRow.Item("RW_ABW_ST") = FormatUnit(.panelSparteLandwirtschaftEDLWST.perCalc_Abw_ST.Text, "%")
                oRow.Item("RW_32_ST") = FormatUnit(.bsRechenweg_33_ST.Text, "‰")
                oRow.Item("RW_ZS2_ST") = FormatUnit(.bsRechenweg_ZS1_ST.Text, "‰")
                oRow.Item("RW_33_ST") = FormatUnit(.bsRechenweg_323_ST.Text, "‰")
                oRow.Item("RW_ZS3_ST") = FormatUnit(.bsRechenweg_ZS2_ST.Text, "‰")
                oRow.Item("RW_35_ST") = FormatUnit(.bsRechenweg_35_ST.Text, "‰")
                oRow.Item("RW_BBS_ST") = FormatUnit(.bsRechenweg_BS_ST.Text, "‰")
                oRow.Item("RW_GBE_ST") = .curRechenweg_B_ST.TextOhneEUR
                oRow.Item("RW_313_ST") = .curRechenweg_324_ST.TextOhneEUR
                oRow.Item("RW_ZS4_ST") = .curRechenweg_ZS4_ST.TextOhneEUR
                oRow.Item("RW_341_ST") = .curRechenweg_341_ST.TextOhneEUR
                oRow.Item("RW_342_ST") = .curRechenweg_342_ST.TextOhneEUR
                oRow.Item("RW_345_ST") = .curRechenweg_345_ST.TextOhneEUR
                oRow.Item("RW_346_ST") = .curRechenweg_346_ST.TextOhneEUR
                oRow.Item("RW_ZS5_ST") = .curRechenweg_ZS5_ST.TextOhneEUR
                oRow.Item("RW_38_ST") = .curRechenweg_38_ST.TextOhneEUR
                oRow.Item("RW_ZS6_ST") = .curRechenweg_ZS6_ST.TextOhneEUR
                oRow.Item("RW_DN_ST") = .curRechenweg_DN_ST.TextOhneEUR
                oRow.Item("RW_NBI_ST") = .curRechenweg_NB_ST.TextOhneEUR
            End If
            ' Totals ignore the checkboxes and sum DecimalValue of all four controls, so a segment
            ' whose block was skipped still adds its control's value. Format uses the current
            ' culture. For example, 1234.5 + 100 + 0 + 0 gives "1.334,50" under a German culture
            ' and "1,334.50" under an English one.
            oRow.Item("RW_GBE_GE") = Format(.curRechenweg_B_F.DecimalValue + _
                                            .curRechenweg_B_ED.DecimalValue + _
                                            .curRechenweg_B_LW.DecimalValue + _
                                            .curRechenweg_B_ST.DecimalValue, _
                                            "#,##0.00")
            oRow.Item("RW_ZS4_GE") = Format(.curRechenweg_B_F.DecimalValue + _
                                            .curRechenweg_ZS4_ED.DecimalValue + _
                                            .curRechenweg_ZS4_LW.DecimalValue + _
                                            .curRechenweg_ZS4_ST.DecimalValue, _
                                            "#,##0.00")
            ' ZS5, ZS6, NBI and the GBE total above are always written, so they show "0,00" (or
            ' "0.00") when all segments are zero.
            oRow.Item("RW_ZS5_GE") = Format(.curRechenweg_ZS5_F.DecimalValue + _
                                            .curRechenweg_ZS5_ED.DecimalValue + _
                                            .curRechenweg_ZS5_LW.DecimalValue + _
                                            .curRechenweg_ZS5_ST.DecimalValue, _
                                            "#,##0.00")
            oRow.Item("RW_ZS6_GE") = Format(.curRechenweg_ZS6_F.DecimalValue + _
                                            .curRechenweg_ZS6_ED.DecimalValue + _
                                            .curRechenweg_ZS6_LW.DecimalValue + _
                                            .curRechenweg_ZS6_ST.DecimalValue, _
                                            "#,##0.00")
            ' The DN total is written only when the sum is non-zero. Values 10, -10, 0 and 0 sum
            ' to 0, so RW_DN_GE is left unset rather than showing a zero amount.
            If .curRechenweg_DN_F.DecimalValue + _
               .curRechenweg_DN_ED.DecimalValue + _
               .curRechenweg_DN_LW.DecimalValue + _
               .curRechenweg_DN_ST.DecimalValue <> 0 Then
                oRow.Item("RW_DN_GE") = Format(.curRechenweg_DN_F.DecimalValue + _
                                                .curRechenweg_DN_ED.DecimalValue + _
                                                .curRechenweg_DN_LW.DecimalValue + _
                                                .curRechenweg_DN_ST.DecimalValue, _
                                                "#,##0.00")
            End If
            oRow.Item("RW_NBI_GE") = Format(.curRechenweg_NB_F.DecimalValue + _
                                            .curRechenweg_NB_ED.DecimalValue + _
                                            .curRechenweg_NB_LW.DecimalValue + _
                                            .curRechenweg_NB_ST.DecimalValue, _
                                            "#,##0.00")
            ' The BU rates and amounts are written for all four segments regardless of the FE or
            ' ED/LW/ST checkboxes.
            oRow.Item("RW_BSU_FE") = FormatUnit(.bsRechenweg_BS_F_BU.Text, "‰")
            oRow.Item("RW_BSU_ED") = FormatUnit(.bsRechenweg_BS_ED_BU.Text, "‰")
            oRow.Item("RW_BSU_LW") = FormatUnit(.bsRechenweg_BS_LW_BU.Text, "‰")
            oRow.Item("RW_BSU_ST") = FormatUnit(.bsRechenweg_BS_ST_BU.Text, "‰")
            oRow.Item("RW_GBU_FE") = .curRechenweg_B_F_BU.TextOhneEUR
            oRow.Item("RW_GBU_ED") = .curRechenweg_B_ED_BU.TextOhneEUR
            oRow.Item("RW_GBU_LW") = .curRechenweg_B_LW_BU.TextOhneEUR
            oRow.Item("RW_GBU_ST") = .curRechenweg_B_ST_BU.TextOhneEUR
            ' Unlike the segment totals above, the BU totals include a fifth Elem share, which
            ' gets its own column further down. The total is written only when the five-part sum
            ' is non-zero.
            If .curRechenweg_B_F_BU.DecimalValue + _
               .curRechenweg_B_ED_BU.DecimalValue + _
               .curRechenweg_B_LW_BU.DecimalValue + _
               .curRechenweg_B_ST_BU.DecimalValue + _
               .curRechenweg_B_Elem_BU.DecimalValue <> 0 Then
                oRow.Item("RW_GBU_GE") = Format(.curRechenweg_B_F_BU.DecimalValue + _
                                                .curRechenweg_B_ED_BU.DecimalValue + _
                                                .curRechenweg_B_LW_BU.DecimalValue + _
                                                .curRechenweg_B_ST_BU.DecimalValue + _
                                                .curRechenweg_B_Elem_BU.DecimalValue, _
                                                "#,##0.00")
            End If
            ' The 38 BU values are stored per segment only, and no total column is written for
            ' them.
            oRow.Item("RW_38B_FE") = .curRechenweg_38_F_BU.TextOhneEUR
            oRow.Item("RW_38B_ED") = .curRechenweg_38_ED_BU.TextOhneEUR
            oRow.Item("RW_38B_LW") = .curRechenweg_38_LW_BU.TextOhneEUR
            oRow.Item("RW_38B_ST") = .curRechenweg_38_ST_BU.TextOhneEUR

            ' The Z1B columns take their values from the ZS7a BU controls, one per segment.
            oRow.Item("RW_Z1B_FE") = .curRechenweg_ZS7a_F_BU.TextOhneEUR
            oRow.Item("RW_Z1B_ED") = .curRechenweg_ZS7a_ED_BU.TextOhneEUR
            oRow.Item("RW_Z1B_LW") = .curRechenweg_ZS7a_LW_BU.TextOhneEUR
            oRow.Item("RW_Z1B_ST") = .curRechenweg_ZS7a_ST_BU.TextOhneEUR
            If .curRechenweg_ZS7a_F_BU.DecimalValue + _
               .curRechenweg_ZS7a_ED_BU.DecimalValue + _
               .curRechenweg_ZS7a_LW_BU.DecimalValue + _
               .curRechenweg_ZS7a_ST_BU.DecimalValue + _
               .curRechenweg_ZS7a_Elem_BU.DecimalValue <> 0 Then
                oRow.Item("RW_Z1B_GE") = Format(.curRechenweg_ZS7a_F_BU.DecimalValue + _
                                                .curRechenweg_ZS7a_ED_BU.DecimalValue + _
                                                .curRechenweg_ZS7a_LW_BU.DecimalValue + _
                                                .curRechenweg_ZS7a_ST_BU.DecimalValue + _
                                                .curRechenweg_ZS7a_Elem_BU.DecimalValue, _
                                                "#,##0.00")
            End If
            ' DNB follows the same pattern as GBU and Z1B: four segment values now, a conditional
            ' five-part total, and the Elem value later.
            oRow.Item("RW_DNB_FE") = .curRechenweg_DN_F_BU.TextOhneEUR
            oRow.Item("RW_DNB_ED") = .curRechenweg_DN_ED_BU.TextOhneEUR
            oRow.Item("RW_DNB_LW") = .curRechenweg_DN_LW_BU.TextOhneEUR
            oRow.Item("RW_DNB_ST") = .curRechenweg_DN_ST_BU.TextOhneEUR
            If .curRechenweg_DN_F_BU.DecimalValue + _
               .curRechenweg_DN_ED_BU.DecimalValue + _
               .curRechenweg_DN_LW_BU.DecimalValue + _
               .curRechenweg_DN_ST_BU.DecimalValue + _
               .curRechenweg_DN_Elem_BU.DecimalValue <> 0 Then
                oRow.Item("RW_DNB_GE") = Format(.curRechenweg_DN_F_BU.DecimalValue + _
                                                .curRechenweg_DN_ED_BU.DecimalValue + _
                                                .curRechenweg_DN_LW_BU.DecimalValue + _
                                                .curRechenweg_DN_ST_BU.DecimalValue + _
                                                .curRechenweg_DN_Elem_BU.DecimalValue, _
                                                "#,##0.00")
            End If
            oRow.Item("RW_NBB_FE") = .curRechenweg_NB_F_BU.TextOhneEUR
            oRow.Item("RW_NBB_ED") = .curRechenweg_NB_ED_BU.TextOhneEUR
            oRow.Item("RW_NBB_LW") = .curRechenweg_NB_LW_BU.TextOhneEUR
            oRow.Item("RW_NBB_ST") = .curRechenweg_NB_ST_BU.TextOhneEUR
            ' RW_NB_STElem is a subtotal of only the ST and Elem BU shares, separate from the full
            ' five-part RW_NBB_GE total. It is left unset when those two sum to zero.
            If .curRechenweg_NB_ST_BU.DecimalValue + _
               .curRechenweg_NB_Elem_BU.DecimalValue <> 0 Then
                oRow.Item("RW_NB_STElem") = Format(.curRechenweg_NB_ST_BU.DecimalValue + _
                                                .curRechenweg_NB_Elem_BU.DecimalValue, _
                                                "#,##0.00")
            End If
            If .curRechenweg_NB_F_BU.DecimalValue + _
               .curRechenweg_NB_ED_BU.DecimalValue + _
               .curRechenweg_NB_LW_BU.DecimalValue + _
               .curRechenweg_NB_ST_BU.DecimalValue + _
               .curRechenweg_NB_Elem_BU.DecimalValue <> 0 Then
                oRow.Item("RW_NBB_GE") = Format(.curRechenweg_NB_F_BU.DecimalValue + _
                                                .curRechenweg_NB_ED_BU.DecimalValue + _
                                                .curRechenweg_NB_LW_BU.DecimalValue + _
                                                .curRechenweg_NB_ST_BU.DecimalValue + _
                                                .curRechenweg_NB_Elem_BU.DecimalValue, _
                                                "#,##0.00")
            End If

            ' These are the Elem BU columns whose amounts are already included in the GBU, Z1B,
            ' DNB and NBB totals above.
            oRow.Item("RW_BSU_Elem") = FormatUnit(.bsRechenweg_BS_Elem_BU.Text, "‰")
            oRow.Item("RW_GBU_Elem") = .curRechenweg_B_Elem_BU.TextOhneEUR
            oRow.Item("RW_Z1B_Elem") = .curRechenweg_ZS7a_Elem_BU.TextOhneEUR
            oRow.Item("RW_DNB_Elem") = .curRechenweg_DN_Elem_BU.TextOhneEUR
            oRow.Item("RW_NBB_Elem") = .curRechenweg_NB_Elem_BU.TextOhneEUR

            ' RW_NB_* is filled from the curRechenweg3 *_Min controls, not from the
            ' curRechenweg_NB_* controls behind RW_NBI_*. Its total is always written, even when
            ' zero.
            oRow.Item("RW_NB_FE") = .curRechenweg3_NB_F_Min.TextOhneEUR
            oRow.Item("RW_NB_ED") = .curRechenweg3_NB_ED_Min.TextOhneEUR
            oRow.Item("RW_NB_LW") = .curRechenweg3_NB_LW_Min.TextOhneEUR
            oRow.Item("RW_NB_ST") = .curRechenweg3_NB_ST_Min.TextOhneEUR
            oRow.Item("RW_NB_GE") = Format(.curRechenweg3_NB_F_Min.DecimalValue + _
                                           .curRechenweg3_NB_ED_Min.DecimalValue + _
                                           .curRechenweg3_NB_LW_Min.DecimalValue + _
                                           .curRechenweg3_NB_ST_Min.DecimalValue, _
                                           "#,##0.00")
            ' The two terror-related amounts are single values with no per-segment breakdown or
            ' summation.
            oRow.Item("RW_TE_GE") = .curRechenweg3_NB_FE_WeTerror.TextOhneEUR
            oRow.Item("RW_TEB_GE") = .curRechenweg3_NB_FE_WeTerrorBU.TextOhneEUR

            ' VS and BB always write all four segment values plus a total, with no zero check.
            oRow.Item("RW_VS_FE") = .curRechenweg3_VS_F.TextOhneEUR
            oRow.Item("RW_VS_ED") = .curRechenweg3_VS_ED.TextOhneEUR
            oRow.Item("RW_VS_LW") = .curRechenweg3_VS_LW.TextOhneEUR
            oRow.Item("RW_VS_ST") = .curRechenweg3_VS_ST.TextOhneEUR
            oRow.Item("RW_VS_GE") = Format(.curRechenweg3_VS_F.DecimalValue + _
                                           .curRechenweg3_VS_ED.DecimalValue + _
                                           .curRechenweg3_VS_LW.DecimalValue + _
                                           .curRechenweg3_VS_ST.DecimalValue, _
                                           "#,##0.00")

            oRow.Item("RW_BB_FE") = .curRechenweg3_BB_F.TextOhneEUR
            oRow.Item("RW_BB_ED") = .curRechenweg3_BB_ED.TextOhneEUR
            oRow.Item("RW_BB_LW") = .curRechenweg3_BB_LW.TextOhneEUR
            oRow.Item("RW_BB_ST") = .curRechenweg3_BB_ST.TextOhneEUR
            oRow.Item("RW_BB_GE") = Format(.curRechenweg3_BB_F.DecimalValue + _
                                           .curRechenweg3_BB_ED.DecimalValue + _
                                           .curRechenweg3_BB_LW.DecimalValue + _
                                           .curRechenweg3_BB_ST.DecimalValue, _
                                           "#,##0.00")

        End With
        ' Exit Sub keeps normal completion from running into the error handler.
        Exit Sub
L0:
        ' The message shows the method name, a line break, then the VB error number and
        ' description.
        Call MsgBox(String.Format("Rechenweg_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Columns.Add with only a name creates a String column. Adding a name the table already has
    ''' throws, so this must run once per table, before Beitragsabsenkung_InsertFields writes into a
    ''' row of it.
    ''' </summary>
    Private Shared Sub Beitragsabsenkung_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("SN_FE")
        oDT.Columns.Add("SN_ED")
        oDT.Columns.Add("SN_LW")
        oDT.Columns.Add("SN_ST")
        oDT.Columns.Add("SN_GL")
        oDT.Columns.Add("SN_WV")
        oDT.Columns.Add("SN_EL")
        oDT.Columns.Add("SN_BHV")
        oDT.Columns.Add("SN_RiZ")
    End Sub

    ''' <summary>
    ''' Builds a reduction text per segment: the SN rate text if its value is positive, then " +"
    ''' and the RiZ text if that is positive. It also gathers a combined summary of all non-empty
    ''' segments. The ED, LW and ST values are read from the EDLWST panel without checking any
    ''' checkbox or Hat_ flag.
    ''' </summary>
    Private Shared Sub Beitragsabsenkung_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        On Error GoTo L0
        Dim Temp As String
        ' SN_RiZ starts as Nothing. VB string concatenation treats Nothing as empty, and Nothing
        ' compares equal to "", so the summary builds correctly from the first appended part.
        Dim SN_RiZ As String

        With oAntrag

            Temp = ""
            ' Only strictly positive values are taken; zero or negative rates leave the text
            ' empty. With SN 10 and RiZ 5, Temp becomes "10 +5". With only RiZ 5, Temp becomes "
            ' +5", and Trim stores "+5".
            If .panelSparteLandwirtschaftFE.perCalc_SN_F.DecimalValue > 0 Then Temp = Temp & "" & .panelSparteLandwirtschaftFE.perCalc_SN_F.Text
            If .panelSparteLandwirtschaftFE.perCalc_RiZ_F.DecimalValue > 0 Then Temp = Temp & " +" & .panelSparteLandwirtschaftFE.perCalc_RiZ_F.Text
            oRow.Item("SN_FE") = Trim(Temp)
            ' The summary appends the untrimmed Temp. With only a RiZ of 5 the part reads "FE  +5;
            ' " with two spaces after the segment code.
            If Temp <> "" Then SN_RiZ = SN_RiZ & "FE " & Temp & "; "

            Temp = ""
            If .panelSparteLandwirtschaftEDLWST.perCalc_SN_ED.DecimalValue > 0 Then Temp = Temp & "" & .panelSparteLandwirtschaftEDLWST.perCalc_SN_ED.Text
            If .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_ED.DecimalValue > 0 Then Temp = Temp & " +" & .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_ED.Text
            oRow.Item("SN_ED") = Trim(Temp)
            If Temp <> "" Then SN_RiZ = SN_RiZ & "ED " & Temp & "; "

            Temp = ""
            If .panelSparteLandwirtschaftEDLWST.perCalc_SN_LW.DecimalValue > 0 Then Temp = Temp & "" & .panelSparteLandwirtschaftEDLWST.perCalc_SN_LW.Text
            If .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_LW.DecimalValue > 0 Then Temp = Temp & " +" & .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_LW.Text
            oRow.Item("SN_LW") = Trim(Temp)
            If Temp <> "" Then SN_RiZ = SN_RiZ & "LW " & Temp & "; "

            Temp = ""
            If .panelSparteLandwirtschaftEDLWST.perCalc_SN_ST.DecimalValue > 0 Then Temp = Temp & "" & .panelSparteLandwirtschaftEDLWST.perCalc_SN_ST.Text
            If .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_ST.DecimalValue > 0 Then Temp = Temp & " +" & .panelSparteLandwirtschaftEDLWST.perCalc_RiZ_ST.Text
            oRow.Item("SN_ST") = Trim(Temp)
            If Temp <> "" Then SN_RiZ = SN_RiZ & "ST " & Temp & "; "

            Temp = ""
            ' Each part ends in "; ", so removing the last two characters drops the final
            ' separator: "FE 10 +5; ED 3; " becomes "FE 10 +5; ED 3". The <> "" guard keeps
            ' Substring from receiving a negative length when no segment had a reduction.
            If SN_RiZ <> "" Then SN_RiZ = SN_RiZ.Substring(0, Len(SN_RiZ) - 2)
            ' When no segment contributed, SN_RiZ is still Nothing. VB's Trim returns an empty
            ' string for Nothing, so the column receives "" rather than DBNull.
            oRow.Item("SN_RiZ") = Trim(SN_RiZ)

        End With
        Exit Sub
L0:
        ' As in Rechenweg_InsertFields, the handler reports the error and Resume Next continues
        ' with the following statement.
        Call MsgBox(String.Format("Beitragsabsenkung_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub


    ''' <summary>
    ''' Adds String columns for the general questionnaire part: one document column, then six
    ''' numbered groups of the same six per-building fields, then object location, usage, AFB,
    ''' ownership and list columns. As with the other AddCol method, calling it twice on one table
    ''' throws on the first duplicate name.
    ''' </summary>
    Private Shared Sub FragebogenAllgemein_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("AnlageDokument")

        ' Each building group repeats the field names with suffixes 1 to 6, so the table always
        ' offers exactly six building slots.
        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan1")
        oDT.Columns.Add("FB_Objekt_Nutzungsart1")
        oDT.Columns.Add("FB_Objekt_Waende1")
        oDT.Columns.Add("FB_Objekt_Dachung1")
        oDT.Columns.Add("FB_Objekt_Bauzustand1")
        oDT.Columns.Add("FB_Objekt_Baujahr1")

        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan2")
        oDT.Columns.Add("FB_Objekt_Nutzungsart2")
        oDT.Columns.Add("FB_Objekt_Waende2")
        oDT.Columns.Add("FB_Objekt_Dachung2")
        oDT.Columns.Add("FB_Objekt_Bauzustand2")
        oDT.Columns.Add("FB_Objekt_Baujahr2")

        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan3")
        oDT.Columns.Add("FB_Objekt_Nutzungsart3")
        oDT.Columns.Add("FB_Objekt_Waende3")
        oDT.Columns.Add("FB_Objekt_Dachung3")
        oDT.Columns.Add("FB_Objekt_Bauzustand3")
        oDT.Columns.Add("FB_Objekt_Baujahr3")

        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan4")
        oDT.Columns.Add("FB_Objekt_Nutzungsart4")
        oDT.Columns.Add("FB_Objekt_Waende4")
        oDT.Columns.Add("FB_Objekt_Dachung4")
        oDT.Columns.Add("FB_Objekt_Bauzustand4")
        oDT.Columns.Add("FB_Objekt_Baujahr4")

        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan5")
        oDT.Columns.Add("FB_Objekt_Nutzungsart5")
        oDT.Columns.Add("FB_Objekt_Waende5")
        oDT.Columns.Add("FB_Objekt_Dachung5")
        oDT.Columns.Add("FB_Objekt_Bauzustand5")
        oDT.Columns.Add("FB_Objekt_Baujahr5")

        oDT.Columns.Add("FB_Objekt_BuchstabeLageplan6")
        oDT.Columns.Add("FB_Objekt_Nutzungsart6")
        oDT.Columns.Add("FB_Objekt_Waende6")
        oDT.Columns.Add("FB_Objekt_Dachung6")
        oDT.Columns.Add("FB_Objekt_Bauzustand6")
        oDT.Columns.Add("FB_Objekt_Baujahr6")

        oDT.Columns.Add("FB_Objekt_Gebaeudeart")
        oDT.Columns.Add("FB_Objekt_Lage")
        oDT.Columns.Add("FB_Objekt_Entfernung")

        ' Columns whose names end in _NICHT, _BEREITS or _ODER are created here like any other
        ' String column.
        oDT.Columns.Add("FB_Objekt_NutzungExklusiv_NICHT")
        oDT.Columns.Add("FB_Objekt_WeitereBetriebe")
        oDT.Columns.Add("FB_Objekt_BetriebEtage")
        oDT.Columns.Add("FB_Objekt_BetriebGeschoss")

        oDT.Columns.Add("AFB_2_NICHT")
        oDT.Columns.Add("AFB_5_NICHT")
        oDT.Columns.Add("AFB_10_BEREITS")
        oDT.Columns.Add("AFB_10_ODER")

        oDT.Columns.Add("FB_Besitz_Betrieb")
        oDT.Columns.Add("FB_Besitz_Gebaeude")

        ' These two column names contain "ä", so code that reads or writes them by name has to use
        ' the same spelling.
        oDT.Columns.Add("ListeFeuerGebäude")
        oDT.Columns.Add("ListeFeuerUmgebung")

    End Sub

#End Region

End Class
