Option Explicit On

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Imports Tarifrechner.Allgemein

Imports Tarifrechner.DBTables

Partial Public Class clsRTFAusgabeLandwirtschaft

    ''' <summary>
    ''' Adds the premium columns to the output table. The columns have no data type given, so they
    ''' hold text, which is why the fill code formats every amount before storing it. Adding a name
    ''' that already exists throws, so this must run only once per table.
    ''' </summary>
    Private Shared Sub Beitragsberechnung_AddCol(ByRef oDT As DataTable)
        '// Beitragsberechnung ergänzen
        'Feuer
        oDT.Columns.Add("F_NB0")
        ' Columns.Add appends each column at the end, so the order of these calls fixes every
        ' column's ordinal position; any code that reads the table by index rather than by name
        ' depends on this order.
        oDT.Columns.Add("F_BN")
        oDT.Columns.Add("F_NB1")
        oDT.Columns.Add("F_EGN")
        oDT.Columns.Add("F_NB2")
        oDT.Columns.Add("F_DN")
        oDT.Columns.Add("F_ZS2")
        oDT.Columns.Add("F_ZW")
        oDT.Columns.Add("F_VS")
        oDT.Columns.Add("F_BB")
        'Gebäude
        oDT.Columns.Add("GG_NB0")
        ' The fill code writes each GG_ column with the sum of a GG and an F amount, e.g. GG_BN
        ' gets curBB_GG_BN plus curBB_F_BN.
        oDT.Columns.Add("GG_BN")
        oDT.Columns.Add("GG_NB1")
        oDT.Columns.Add("GG_EGN")
        oDT.Columns.Add("GG_NB2")
        oDT.Columns.Add("GG_DN")
        oDT.Columns.Add("GG_ZS2")
        oDT.Columns.Add("GG_Terror")
        oDT.Columns.Add("GG_JN")
        ' BHV_JN is created here in the GG block and not again in the BHV block below; a second
        ' Add with the same name would throw DuplicateNameException.
        oDT.Columns.Add("BHV_JN")
        oDT.Columns.Add("GG_ZW")
        oDT.Columns.Add("GG_VS")
        ' GG_BB is filled from curBB_GG_GB plus curBB_F_GB, so the BB column and the GB amounts
        ' form one pair.
        oDT.Columns.Add("GG_BB")
        'Glas
        oDT.Columns.Add("GL_NB0")
        ' GL_ columns, like the TR_, TV_, BHV_ and GS_ columns further down, get the TextOhneEUR
        ' text of one amount as it stands, so their format comes from that property and not from
        ' Format in this class.
        oDT.Columns.Add("GL_BN")
        oDT.Columns.Add("GL_NB1")
        oDT.Columns.Add("GL_EGN")
        oDT.Columns.Add("GL_NB2")
        oDT.Columns.Add("GL_DN")
        oDT.Columns.Add("GL_ZS2")
        oDT.Columns.Add("GL_ZW")
        oDT.Columns.Add("GL_VS")
        oDT.Columns.Add("GL_BB")
        'Transport
        oDT.Columns.Add("TR_ZS1")
        ' The TR_ and TV_ blocks have five columns each: ZS1, ZS2, ZW, VS and BB, with no BN, EGN,
        ' DN or NB columns.
        oDT.Columns.Add("TR_ZS2")
        oDT.Columns.Add("TR_ZW")
        oDT.Columns.Add("TR_VS")
        oDT.Columns.Add("TR_BB")
        'Technische Versicherungen,TV
        oDT.Columns.Add("TV_ZS1")
        ' TV_ columns are filled from the curBB_EL_ amounts, not from amounts with a TV prefix.
        oDT.Columns.Add("TV_ZS2")
        oDT.Columns.Add("TV_ZW")
        oDT.Columns.Add("TV_VS")
        oDT.Columns.Add("TV_BB")
        'BHV
        oDT.Columns.Add("BHV_NB0")
        ' BHV_ columns take their values from the curBB_HP_ amounts.
        oDT.Columns.Add("BHV_BN")
        oDT.Columns.Add("BHV_NB1")
        oDT.Columns.Add("BHV_EGN")
        oDT.Columns.Add("BHV_NB2")
        oDT.Columns.Add("BHV_DN")
        oDT.Columns.Add("BHV_ZS2")
        oDT.Columns.Add("BHV_ZW")
        oDT.Columns.Add("BHV_VS")
        oDT.Columns.Add("BHV_BB")
        'GSch
        oDT.Columns.Add("GS_NB0")
        ' GS_ follows the same ten-column pattern as GL_ and BHV_.
        oDT.Columns.Add("GS_BN")
        oDT.Columns.Add("GS_NB1")
        oDT.Columns.Add("GS_EGN")
        oDT.Columns.Add("GS_NB2")
        oDT.Columns.Add("GS_DN")
        oDT.Columns.Add("GS_ZS2")
        oDT.Columns.Add("GS_ZW")
        oDT.Columns.Add("GS_VS")
        oDT.Columns.Add("GS_BB")
        'Anzeigen
        oDT.Columns.Add("Gesamtbeitrag")
        ' Holds ZahlweiseZuschlagSatz times 100, stored without the two-decimal format used by the
        ' other premium columns.
        oDT.Columns.Add("Ratenzahlungszuschlag")
    End Sub
    ''' <summary>
    ''' Fills the premium columns created by Beitragsberechnung_AddCol, which must have run on the
    ''' row's table first. A column name that is not in the table raises an error, which the handler
    ''' below reports before moving on.
    ''' </summary>
    Private Shared Sub Beitragsberechnung_InsertFields(ByRef oAntrag As frmAntragLWFeuer, ByRef oRow As DataRow)
        ' On any error the handler shows a message and resumes at the next statement. One failing
        ' field does not stop the others; its column just stays unset, and every failing line
        ' shows its own message box.
        On Error GoTo L0
        ' Every member reached with a leading dot belongs to objBeitragsberechnung; values read
        ' from oAntrag itself are written out in full, as for the terror parts and the surcharge
        ' rate.
        With oAntrag.objBeitragsberechnung
            'Feuer
            oRow.Item("GG_NB0") = Format(.curBB_GG_ZS.DecimalValue + .curBB_F_ZS.DecimalValue, "#,##0.00")
            ' Each GG_ field adds the GG and F amounts as Decimal and formats the sum with two
            ' decimals and a group separator from the current culture, e.g. 1234.5 becomes
            ' "1,234.50" under an English culture.
            oRow.Item("GG_BN") = Format(.curBB_GG_BN.DecimalValue + .curBB_F_BN.DecimalValue, "#,##0.00")
            ' NB1 is filled from ZS3, NB2 from ZS4 and NB0 from ZS, so the column number and the
            ' source suffix differ.
            oRow.Item("GG_NB1") = Format(.curBB_GG_ZS3.DecimalValue + .curBB_F_ZS3.DecimalValue, "#,##0.00")
            oRow.Item("GG_EGN") = Format(.curBB_GG_EGN.DecimalValue + .curBB_F_EGN.DecimalValue, "#,##0.00")
            oRow.Item("GG_NB2") = Format(.curBB_GG_ZS4.DecimalValue + .curBB_F_ZS4.DecimalValue, "#,##0.00")
            oRow.Item("GG_DN") = Format(.curBB_GG_DN.DecimalValue + .curBB_F_DN.DecimalValue, "#,##0.00")
            ' The same ZS2 sum is computed again for GG_JN and BHV_JN below, so a change to it
            ' must be made in all three places.
            oRow.Item("GG_ZS2") = Format(.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue, "#,##0.00")
            ' Terror amount is the sum of the two terror parts from the calculation path, not
            ' taken from objBeitragsberechnung.
            oRow.Item("GG_Terror") = Format(oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
            ' Annual net including terror: the ZS2 sum plus both terror parts. With ZS2 100 + 50
            ' and terror 10 + 5 this gives "165.00".
            oRow.Item("GG_JN") = Format((.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue) + oAntrag.curRechenweg3_NB_FE_WeTerror.DecimalValue + oAntrag.curRechenweg3_NB_FE_WeTerrorBU.DecimalValue, "#,##0.00")
            ' Same ZS2 sum as GG_JN but without the terror parts, so the example above gives
            ' "150.00" here.
            oRow.Item("BHV_JN") = Format((.curBB_GG_ZS2.DecimalValue + .curBB_F_ZS2.DecimalValue), "#,##0.00")
            ' ZW, VS and BB use the same add-then-format rule; BB reads the GB amounts.
            oRow.Item("GG_ZW") = Format(.curBB_GG_ZW.DecimalValue + .curBB_F_ZW.DecimalValue, "#,##0.00")
            oRow.Item("GG_VS") = Format(.curBB_GG_VS.DecimalValue + .curBB_F_VS.DecimalValue, "#,##0.00")
            oRow.Item("GG_BB") = Format(.curBB_GG_GB.DecimalValue + .curBB_F_GB.DecimalValue, "#,##0.00")
            'Glas
            oRow.Item("GL_NB0") = .curBB_GL_ZS.TextOhneEUR
            ' From here on no sum and no Format call is applied; each column takes the text of a
            ' single amount.
            oRow.Item("GL_BN") = .curBB_GL_BN.TextOhneEUR
            oRow.Item("GL_NB1") = .curBB_GL_ZS3.TextOhneEUR
            oRow.Item("GL_EGN") = .curBB_GL_EGN.TextOhneEUR
            oRow.Item("GL_NB2") = .curBB_GL_ZS4.TextOhneEUR
            oRow.Item("GL_DN") = .curBB_GL_DN.TextOhneEUR
            oRow.Item("GL_ZS2") = .curBB_GL_ZS2.TextOhneEUR
            oRow.Item("GL_ZW") = .curBB_GL_ZW.TextOhneEUR
            oRow.Item("GL_VS") = .curBB_GL_VS.TextOhneEUR
            oRow.Item("GL_BB") = .curBB_GL_GB.TextOhneEUR
            'Transport
            oRow.Item("TR_ZS1") = .curBB_TR_ZS.TextOhneEUR
            ' TR_ZS1 is filled from curBB_TR_ZS, which has no digit in its name.
            oRow.Item("TR_ZS2") = .curBB_TR_ZS2.TextOhneEUR
            oRow.Item("TR_ZW") = .curBB_TR_ZW.TextOhneEUR
            oRow.Item("TR_VS") = .curBB_TR_VS.TextOhneEUR
            oRow.Item("TR_BB") = .curBB_TR_GB.TextOhneEUR
            'TV
            oRow.Item("TV_ZS1") = .curBB_EL_ZS.TextOhneEUR
            ' TV_ZS1 likewise reads curBB_EL_ZS.
            oRow.Item("TV_ZS2") = .curBB_EL_ZS2.TextOhneEUR
            oRow.Item("TV_ZW") = .curBB_EL_ZW.TextOhneEUR
            oRow.Item("TV_VS") = .curBB_EL_VS.TextOhneEUR
            oRow.Item("TV_BB") = .curBB_EL_GB.TextOhneEUR
            'BHV_
            oRow.Item("BHV_NB0") = .curBB_HP_ZS.TextOhneEUR
            ' BHV_NB0, NB1 and NB2 map to ZS, ZS3 and ZS4, the same shift as in the GG block.
            oRow.Item("BHV_BN") = .curBB_HP_BN.TextOhneEUR
            oRow.Item("BHV_NB1") = .curBB_HP_ZS3.TextOhneEUR
            oRow.Item("BHV_EGN") = .curBB_HP_EGN.TextOhneEUR
            oRow.Item("BHV_NB2") = .curBB_HP_ZS4.TextOhneEUR
            oRow.Item("BHV_DN") = .curBB_HP_DN.TextOhneEUR
            oRow.Item("BHV_ZS2") = .curBB_HP_ZS2.TextOhneEUR
            oRow.Item("BHV_ZW") = .curBB_HP_ZW.TextOhneEUR
            oRow.Item("BHV_VS") = .curBB_HP_VS.TextOhneEUR
            oRow.Item("BHV_BB") = .curBB_HP_GB.TextOhneEUR
            'GSch
            oRow.Item("GS_NB0") = .curBB_GS_ZS.TextOhneEUR
            ' GS_ columns use the same mapping as the BHV_ columns, with curBB_GS_ amounts.
            oRow.Item("GS_BN") = .curBB_GS_BN.TextOhneEUR
            oRow.Item("GS_NB1") = .curBB_GS_ZS3.TextOhneEUR
            oRow.Item("GS_EGN") = .curBB_GS_EGN.TextOhneEUR
            oRow.Item("GS_NB2") = .curBB_GS_ZS4.TextOhneEUR
            oRow.Item("GS_DN") = .curBB_GS_DN.TextOhneEUR
            oRow.Item("GS_ZS2") = .curBB_GS_ZS2.TextOhneEUR
            oRow.Item("GS_ZW") = .curBB_GS_ZW.TextOhneEUR
            oRow.Item("GS_VS") = .curBB_GS_VS.TextOhneEUR
            ' GS_BB and Gesamtbeitrag both read curBB_GS_GB, so the two columns receive the same
            ' text.
            oRow.Item("GS_BB") = .curBB_GS_GB.TextOhneEUR
            'Anzeigepreise
            oRow.Item("Gesamtbeitrag") = .curBB_GS_GB.TextOhneEUR
            ' The surcharge rate is multiplied by 100 to show a percentage, e.g. 0.05 becomes 5.
            ' No "#,##0.00" format and no percent sign are applied, so the text is whatever the
            ' number converts to.
            oRow.Item("Ratenzahlungszuschlag") = oAntrag.panelSparteLandwirtschaftEDLWST.TarifierungED.ZahlweiseZuschlagSatz * 100
        End With
' Keeps the normal path from running into the error handler.
Exit Sub
' Reached only through On Error; the normal path leaves through Exit Sub above.
L0:
        ' vbCrLf puts the error number and description on a second line under the method name.
        MsgBox(String.Format("Beitragsberechnung_InsertFields: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Musterversicherung Gewerbe Tarifrechner")
        ' Resume Next continues with the statement after the failing one, and the On Error handler
        ' stays active for the rest of the method.
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds the calculation-path columns to the output table as untyped text columns. Calling it
    ''' twice on the same table throws on the first duplicate name.
    ''' </summary>
    Private Shared Sub Rechenweg_AddCol(ByRef oDT As DataTable)
        'Rechenwege
        ' Feuer
        oDT.Columns.Add("RW_311_FE")
        ' Most groups here repeat one prefix with the suffixes FE, ED, LW and ST, some add GE, and
        ' some have only a subset, so each name must be checked on its own before it is used.
        oDT.Columns.Add("RW_311_ED")
        oDT.Columns.Add("RW_311_LW")
        oDT.Columns.Add("RW_311_ST")
        oDT.Columns.Add("RW_ABW_FE")
        oDT.Columns.Add("RW_ABW_ED")
        oDT.Columns.Add("RW_ABW_LW")
        oDT.Columns.Add("RW_ABW_ST")
        ' RW_314 and RW_ZS1 exist only with the ED suffix.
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
        ' RW_33 and RW_ZS3 have ED, LW and ST but no FE column.
        oDT.Columns.Add("RW_33_ED")
        oDT.Columns.Add("RW_33_LW")
        oDT.Columns.Add("RW_33_ST")
        oDT.Columns.Add("RW_ZS3_ED")
        oDT.Columns.Add("RW_ZS3_LW")
        oDT.Columns.Add("RW_ZS3_ST")
        oDT.Columns.Add("RW_35_FE")
        ' RW_35 has only FE and ST.
        oDT.Columns.Add("RW_35_ST")
        oDT.Columns.Add("RW_BBS_FE")
        oDT.Columns.Add("RW_BBS_ED")
        oDT.Columns.Add("RW_BBS_LW")
        oDT.Columns.Add("RW_BBS_ST")
        oDT.Columns.Add("RW_GBE_FE")
        oDT.Columns.Add("RW_GBE_ED")
        oDT.Columns.Add("RW_GBE_LW")
        oDT.Columns.Add("RW_GBE_ST")
        ' RW_INTTIER carries no suffix, and RW_GBE_GE is added after it, apart from the other GBE
        ' columns.
        oDT.Columns.Add("RW_INTTIER")
        oDT.Columns.Add("RW_GBE_GE")
        ' RW_SMB exists only for ED and LW.
        oDT.Columns.Add("RW_SMB_ED")
        oDT.Columns.Add("RW_SMB_LW")
        oDT.Columns.Add("RW_313_ED")
        oDT.Columns.Add("RW_313_LW")
        oDT.Columns.Add("RW_313_ST")
        ' From RW_ZS4 on, many groups add a GE column after ST.
        oDT.Columns.Add("RW_ZS4_ED")
        oDT.Columns.Add("RW_ZS4_LW")
        oDT.Columns.Add("RW_ZS4_ST")
        oDT.Columns.Add("RW_ZS4_GE")
        oDT.Columns.Add("RW_341_FE")
        oDT.Columns.Add("RW_341_ED")
        oDT.Columns.Add("RW_341_LW")
        oDT.Columns.Add("RW_341_ST")
        oDT.Columns.Add("RW_342_FE")
        ' RW_342 has no ED column, and RW_343 and RW_344 exist only for LW.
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
        ' The BN, EGN, DN and NBI groups, with the ZS7 and ZS8 groups between them, each have all
        ' five suffixes.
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
        ' RW_BSU and RW_38B have four columns each, without GE.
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
        ' The groups from RW_Z1B to RW_DNB each have all five suffixes.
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
        ' RW_NB_STElem sits between RW_NBB_ST and RW_NBB_GE; moving it shifts the ordinal position
        ' of every column after it.
        oDT.Columns.Add("RW_NB_STElem")
        oDT.Columns.Add("RW_NBB_GE")
        ' The _Elem columns add one more variant for BSU, GBU and the B groups, without the FE to
        ' GE split.
        oDT.Columns.Add("RW_BSU_Elem")
        oDT.Columns.Add("RW_GBU_Elem")
        oDT.Columns.Add("RW_Z1B_Elem")
        oDT.Columns.Add("RW_BNB_Elem")
        oDT.Columns.Add("RW_Z2B_Elem")
        oDT.Columns.Add("RW_ENB_Elem")
        oDT.Columns.Add("RW_Z3B_Elem")
        oDT.Columns.Add("RW_DNB_Elem")
        oDT.Columns.Add("RW_NBB_Elem")
        ' RW_NB, RW_NBB and RW_NBI differ only in the letters after NB, so code that fills them
        ' must match the names exactly; DataRow.Item with an unknown name throws
        ' ArgumentException.
        oDT.Columns.Add("RW_NB_FE")
        oDT.Columns.Add("RW_NB_ED")
        oDT.Columns.Add("RW_NB_LW")
        oDT.Columns.Add("RW_NB_ST")
        oDT.Columns.Add("RW_NB_GE")
        ' RW_TE and RW_TEB exist only with the GE suffix.
        oDT.Columns.Add("RW_TE_GE")
        oDT.Columns.Add("RW_TEB_GE")
        oDT.Columns.Add("RW_VS_FE")
        oDT.Columns.Add("RW_VS_ED")
        oDT.Columns.Add("RW_VS_LW")
        oDT.Columns.Add("RW_VS_ST")
        oDT.Columns.Add("RW_VS_GE")
        ' RW_BB is the last group added here, so its five columns end the set created by this
        ' method.
        oDT.Columns.Add("RW_BB_FE")
        oDT.Columns.Add("RW_BB_ED")
        oDT.Columns.Add("RW_BB_LW")
        oDT.Columns.Add("RW_BB_ST")
        oDT.Columns.Add("RW_BB_GE")
    End Sub
End Class
