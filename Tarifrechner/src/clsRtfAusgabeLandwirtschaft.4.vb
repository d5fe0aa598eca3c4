' Builds the column layout of a DataTable for the Landwirtschaft output by adding one named column
' per value, in the groups the inline comments mark: LW data, Sachgefahren, Betriebsunterbrechung,
' Besondere Gefahren, self-retentions, Nicht Berechnete Items, extra building blocks, premiums and
' the evaluated VSU columns. The method changes only the table's Columns collection and adds no
' rows. It is Private Shared, so only members of this partial class can call it, and they must
' pass a table that holds none of these names yet.
Partial Public Class clsRTFAusgabeLandwirtschaft

    ''' <summary>
    ''' Each Columns.Add(name) call creates a String column with default settings, so every value
    ''' stored here is kept as text. Columns get ordinals in call order, after any columns the table
    ''' already has. A repeated name makes the DataColumnCollection throw a DuplicateNameException,
    ''' so a second call on the same table fails at the first Add, LW_Modell, and adds nothing.
    ''' </summary>
    Private Shared Sub Geschaeft_AddCol(ByRef oDT As System.Data.DataTable)

        ' The LW_ group comes first, so in an empty table these eleven columns take ordinals 0 to
        ' 10.
        oDT.Columns.Add("LW_Modell")
        oDT.Columns.Add("LW_Flaeche")
        oDT.Columns.Add("LW_VSUha")
        oDT.Columns.Add("LW_VSU")
        oDT.Columns.Add("LW_VSUabweichend")
        oDT.Columns.Add("LW_Risiko_Kfz")
        oDT.Columns.Add("LW_VSUKfZ")
        oDT.Columns.Add("LW_Risiko_Tier")
        oDT.Columns.Add("LW_Risiko_EA")
        oDT.Columns.Add("LW_VSUEA")
        oDT.Columns.Add("LW_ListeTiere")

        oDT.Columns.Add("Geschaeftsversicherung")
        'Sachgefahren
        oDT.Columns.Add("Risiko_GG_F")
        oDT.Columns.Add("Risiko_GG_ED")
        oDT.Columns.Add("Risiko_GG_LW")
        oDT.Columns.Add("Risiko_GG_ST")
        oDT.Columns.Add("Risiko_GG_BU")
        oDT.Columns.Add("Zone_ELEM")

        ' Annahmevorbehalt sits between the Zone_ELEM and Risiko_GG_ELEM columns. Moving a line
        ' here shifts the ordinal of every later column.
        oDT.Columns.Add("Annahmevorbehalt")
        oDT.Columns.Add("Risiko_GG_ELEM")

        oDT.Columns.Add("GG_Opt1")
        oDT.Columns.Add("GG_Opt2")
        oDT.Columns.Add("GG_Summarisch")
        oDT.Columns.Add("Risiko_GG_UNRUHE")
        oDT.Columns.Add("Risiko_GG_ANPRALL")

        oDT.Columns.Add("GG_VSU_1")
        oDT.Columns.Add("GG_VSU_2")
        oDT.Columns.Add("GG_VSU_Waren")
        oDT.Columns.Add("GG_VSU_3")
        oDT.Columns.Add("GG_VSU_4")
        oDT.Columns.Add("GG_VSU")
        'Betriebsunterbrechung
        oDT.Columns.Add("Risiko_BU_F")
        oDT.Columns.Add("Risiko_BU_ED")
        oDT.Columns.Add("Risiko_BU_LW")
        oDT.Columns.Add("Risiko_BU_ST")
        oDT.Columns.Add("Risiko_BU_ELEM")

        ' The two GG_VSU_BU columns sit between GG_BU_Klein and GG_BU_Mittlere, not after both of
        ' them.
        oDT.Columns.Add("GG_BU_Klein")
        oDT.Columns.Add("GG_VSU_BUk")
        oDT.Columns.Add("GG_VSU_BUm")
        oDT.Columns.Add("GG_BU_Mittlere")
        oDT.Columns.Add("BU_Jahressumme")
        oDT.Columns.Add("BU_Nachlass")
        oDT.Columns.Add("BU_Haftzeit")
        'Besondere Gefahren

        oDT.Columns.Add("GG_BesGef_1")
        oDT.Columns.Add("GG_BesGef_2")
        oDT.Columns.Add("GG_BesGef_3")
        oDT.Columns.Add("GG_BesGef_4")
        oDT.Columns.Add("GG_BesGef_5")
        oDT.Columns.Add("GG_BesGef_6")

        oDT.Columns.Add("GG_BesEin_1")
        oDT.Columns.Add("GG_BesEin_2")
        oDT.Columns.Add("GG_BesEin_3")
        oDT.Columns.Add("GG_BesEin_4")
        oDT.Columns.Add("BesEin_Terror")
        oDT.Columns.Add("GG_VSU_BE1")
        oDT.Columns.Add("GG_VSU_BE2")
        oDT.Columns.Add("GG_VSU_BE3")
        oDT.Columns.Add("GG_VSU_BE4")
        ' The two further sums each follow the same Text_, Option_ and value pattern, with suffix
        ' 1 and suffix 2.
        oDT.Columns.Add("Text_SonstVSU1")
        oDT.Columns.Add("Option_SonstVSU1")
        oDT.Columns.Add("SonstVSU1")
        oDT.Columns.Add("Text_SonstVSU2")
        oDT.Columns.Add("Option_SonstVSU2")
        oDT.Columns.Add("SonstVSU2")
        'Sind artgleiche und art --> Teil unseres LW
        oDT.Columns.Add("GG_SB_ED")
        oDT.Columns.Add("GG_SB_LW")
        oDT.Columns.Add("GG_SB_ST")
        'Zusätzliche Bausteine
        'Nicht Berechnete Items
        oDT.Columns.Add("NBI_FE")
        oDT.Columns.Add("NBU_FE")
        oDT.Columns.Add("NBI_ED")
        oDT.Columns.Add("NBU_ED")
        oDT.Columns.Add("NBI_LW")
        oDT.Columns.Add("NBU_LW")
        oDT.Columns.Add("NBI_ST")
        oDT.Columns.Add("NBU_ST")
        oDT.Columns.Add("NBI_TE")
        oDT.Columns.Add("NBU_TE")
        ' Zusatzliche Bausteine DN und ZS betreffen auch Terror
        oDT.Columns.Add("FE_DN")
        oDT.Columns.Add("ED_DN")
        oDT.Columns.Add("LW_DN")
        oDT.Columns.Add("ST_DN")

        oDT.Columns.Add("FE_ZS2")
        oDT.Columns.Add("ED_ZS2")
        oDT.Columns.Add("LW_ZS2")
        oDT.Columns.Add("ST_ZS2")
        'ANFANG Änderung VSU
        oDT.Columns.Add("FE_Terror")
        oDT.Columns.Add("FE_JN")
        oDT.Columns.Add("ED_JN")
        oDT.Columns.Add("LW_JN")
        oDT.Columns.Add("ST_JN")

        oDT.Columns.Add("FE_ZW")
        oDT.Columns.Add("ED_ZW")
        oDT.Columns.Add("LW_ZW")
        oDT.Columns.Add("ST_ZW")

        oDT.Columns.Add("FE_VS")
        oDT.Columns.Add("ED_VS")
        oDT.Columns.Add("LW_VS")
        oDT.Columns.Add("ST_VS")
        'ENDE Änderung VSU

        oDT.Columns.Add("FE_BB")
        oDT.Columns.Add("ED_BB")
        oDT.Columns.Add("LW_BB")
        oDT.Columns.Add("ST_BB")

        oDT.Columns.Add("Jahresbeitrag_GG")
        oDT.Columns.Add("Gesamtbeitrag360")
        oDT.Columns.Add("Bruchteil_ED")
        oDT.Columns.Add("Bruchteil_LW")
        oDT.Columns.Add("Bruchteil_ST")
        oDT.Columns.Add("Bruchteil_ED_VSU")
        oDT.Columns.Add("Bruchteil_LW_VSU")
        oDT.Columns.Add("Bruchteil_ST_VSU")
        oDT.Columns.Add("ErhoehungEntschaedigungsgrenzen")
        oDT.Columns.Add("Innenautomaten")
        oDT.Columns.Add("Basisjahr")
        oDT.Columns.Add("Stichtag")
        oDT.Columns.Add("StichtagTage")
        oDT.Columns.Add("AlternativanforderungenED")
        oDT.Columns.Add("HinweiseEMA")
        oDT.Columns.Add("Bauweise")
        oDT.Columns.Add("Mindestsicherungen")
        oDT.Columns.Add("WichtigeHinweise")

        'Anfang VSUen auswerten
        oDT.Columns.Add("LW_ED_VSU1")
        oDT.Columns.Add("LW_ED_VSU2")
        oDT.Columns.Add("LW_ED_VSU3")
        oDT.Columns.Add("LW_ED_VSU4")

        oDT.Columns.Add("LW_ED_VSU")

        oDT.Columns.Add("LW_LW_VSU1")
        oDT.Columns.Add("LW_LW_VSU2")
        oDT.Columns.Add("LW_LW_VSU3")
        oDT.Columns.Add("LW_LW_VSU4")

        oDT.Columns.Add("LW_LW_VSU")

        oDT.Columns.Add("LW_ST_VSU1")
        oDT.Columns.Add("LW_ST_VSU2")
        oDT.Columns.Add("LW_ST_VSU3")
        oDT.Columns.Add("LW_ST_VSU4")

        oDT.Columns.Add("LW_ST_VSU")
        'Ende VSUen auswerten

    End Sub

End Class
