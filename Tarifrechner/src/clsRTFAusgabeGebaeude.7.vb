' Fills one report data row with the calculation breakdown of a single building's tariff, read
' from the calculation panel held by the tariff entry for that location and building. Each value
' goes into a column named by a fixed key plus a caller-supplied suffix, so one row can carry
' several buildings side by side. Per-component figures are copied from the controls' display text
' with a unit appended. Sum columns are recomputed from the controls' numeric values. Errors are
' reported by message box and do not stop the remaining assignments.
Partial Public Class clsRTFAusgabeGebaeude

#Region "Subs/Functions"

    ''' <summary>
    ''' sNr is appended to every column key, so with the default the first column written is
    ''' "GG_FE_GBS_g01". Every column built this way must exist in oRow's table. iOrt and iGebäude
    ''' choose the tariff entry whose panel is read.
    ''' </summary>
    Private Shared Sub Dokument_InsertRechenweg(ByRef oAntrag As frmGewerbeGebäude, ByRef oRow As DataRow, Optional ByVal sNr As String = "_g01",
                                                Optional ByVal iOrt As Int16 = 0, Optional ByVal iGebäude As Int16 = 0)
        ' With Resume Next in the handler, a failing statement is reported and skipped, and the
        ' next statement runs. A missing column therefore costs only that one field, not the rest
        ' of the row.
        On Error GoTo ErrorHandler

        ' The tariff array is read as five slots per location, so location 2, building 3 gives
        ' index 2 * 5 + 3 = 13. The entry's Rechenweg is expected to be a layout group whose first
        ' item hosts the panel.
        Dim oItem As DevExpress.XtraLayout.LayoutControlItem = CType(CType(oAntrag.m_arrTarifierung(iOrt * 5 + iGebäude).Rechenweg, DevExpress.XtraLayout.LayoutGroup).Items(0), DevExpress.XtraLayout.LayoutControlItem)
        ' If the first item hosts any other control, nothing is written and the row keeps whatever
        ' it held before.
        If TypeOf (oItem.Control) Is panelGebäudeRechenweg Then
            With DirectCast(oItem.Control, panelGebäudeRechenweg)

            ' Per-component rates for the FE part come from the control's displayed Text, not its
            ' numeric value. What appears here is whatever the panel currently shows, with the
            ' per-mille unit added by FormatUnit.
            oRow("GG_FE_GBS" & sNr) = FormatUnit(.bsCalc_GBS_FE.Text, "‰")
            oRow("GG_FE_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_FE.Text, "‰")
            oRow("GG_FE_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_FE.Text, "‰")
            oRow("GG_FE_ZS2" & sNr) = FormatUnit(.bsCalc_ZS1_FE.Text, "‰")
            oRow("GG_FE_ZVG" & sNr) = FormatUnit(.bsCalc_ZusGef_FE.Text, "‰")
            oRow("GG_FE_BBS" & sNr) = FormatUnit(.bsCalc_BBS_FE.Text, "‰")

            ' The LW block writes an SBR rate, which the FE block does not, and it has no ZVG
            ' rate.
            oRow("GG_LW_GBS" & sNr) = FormatUnit(.bsCalc_GBS_LW.Text, "‰")
            oRow("GG_LW_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_LW.Text, "‰")
            oRow("GG_LW_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_LW.Text, "‰")
            oRow("GG_LW_SBR" & sNr) = FormatUnit(.bsCalc_SBNL_LW.Text, "‰")
            oRow("GG_LW_ZS2" & sNr) = FormatUnit(.bsCalc_ZS2_LW.Text, "‰")
            oRow("GG_LW_BBS" & sNr) = FormatUnit(.bsCalc_BBS_LW.Text, "‰")

            ' The ST block is the only one of the three that writes both SBR and ZVG rates.
            oRow("GG_ST_GBS" & sNr) = FormatUnit(.bsCalc_GBS_ST.Text, "‰")
            oRow("GG_ST_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_ST.Text, "‰")
            oRow("GG_ST_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_ST.Text, "‰")
            oRow("GG_ST_SBR" & sNr) = FormatUnit(.bsCalc_SBNL_ST.Text, "‰")
            oRow("GG_ST_ZS2" & sNr) = FormatUnit(.bsCalc_ZS2_ST.Text, "‰")
            oRow("GG_ST_ZVG" & sNr) = FormatUnit(.bsCalc_ZusGef_ST.Text, "‰")
            oRow("GG_ST_BBS" & sNr) = FormatUnit(.bsCalc_BBS_ST.Text, "‰")

            ' The sum is divided by 1000 because a "‰" in a .NET numeric format pattern multiplies
            ' the value by 1000. Without it, the total would print a thousand times too large. For
            ' example, 1.2 + 0.8 + 0.5 = 2.5 becomes 0.0025 and prints as 2.500 ‰.
            oRow("GG_SU_GBS" & sNr) = FormatX((.bsCalc_GBS_FE.DecimalValue + .bsCalc_GBS_LW.DecimalValue + .bsCalc_GBS_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("GG_SU_ZBG" & sNr) = FormatX((.bsCalc_BesGef_FE.DecimalValue + .bsCalc_BesGef_LW.DecimalValue + .bsCalc_BesGef_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("GG_SU_ZS1" & sNr) = FormatX((.bsCalc_ZS1_FE.DecimalValue + .bsCalc_ZS1_LW.DecimalValue + .bsCalc_ZS1_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            ' This adds only LW and ST, matching the two blocks above that have an SBR rate.
            oRow("GG_SU_SBR" & sNr) = FormatX((.bsCalc_SBNL_LW.DecimalValue + .bsCalc_SBNL_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("GG_SU_ZS2" & sNr) = FormatX((.bsCalc_ZS1_FE.DecimalValue + .bsCalc_ZS2_LW.DecimalValue + .bsCalc_ZS2_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            ' This adds only FE and ST, since LW has no ZVG rate.
            oRow("GG_SU_ZVG" & sNr) = FormatX((.bsCalc_ZusGef_FE.DecimalValue + .bsCalc_ZusGef_ST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("GG_SU_BBS" & sNr) = FormatX((.bsCalc_BBS_FE.DecimalValue + .bsCalc_BBS_LW.DecimalValue + .bsCalc_BBS_ST.DecimalValue) / 1000, "#,##0.000 ‰")

            ' Amount columns switch to the EUR unit. They follow the same FE/LW/ST pattern as the
            ' rates.
            oRow("GG_FE_GB" & sNr) = FormatUnit(.curCalc_Beitrag_FE.Text, "EUR")
            oRow("GG_FE_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_FE.Text, "EUR")
            oRow("GG_FE_EBE" & sNr) = FormatUnit(.curCalc_ErhEnt_FE.Text, "EUR")
            oRow("GG_FE_ZS4" & sNr) = FormatUnit(.curCalc_ZS2_FE.Text, "EUR")
            oRow("GG_FE_ZS5" & sNr) = FormatUnit(.curCalc_ZS2_FE.Text, "EUR")
            oRow("GG_FE_KNL" & sNr) = FormatUnit(.curCalc_KNL_FE.Text, "EUR")
            oRow("GG_FE_ZS6" & sNr) = FormatUnit(.curCalc_ZS3_FE.Text, "EUR")
            oRow("GG_FE_DNL" & sNr) = FormatUnit(.curCalc_DNL_FE.Text, "EUR")
            oRow("GG_FE_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_FE.Text, "EUR")
            ' The Terror amount gets its own column and is not included in the GG_SU_JNB total
            ' further down.
            oRow("GG_FE_JNBTerror" & sNr) = FormatUnit(.curCalc_JNBeitrag_Terror.Text, "EUR")
            oRow("GG_FE_VST" & sNr) = FormatUnit(.curCalc_VersSt_FE.Text, "EUR")
            oRow("GG_FE_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_FE.Text, "EUR")

            oRow("GG_LW_GB" & sNr) = FormatUnit(.curCalc_Beitrag_LW.Text, "EUR")
            ' The Decimal sum is converted to Boolean here, so GG_LW_BE is written only when the
            ' two amounts do not add up to zero. Otherwise the column keeps its previous value.
            If (.curCalc_Beitrag441_LW.DecimalValue + .curCalc_Beitrag442_LW.DecimalValue) Then
                oRow("GG_LW_BE" & sNr) = FormatX(.curCalc_Beitrag441_LW.DecimalValue + .curCalc_Beitrag442_LW.DecimalValue, "#,##0.00 EUR")
            End If
            oRow("GG_LW_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_LW.Text, "EUR")
            oRow("GG_LW_EBE" & sNr) = FormatUnit(.curCalc_ErhEnt_LW.Text, "EUR")
            oRow("GG_LW_ZS4" & sNr) = FormatUnit(.curCalc_ZS2_LW.Text, "EUR")
            oRow("GG_LW_ZS5" & sNr) = FormatUnit(.curCalc_ZS2_LW.Text, "EUR")
            oRow("GG_LW_KNL" & sNr) = FormatUnit(.curCalc_KNL_LW.Text, "EUR")
            oRow("GG_LW_ZS6" & sNr) = FormatUnit(.curCalc_ZS3_LW.Text, "EUR")
            oRow("GG_LW_DNL" & sNr) = FormatUnit(.curCalc_DNL_LW.Text, "EUR")
            oRow("GG_LW_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_LW.Text, "EUR")
            oRow("GG_LW_VST" & sNr) = FormatUnit(.curCalc_VersSt_LW.Text, "EUR")
            oRow("GG_LW_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_LW.Text, "EUR")

            oRow("GG_ST_GB" & sNr) = FormatUnit(.curCalc_Beitrag_ST.Text, "EUR")
            oRow("GG_ST_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_ST.Text, "EUR")
            oRow("GG_ST_EBE" & sNr) = FormatUnit(.curCalc_ErhEnt_ST.Text, "EUR")
            oRow("GG_ST_ZS4" & sNr) = FormatUnit(.curCalc_ZS2_ST.Text, "EUR")
            oRow("GG_ST_ZS5" & sNr) = FormatUnit(.curCalc_ZS2_ST.Text, "EUR")
            oRow("GG_ST_KNL" & sNr) = FormatUnit(.curCalc_KNL_ST.Text, "EUR")
            oRow("GG_ST_ZS6" & sNr) = FormatUnit(.curCalc_ZS3_ST.Text, "EUR")
            oRow("GG_ST_DNL" & sNr) = FormatUnit(.curCalc_DNL_ST.Text, "EUR")
            oRow("GG_ST_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_ST.Text, "EUR")
            oRow("GG_ST_VST" & sNr) = FormatUnit(.curCalc_VersSt_ST.Text, "EUR")
            oRow("GG_ST_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_ST.Text, "EUR")

            ' The EUR totals are not divided by 1000 because their pattern has no scaling symbol.
            ' 100.00 + 50.50 + 0 prints as "150.50 EUR" in the current culture's separators.
            oRow("GG_SU_GB" & sNr) = FormatX(.curCalc_Beitrag_FE.DecimalValue + .curCalc_Beitrag_LW.DecimalValue + .curCalc_Beitrag_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_ZS3" & sNr) = FormatX(.curCalc_ZS1_FE.DecimalValue + .curCalc_ZS1_LW.DecimalValue + .curCalc_ZS1_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_EBE" & sNr) = FormatX(.curCalc_ErhEnt_FE.DecimalValue + .curCalc_ErhEnt_LW.DecimalValue + .curCalc_ErhEnt_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_ZS4" & sNr) = FormatX(.curCalc_ZS2_FE.DecimalValue + .curCalc_ZS2_LW.DecimalValue + .curCalc_ZS2_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_ZS5" & sNr) = FormatX(.curCalc_ZS2_FE.DecimalValue + .curCalc_ZS2_LW.DecimalValue + .curCalc_ZS2_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_KNL" & sNr) = FormatX(.curCalc_KNL_FE.DecimalValue + .curCalc_KNL_LW.DecimalValue + .curCalc_KNL_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_ZS6" & sNr) = FormatX(.curCalc_ZS3_FE.DecimalValue + .curCalc_ZS3_LW.DecimalValue + .curCalc_ZS3_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_DNL" & sNr) = FormatX(.curCalc_DNL_FE.DecimalValue + .curCalc_DNL_LW.DecimalValue + .curCalc_DNL_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_JNB" & sNr) = FormatX(.curCalc_JNBeitrag_FE.DecimalValue + .curCalc_JNBeitrag_LW.DecimalValue + .curCalc_JNBeitrag_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_VST" & sNr) = FormatX(.curCalc_VersSt_FE.DecimalValue + .curCalc_VersSt_LW.DecimalValue + .curCalc_VersSt_ST.DecimalValue, "#,##0.00 EUR")
            oRow("GG_SU_JBB" & sNr) = FormatX(.curCalc_JBBeitrag_FE.DecimalValue + .curCalc_JBBeitrag_LW.DecimalValue + .curCalc_JBBeitrag_ST.DecimalValue, "#,##0.00 EUR")

            ' The MV section repeats the per-component layout with its own MVFE/MVLW/MVST controls
            ' and adds an HZNL rate. Rates and amounts are interleaved per component here instead
            ' of in separate blocks.
            oRow("MV_FE_GBS" & sNr) = FormatUnit(.bsCalc_GBS_MVFE.Text, "‰")
            oRow("MV_FE_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_MVFE.Text, "‰")
            oRow("MV_FE_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_MVFE.Text, "‰")
            oRow("MV_FE_ZVG" & sNr) = FormatUnit(.bsCalc_ZusGef_MVFE.Text, "‰")
            oRow("MV_FE_ZS2" & sNr) = FormatUnit(.bsCalc_ZS2_MVFE.Text, "‰")
            oRow("MV_FE_HZNL" & sNr) = FormatUnit(.bsCalc_NLHZ_MVFE.Text, "‰")
            oRow("MV_FE_BBS" & sNr) = FormatUnit(.bsCalc_BBS_MVFE.Text, "‰")
            oRow("MV_FE_GB" & sNr) = FormatUnit(.curCalc_Beitrag_MVFE.Text, "EUR")
            oRow("MV_FE_KNL" & sNr) = FormatUnit(.curCalc_KNL_MVFE.Text, "EUR")
            oRow("MV_FE_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_MVFE.Text, "EUR")
            oRow("MV_FE_DNL" & sNr) = FormatUnit(.curCalc_DNL_MVFE.Text, "EUR")
            oRow("MV_FE_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_MVFE.Text, "EUR")
            oRow("MV_FE_JNBTerror" & sNr) = FormatUnit(.curCalc_JNBeitrag_MVTerror.Text, "EUR")
            oRow("MV_FE_VST" & sNr) = FormatUnit(.curCalc_VersSt_MVFE.Text, "EUR")
            oRow("MV_FE_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_MVFE.Text, "EUR")

            ' The MV LW block has no ZVG rate, unlike MV FE and MV ST.
            oRow("MV_LW_GBS" & sNr) = FormatUnit(.bsCalc_GBS_MVLW.Text, "‰")
            oRow("MV_LW_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_MVLW.Text, "‰")
            oRow("MV_LW_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_MVLW.Text, "‰")
            oRow("MV_LW_ZS2" & sNr) = FormatUnit(.bsCalc_ZS1_MVLW.Text, "‰")
            oRow("MV_LW_HZNL" & sNr) = FormatUnit(.bsCalc_NLHZ_MVLW.Text, "‰")
            oRow("MV_LW_BBS" & sNr) = FormatUnit(.bsCalc_BBS_MVLW.Text, "‰")
            oRow("MV_LW_GB" & sNr) = FormatUnit(.curCalc_Beitrag_MVLW.Text, "EUR")
            oRow("MV_LW_KNL" & sNr) = FormatUnit(.curCalc_KNL_MVLW.Text, "EUR")
            oRow("MV_LW_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_MVLW.Text, "EUR")
            oRow("MV_LW_DNL" & sNr) = FormatUnit(.curCalc_DNL_MVLW.Text, "EUR")
            oRow("MV_LW_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_MVLW.Text, "EUR")
            oRow("MV_LW_VST" & sNr) = FormatUnit(.curCalc_VersSt_MVLW.Text, "EUR")
            oRow("MV_LW_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_MVLW.Text, "EUR")

            oRow("MV_ST_GBS" & sNr) = FormatUnit(.bsCalc_GBS_MVST.Text, "‰")
            oRow("MV_ST_ZBG" & sNr) = FormatUnit(.bsCalc_BesGef_MVST.Text, "‰")
            oRow("MV_ST_ZS1" & sNr) = FormatUnit(.bsCalc_ZS1_MVST.Text, "‰")
            oRow("MV_ST_ZVG" & sNr) = FormatUnit(.bsCalc_ZusGef_MVST.Text, "‰")
            oRow("MV_ST_ZS2" & sNr) = FormatUnit(.bsCalc_ZS2_MVST.Text, "‰")
            oRow("MV_ST_HZNL" & sNr) = FormatUnit(.bsCalc_NLHZ_MVST.Text, "‰")
            oRow("MV_ST_BBS" & sNr) = FormatUnit(.bsCalc_BBS_MVST.Text, "‰")
            oRow("MV_ST_GB" & sNr) = FormatUnit(.curCalc_Beitrag_MVST.Text, "EUR")
            oRow("MV_ST_KNL" & sNr) = FormatUnit(.curCalc_KNL_MVST.Text, "EUR")
            oRow("MV_ST_ZS3" & sNr) = FormatUnit(.curCalc_ZS1_MVST.Text, "EUR")
            oRow("MV_ST_DNL" & sNr) = FormatUnit(.curCalc_DNL_MVST.Text, "EUR")
            oRow("MV_ST_JNB" & sNr) = FormatUnit(.curCalc_JNBeitrag_MVST.Text, "EUR")
            oRow("MV_ST_VST" & sNr) = FormatUnit(.curCalc_VersSt_MVST.Text, "EUR")
            oRow("MV_ST_JBB" & sNr) = FormatUnit(.curCalc_JBBeitrag_MVST.Text, "EUR")

            ' MV rate totals use the same divide-by-1000 step as the GG rate totals to offset the
            ' ‰ scaling.
            oRow("MV_SU_GBS" & sNr) = FormatX((.bsCalc_GBS_MVFE.DecimalValue + .bsCalc_GBS_MVLW.DecimalValue + .bsCalc_GBS_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("MV_SU_ZBG" & sNr) = FormatX((.bsCalc_BesGef_MVFE.DecimalValue + .bsCalc_BesGef_MVLW.DecimalValue + .bsCalc_BesGef_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("MV_SU_ZS1" & sNr) = FormatX((.bsCalc_ZS1_MVFE.DecimalValue + .bsCalc_ZS1_MVLW.DecimalValue + .bsCalc_ZS1_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            ' As in the GG section, only FE and ST contribute a ZVG rate.
            oRow("MV_SU_ZVG" & sNr) = FormatX((.bsCalc_ZusGef_MVFE.DecimalValue + .bsCalc_ZusGef_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("MV_SU_ZS2" & sNr) = FormatX((.bsCalc_ZS2_MVFE.DecimalValue + .bsCalc_ZS1_MVLW.DecimalValue + .bsCalc_ZS2_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("MV_SU_HZNL" & sNr) = FormatX((.bsCalc_NLHZ_MVFE.DecimalValue + .bsCalc_NLHZ_MVLW.DecimalValue + .bsCalc_NLHZ_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            oRow("MV_SU_BBS" & sNr) = FormatX((.bsCalc_BBS_MVFE.DecimalValue + .bsCalc_BBS_MVLW.DecimalValue + .bsCalc_BBS_MVST.DecimalValue) / 1000, "#,##0.000 ‰")
            ' MV amount totals are plain EUR sums of the three components' numeric values.
            oRow("MV_SU_GB" & sNr) = FormatX(.curCalc_Beitrag_MVFE.DecimalValue + .curCalc_Beitrag_MVLW.DecimalValue + .curCalc_Beitrag_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_KNL" & sNr) = FormatX(.curCalc_KNL_MVFE.DecimalValue + .curCalc_KNL_MVLW.DecimalValue + .curCalc_KNL_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_ZS3" & sNr) = FormatX(.curCalc_ZS1_MVFE.DecimalValue + .curCalc_ZS1_MVLW.DecimalValue + .curCalc_ZS1_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_DNL" & sNr) = FormatX(.curCalc_DNL_MVFE.DecimalValue + .curCalc_DNL_MVLW.DecimalValue + .curCalc_DNL_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_JNB" & sNr) = FormatX(.curCalc_JNBeitrag_MVFE.DecimalValue + .curCalc_JNBeitrag_MVLW.DecimalValue + .curCalc_JNBeitrag_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_VST" & sNr) = FormatX(.curCalc_VersSt_MVFE.DecimalValue + .curCalc_VersSt_MVLW.DecimalValue + .curCalc_VersSt_MVST.DecimalValue, "#,##0.00 EUR")
            oRow("MV_SU_JBB" & sNr) = FormatX(.curCalc_JBBeitrag_MVFE.DecimalValue + .curCalc_JBBeitrag_MVLW.DecimalValue + .curCalc_JBBeitrag_MVST.DecimalValue, "#,##0.00 EUR")

            ' The GL amounts exist once per panel rather than per component. They are copied as
            ' displayed, and their column keys reuse the control names instead of the GG/MV
            ' scheme.
            oRow("curCalc_Beitrag_GL" & sNr) = FormatUnit(.curCalc_Beitrag_GL.Text, "EUR")
            oRow("curCalc_ZS1_GL" & sNr) = FormatUnit(.curCalc_ZS1_GL.Text, "EUR")
            oRow("curCalc_ZS2_GL" & sNr) = FormatUnit(.curCalc_ZS2_GL.Text, "EUR")
            oRow("curCalc_ZS3_GL" & sNr) = FormatUnit(.curCalc_ZS3_GL.Text, "EUR")
            oRow("curCalc_ZS4_GL" & sNr) = FormatUnit(.curCalc_ZS4_GL.Text, "EUR")
            oRow("curCalc_ZS5_GL" & sNr) = FormatUnit(.curCalc_ZS5_GL.Text, "EUR")
            oRow("curCalc_DNL_GL" & sNr) = FormatUnit(.curCalc_DNL_GL.Text, "EUR")
            oRow("curCalc_JNBeitrag_GL" & sNr) = FormatUnit(.curCalc_JNBeitrag_GL.Text, "EUR")
            oRow("curCalc_VersSt_GL" & sNr) = FormatUnit(.curCalc_VersSt_GL.Text, "EUR")
            oRow("curCalc_JBBeitrag_GL" & sNr) = FormatUnit(.curCalc_JBBeitrag_GL.Text, "EUR")
            End With
        End If

        ' Ends the normal path here so execution does not fall through into the error handler
        ' below.
        Return

ErrorHandler:
        ' The message shows the error number and description in a critical dialog. Each failing
        ' statement produces its own dialog, so several missing columns lead to several dialogs in
        ' a row.
        MsgBox(String.Format("Dokument_InsertBeitragsberechnung: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Continues with the statement after the one that failed, which lets the remaining columns
        ' still be filled.
        Resume Next
    End Sub

#End Region

End Class
