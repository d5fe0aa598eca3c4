' Defines the column layout of a DataTable by appending one named column per value to the table
' the caller passes in. Nothing is computed or filled here; rows and values must be supplied after
' this method has run. Each column is added by name only, so ADO.NET gives it the default String
' data type and any value stored there is held as text. Names follow one pattern: RW_, then a
' group code, then a suffix such as FE, ED, LW, ST, GE or Elem.
Option Strict Off
Option Explicit On
Partial Public Class clsRTFAusgabeInhalt


    ''' <summary>
    ''' Being Shared and Private, it touches no instance state and is callable only from this class.
    ''' It must run once per table, because Columns.Add throws a DuplicateNameException when a
    ''' column of that name already exists, so a second call on the same table fails at the first
    ''' name. The table is passed ByRef, but only its Columns collection changes and the reference
    ''' is never reassigned. A null table raises a NullReferenceException on the first Add.
    ''' </summary>
    Private Shared Sub Rechenweg_AddCol(ByRef oDT As DataTable)
        ' Columns are appended in source order, so ordinals follow this listing. On an empty table
        ' RW_311_FE gets index 0 and RW_311_ED gets index 1; if the table already had 3 columns,
        ' they get 3 and 4. Code that reads by index rather than by name depends on this order
        ' staying unchanged.
        oDT.Columns.Add("RW_311_FE")
        oDT.Columns.Add("RW_311_ED")
        oDT.Columns.Add("RW_311_LW")
        oDT.Columns.Add("RW_311_ST")
        oDT.Columns.Add("RW_ABW_FE")
        oDT.Columns.Add("RW_ABW_ED")
        oDT.Columns.Add("RW_ABW_LW")
        oDT.Columns.Add("RW_ABW_ST")
        oDT.Columns.Add("RW_314_ED")
        oDT.Columns.Add("RW_ZS1_ED")
        oDT.Columns.Add("RW_32_FE")
        oDT.Columns.Add("RW_32_ED")
        oDT.Columns.Add("RW_32_LW")
        oDT.Columns.Add("RW_32_ST")
        oDT.Columns.Add("RW_ZS2_FE")
        oDT.Columns.Add("RW_ZS2_ED")
        oDT.Columns.Add("RW_ZS2_LW")
        oDT.Columns.Add("RW_ZS2_ST")
        oDT.Columns.Add("RW_33_ED")
        oDT.Columns.Add("RW_33_LW")
        oDT.Columns.Add("RW_33_ST")
        oDT.Columns.Add("RW_ZS3_ED")
        oDT.Columns.Add("RW_ZS3_LW")
        oDT.Columns.Add("RW_ZS3_ST")
        oDT.Columns.Add("RW_35_FE")
        oDT.Columns.Add("RW_35_ST")
        oDT.Columns.Add("RW_BBS_FE")
        oDT.Columns.Add("RW_BBS_ED")
        oDT.Columns.Add("RW_BBS_LW")
        oDT.Columns.Add("RW_BBS_ST")
        oDT.Columns.Add("RW_GBE_FE")
        oDT.Columns.Add("RW_GBE_ED")
        oDT.Columns.Add("RW_GBE_LW")
        oDT.Columns.Add("RW_GBE_ST")
        oDT.Columns.Add("RW_GBE_GE")
        oDT.Columns.Add("RW_SMB_ED")
        oDT.Columns.Add("RW_SMB_LW")
        oDT.Columns.Add("RW_313_ED")
        oDT.Columns.Add("RW_313_LW")
        oDT.Columns.Add("RW_313_ST")
        oDT.Columns.Add("RW_ZS4_ED")
        oDT.Columns.Add("RW_ZS4_LW")
        oDT.Columns.Add("RW_ZS4_ST")
        oDT.Columns.Add("RW_ZS4_GE")
        oDT.Columns.Add("RW_341_FE")
        oDT.Columns.Add("RW_341_ED")
        oDT.Columns.Add("RW_341_LW")
        oDT.Columns.Add("RW_341_ST")
        oDT.Columns.Add("RW_342_FE")
        oDT.Columns.Add("RW_342_LW")
        oDT.Columns.Add("RW_342_ST")
        oDT.Columns.Add("RW_343_LW")
        oDT.Columns.Add("RW_344_LW")
        oDT.Columns.Add("RW_345_FE")
        oDT.Columns.Add("RW_345_ED")
        oDT.Columns.Add("RW_345_LW")
        oDT.Columns.Add("RW_345_ST")
        oDT.Columns.Add("RW_346_FE")
        oDT.Columns.Add("RW_346_ED")
        oDT.Columns.Add("RW_346_LW")
        oDT.Columns.Add("RW_346_ST")

        ' Not every group has every suffix: ZS5 has a GE column while 311 stops at ST. Reading a
        ' missing combination from a DataRow by name throws an ArgumentException rather than
        ' returning an empty value.
        oDT.Columns.Add("RW_ZS5_FE")
        oDT.Columns.Add("RW_ZS5_ED")
        oDT.Columns.Add("RW_ZS5_LW")
        oDT.Columns.Add("RW_ZS5_ST")
        oDT.Columns.Add("RW_ZS5_GE")
        oDT.Columns.Add("RW_38_FE")
        oDT.Columns.Add("RW_38_ED")
        oDT.Columns.Add("RW_38_LW")
        oDT.Columns.Add("RW_38_ST")
        oDT.Columns.Add("RW_ZS6_FE")
        oDT.Columns.Add("RW_ZS6_ED")
        oDT.Columns.Add("RW_ZS6_LW")
        oDT.Columns.Add("RW_ZS6_ST")
        oDT.Columns.Add("RW_ZS6_GE")
        oDT.Columns.Add("RW_BN_FE")
        oDT.Columns.Add("RW_BN_ED")
        oDT.Columns.Add("RW_BN_LW")
        oDT.Columns.Add("RW_BN_ST")
        oDT.Columns.Add("RW_BN_GE")
        oDT.Columns.Add("RW_ZS7_FE")
        oDT.Columns.Add("RW_ZS7_ED")
        oDT.Columns.Add("RW_ZS7_LW")
        oDT.Columns.Add("RW_ZS7_ST")
        oDT.Columns.Add("RW_ZS7_GE")


        ' Each group from here on is added as a block of adjacent columns, so a group's suffixes
        ' sit at consecutive ordinals.
        oDT.Columns.Add("RW_EGN_FE")
        oDT.Columns.Add("RW_EGN_ED")
        oDT.Columns.Add("RW_EGN_LW")
        oDT.Columns.Add("RW_EGN_ST")
        oDT.Columns.Add("RW_EGN_GE")

        oDT.Columns.Add("RW_ZS8_FE")
        oDT.Columns.Add("RW_ZS8_ED")
        oDT.Columns.Add("RW_ZS8_LW")
        oDT.Columns.Add("RW_ZS8_ST")
        oDT.Columns.Add("RW_ZS8_GE")

        oDT.Columns.Add("RW_DN_FE")
        oDT.Columns.Add("RW_DN_ED")
        oDT.Columns.Add("RW_DN_LW")
        oDT.Columns.Add("RW_DN_ST")
        oDT.Columns.Add("RW_DN_GE")

        oDT.Columns.Add("RW_NBI_FE")
        oDT.Columns.Add("RW_NBI_ED")
        oDT.Columns.Add("RW_NBI_LW")
        oDT.Columns.Add("RW_NBI_ST")
        oDT.Columns.Add("RW_NBI_GE")

        oDT.Columns.Add("RW_BSU_FE")
        oDT.Columns.Add("RW_BSU_ED")
        oDT.Columns.Add("RW_BSU_LW")
        oDT.Columns.Add("RW_BSU_ST")

        oDT.Columns.Add("RW_GBU_FE")
        oDT.Columns.Add("RW_GBU_ED")
        oDT.Columns.Add("RW_GBU_LW")
        oDT.Columns.Add("RW_GBU_ST")
        oDT.Columns.Add("RW_GBU_GE")

        oDT.Columns.Add("RW_38B_FE")
        oDT.Columns.Add("RW_38B_ED")
        oDT.Columns.Add("RW_38B_LW")
        oDT.Columns.Add("RW_38B_ST")

        oDT.Columns.Add("RW_Z1B_FE")
        oDT.Columns.Add("RW_Z1B_ED")
        oDT.Columns.Add("RW_Z1B_LW")
        oDT.Columns.Add("RW_Z1B_ST")
        oDT.Columns.Add("RW_Z1B_GE")

        oDT.Columns.Add("RW_BNB_FE")
        oDT.Columns.Add("RW_BNB_ED")
        oDT.Columns.Add("RW_BNB_LW")
        oDT.Columns.Add("RW_BNB_ST")
        oDT.Columns.Add("RW_BNB_GE")

        oDT.Columns.Add("RW_Z2B_FE")
        oDT.Columns.Add("RW_Z2B_ED")
        oDT.Columns.Add("RW_Z2B_LW")
        oDT.Columns.Add("RW_Z2B_ST")
        oDT.Columns.Add("RW_Z2B_GE")

        oDT.Columns.Add("RW_ENB_FE")
        oDT.Columns.Add("RW_ENB_ED")
        oDT.Columns.Add("RW_ENB_LW")
        oDT.Columns.Add("RW_ENB_ST")
        oDT.Columns.Add("RW_ENB_GE")

        oDT.Columns.Add("RW_Z3B_FE")
        oDT.Columns.Add("RW_Z3B_ED")
        oDT.Columns.Add("RW_Z3B_LW")
        oDT.Columns.Add("RW_Z3B_ST")
        oDT.Columns.Add("RW_Z3B_GE")

        oDT.Columns.Add("RW_DNB_FE")
        oDT.Columns.Add("RW_DNB_ED")
        oDT.Columns.Add("RW_DNB_LW")
        oDT.Columns.Add("RW_DNB_ST")
        oDT.Columns.Add("RW_DNB_GE")

        oDT.Columns.Add("RW_NBB_FE")
        oDT.Columns.Add("RW_NBB_ED")
        oDT.Columns.Add("RW_NBB_LW")
        oDT.Columns.Add("RW_NBB_ST")
        ' This name differs from its neighbours: it uses NB instead of NBB and has Elem directly
        ' after ST with no underscore. It must be read with exactly this spelling.
        oDT.Columns.Add("RW_NB_STElem")
        oDT.Columns.Add("RW_NBB_GE")

        ' The Elem columns are added as one separate block after the B groups rather than inside
        ' each group, so their ordinals all come after RW_NBB_GE.
        oDT.Columns.Add("RW_BSU_Elem")
        oDT.Columns.Add("RW_GBU_Elem")
        oDT.Columns.Add("RW_Z1B_Elem")
        oDT.Columns.Add("RW_BNB_Elem")
        oDT.Columns.Add("RW_Z2B_Elem")
        oDT.Columns.Add("RW_ENB_Elem")
        oDT.Columns.Add("RW_Z3B_Elem")
        oDT.Columns.Add("RW_DNB_Elem")
        oDT.Columns.Add("RW_NBB_Elem")

        ' The RW_NB_ names are distinct from RW_NBB_ and RW_BN_, so each of these columns is
        ' filled and read on its own.
        oDT.Columns.Add("RW_NB_FE")
        oDT.Columns.Add("RW_NB_ED")
        oDT.Columns.Add("RW_NB_LW")
        oDT.Columns.Add("RW_NB_ST")
        oDT.Columns.Add("RW_NB_GE")
        oDT.Columns.Add("RW_TE_GE") 'es ist ziemlich komisch, aber in der Mappe wird der Wert 7." genannt.
        ' Unlike most groups, TE and TEB each get only a GE column.
        oDT.Columns.Add("RW_TEB_GE")
        oDT.Columns.Add("RW_VS_FE")
        oDT.Columns.Add("RW_VS_ED")
        oDT.Columns.Add("RW_VS_LW")
        oDT.Columns.Add("RW_VS_ST")
        oDT.Columns.Add("RW_VS_GE")
        oDT.Columns.Add("RW_BB_FE") 'RW_6_FE in Mappe = Berufsbildungsstelle, Tabelle = Festsetzung
        oDT.Columns.Add("RW_BB_ED") '...._ED in Mappe = EInkommern abzüglich freibetrag, Tabelle = Einkommen...
        oDT.Columns.Add("RW_BB_LW")
        oDT.Columns.Add("RW_BB_ST")
        ' RW_BB_GE is added last, so it has the highest ordinal of all columns this method
        ' creates.
        oDT.Columns.Add("RW_BB_GE")
    End Sub

End Class
