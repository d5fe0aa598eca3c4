' Extends a DataTable's schema with one named set of 141 columns for a building calculation, so
' that later code can fill the values and hand them to the document output. Each column name is a
' fixed stem plus a caller-given suffix. Calling it again with a different suffix adds a second,
' separate set to the same table. The method adds columns only and creates no rows.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit

Partial Public Class clsRTFAusgabeGebaeude

    ''' <summary>
    ''' Columns are added by name alone, so each new DataColumn gets the DataTable default type
    ''' String. The suffix is appended verbatim. With the default, the first column is
    ''' "GG_FE_GBS_g01"; with sNr "_g02" it is "GG_FE_GBS_g02". A second call on the same table with
    ''' the same suffix makes DataColumnCollection.Add throw DuplicateNameException at the first
    ''' existing name, and columns already added are kept. The table is only changed in place; the
    ''' ByRef reference itself is never reassigned.
    ''' </summary>
    Private Shared Sub Dokument_AddRechenweg(ByRef oDT As System.Data.DataTable, Optional ByVal sNr As String = "_g01")
        ' First GG block: the FE group has six columns (GBS, ZBG, ZS1, ZS2, ZVG, BBS). It has no
        ' SBR, unlike the ST and SU groups.
        oDT.Columns.Add("GG_FE_GBS" & sNr)
        oDT.Columns.Add("GG_FE_ZBG" & sNr)
        oDT.Columns.Add("GG_FE_ZS1" & sNr)
        oDT.Columns.Add("GG_FE_ZS2" & sNr)
        oDT.Columns.Add("GG_FE_ZVG" & sNr)
        oDT.Columns.Add("GG_FE_BBS" & sNr)

        ' In the LW group, SBR sits between ZS1 and ZS2, and there is no ZVG column. ST and SU
        ' keep both SBR and ZVG, with seven columns each.
        oDT.Columns.Add("GG_LW_GBS" & sNr)
        oDT.Columns.Add("GG_LW_ZBG" & sNr)
        oDT.Columns.Add("GG_LW_ZS1" & sNr)
        oDT.Columns.Add("GG_LW_SBR" & sNr)
        oDT.Columns.Add("GG_LW_ZS2" & sNr)
        oDT.Columns.Add("GG_LW_BBS" & sNr)

        oDT.Columns.Add("GG_ST_GBS" & sNr)
        oDT.Columns.Add("GG_ST_ZBG" & sNr)
        oDT.Columns.Add("GG_ST_ZS1" & sNr)
        oDT.Columns.Add("GG_ST_SBR" & sNr)
        oDT.Columns.Add("GG_ST_ZS2" & sNr)
        oDT.Columns.Add("GG_ST_ZVG" & sNr)
        oDT.Columns.Add("GG_ST_BBS" & sNr)

        oDT.Columns.Add("GG_SU_GBS" & sNr)
        oDT.Columns.Add("GG_SU_ZBG" & sNr)
        oDT.Columns.Add("GG_SU_ZS1" & sNr)
        oDT.Columns.Add("GG_SU_SBR" & sNr)
        oDT.Columns.Add("GG_SU_ZS2" & sNr)
        oDT.Columns.Add("GG_SU_ZVG" & sNr)
        oDT.Columns.Add("GG_SU_BBS" & sNr)


        ' Second GG block: FE and LW have twelve columns each, while ST and SU have eleven. Code
        ' that loops over the four groups cannot assume identical stems.
        oDT.Columns.Add("GG_FE_GB" & sNr)
        oDT.Columns.Add("GG_FE_ZS3" & sNr)
        oDT.Columns.Add("GG_FE_EBE" & sNr)
        oDT.Columns.Add("GG_FE_ZS4" & sNr)
        oDT.Columns.Add("GG_FE_ZS5" & sNr)
        oDT.Columns.Add("GG_FE_KNL" & sNr)
        oDT.Columns.Add("GG_FE_ZS6" & sNr)
        oDT.Columns.Add("GG_FE_DNL" & sNr)
        oDT.Columns.Add("GG_FE_JNB" & sNr)
        ' JNBTerror is added only for FE, here and in the MV block. Code reading it for LW, ST or
        ' SU gets an unknown-column error.
        oDT.Columns.Add("GG_FE_JNBTerror" & sNr)
        oDT.Columns.Add("GG_FE_VST" & sNr)
        oDT.Columns.Add("GG_FE_JBB" & sNr)

        oDT.Columns.Add("GG_LW_GB" & sNr)
        ' BE appears only in the LW group of this block.
        oDT.Columns.Add("GG_LW_BE" & sNr)
        oDT.Columns.Add("GG_LW_ZS3" & sNr)
        oDT.Columns.Add("GG_LW_EBE" & sNr)
        oDT.Columns.Add("GG_LW_ZS4" & sNr)
        oDT.Columns.Add("GG_LW_ZS5" & sNr)
        oDT.Columns.Add("GG_LW_KNL" & sNr)
        oDT.Columns.Add("GG_LW_ZS6" & sNr)
        oDT.Columns.Add("GG_LW_DNL" & sNr)
        oDT.Columns.Add("GG_LW_JNB" & sNr)
        oDT.Columns.Add("GG_LW_VST" & sNr)
        oDT.Columns.Add("GG_LW_JBB" & sNr)

        oDT.Columns.Add("GG_ST_GB" & sNr)
        oDT.Columns.Add("GG_ST_ZS3" & sNr)
        oDT.Columns.Add("GG_ST_EBE" & sNr)
        oDT.Columns.Add("GG_ST_ZS4" & sNr)
        oDT.Columns.Add("GG_ST_ZS5" & sNr)
        oDT.Columns.Add("GG_ST_KNL" & sNr)
        oDT.Columns.Add("GG_ST_ZS6" & sNr)
        oDT.Columns.Add("GG_ST_DNL" & sNr)
        oDT.Columns.Add("GG_ST_JNB" & sNr)
        oDT.Columns.Add("GG_ST_VST" & sNr)
        oDT.Columns.Add("GG_ST_JBB" & sNr)

        oDT.Columns.Add("GG_SU_GB" & sNr)
        oDT.Columns.Add("GG_SU_ZS3" & sNr)
        oDT.Columns.Add("GG_SU_EBE" & sNr)
        oDT.Columns.Add("GG_SU_ZS4" & sNr)
        oDT.Columns.Add("GG_SU_ZS5" & sNr)
        oDT.Columns.Add("GG_SU_KNL" & sNr)
        oDT.Columns.Add("GG_SU_ZS6" & sNr)
        oDT.Columns.Add("GG_SU_DNL" & sNr)
        oDT.Columns.Add("GG_SU_JNB" & sNr)
        oDT.Columns.Add("GG_SU_VST" & sNr)
        oDT.Columns.Add("GG_SU_JBB" & sNr)

        ' MV block: each group adds a first part of seven columns, including HZNL. For FE, the
        ' second part has eight columns because of JNBTerror; for LW, ST and SU it has seven. That
        ' gives 15, 14, 14 and 14 columns in total.
        oDT.Columns.Add("MV_FE_GBS" & sNr)
        oDT.Columns.Add("MV_FE_ZBG" & sNr)
        oDT.Columns.Add("MV_FE_ZS1" & sNr)
        oDT.Columns.Add("MV_FE_ZVG" & sNr)
        oDT.Columns.Add("MV_FE_ZS2" & sNr)
        oDT.Columns.Add("MV_FE_HZNL" & sNr)
        oDT.Columns.Add("MV_FE_BBS" & sNr)

        oDT.Columns.Add("MV_FE_GB" & sNr)
        oDT.Columns.Add("MV_FE_KNL" & sNr)
        oDT.Columns.Add("MV_FE_ZS3" & sNr)
        oDT.Columns.Add("MV_FE_DNL" & sNr)
        oDT.Columns.Add("MV_FE_JNB" & sNr)
        oDT.Columns.Add("MV_FE_JNBTerror" & sNr)
        oDT.Columns.Add("MV_FE_VST" & sNr)
        oDT.Columns.Add("MV_FE_JBB" & sNr)

        oDT.Columns.Add("MV_LW_GBS" & sNr)
        oDT.Columns.Add("MV_LW_ZBG" & sNr)
        oDT.Columns.Add("MV_LW_ZS1" & sNr)
        oDT.Columns.Add("MV_LW_ZVG" & sNr)
        oDT.Columns.Add("MV_LW_ZS2" & sNr)
        oDT.Columns.Add("MV_LW_HZNL" & sNr)
        oDT.Columns.Add("MV_LW_BBS" & sNr)

        oDT.Columns.Add("MV_LW_GB" & sNr)
        oDT.Columns.Add("MV_LW_KNL" & sNr)
        oDT.Columns.Add("MV_LW_ZS3" & sNr)
        oDT.Columns.Add("MV_LW_DNL" & sNr)
        oDT.Columns.Add("MV_LW_JNB" & sNr)
        oDT.Columns.Add("MV_LW_VST" & sNr)
        oDT.Columns.Add("MV_LW_JBB" & sNr)

        oDT.Columns.Add("MV_ST_GBS" & sNr)
        oDT.Columns.Add("MV_ST_ZBG" & sNr)
        oDT.Columns.Add("MV_ST_ZS1" & sNr)
        oDT.Columns.Add("MV_ST_ZVG" & sNr)
        oDT.Columns.Add("MV_ST_ZS2" & sNr)
        oDT.Columns.Add("MV_ST_HZNL" & sNr)
        oDT.Columns.Add("MV_ST_BBS" & sNr)

        oDT.Columns.Add("MV_ST_GB" & sNr)
        oDT.Columns.Add("MV_ST_KNL" & sNr)
        oDT.Columns.Add("MV_ST_ZS3" & sNr)
        oDT.Columns.Add("MV_ST_DNL" & sNr)
        oDT.Columns.Add("MV_ST_JNB" & sNr)
        oDT.Columns.Add("MV_ST_VST" & sNr)
        oDT.Columns.Add("MV_ST_JBB" & sNr)

        oDT.Columns.Add("MV_SU_GBS" & sNr)
        oDT.Columns.Add("MV_SU_ZBG" & sNr)
        oDT.Columns.Add("MV_SU_ZS1" & sNr)
        oDT.Columns.Add("MV_SU_ZVG" & sNr)
        oDT.Columns.Add("MV_SU_ZS2" & sNr)
        oDT.Columns.Add("MV_SU_HZNL" & sNr)
        oDT.Columns.Add("MV_SU_BBS" & sNr)

        oDT.Columns.Add("MV_SU_GB" & sNr)
        oDT.Columns.Add("MV_SU_KNL" & sNr)
        oDT.Columns.Add("MV_SU_ZS3" & sNr)
        oDT.Columns.Add("MV_SU_DNL" & sNr)
        oDT.Columns.Add("MV_SU_JNB" & sNr)
        oDT.Columns.Add("MV_SU_VST" & sNr)
        oDT.Columns.Add("MV_SU_JBB" & sNr)

        ' The closing twelve curCalc columns end in "_GL" before the suffix, for example
        ' "curCalc_Beitrag_GL_g01". They have no FE, LW, ST or SU split.
        oDT.Columns.Add("curCalc_Beitrag_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS1_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS2_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS3_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS4_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS5_GL" & sNr)
        oDT.Columns.Add("curCalc_KNL_GL" & sNr)
        oDT.Columns.Add("curCalc_ZS6_GL" & sNr)
        oDT.Columns.Add("curCalc_DNL_GL" & sNr)
        oDT.Columns.Add("curCalc_JNBeitrag_GL" & sNr)
        oDT.Columns.Add("curCalc_VersSt_GL" & sNr)
        ' This is the last column added, so after one call on an empty table it is at ordinal 140.
        ' The order of Add calls fixes every column's position for any access by index.
        oDT.Columns.Add("curCalc_JBBeitrag_GL" & sNr)


    End Sub


End Class
