' Fills the business-insurance panel from an application XML document and then triggers one
' recalculation. LoadFromXML suspends layout, sets IsLoading and resets the four peril checkboxes.
' It then reads the sums insured, the clauses, the Feuer, Einbruchdiebstahl, Leitungswasser and
' Sturm blocks, the interruption settings and the neighbouring-business lists, deriving a few
' values as it goes. Only after IsLoading is cleared and layout resumes does it run the
' validation, the enable_ routines and DoCalc, so those see the complete loaded state. The
' bVersion2050 flag switches how clause options and the interruption choice are decoded, and any
' runtime error is printed and skipped statement by statement.
Imports System.Math
Imports System.Xml
Imports GdPicture
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.ComponentModel

Partial Public Class panelSparteGewerbe
    Inherits UserControl

    ''' <summary>
    ''' Every path below is absolute under RENTADOR/Antrag. With bVersion2050 True, the four clause
    ''' options are read as option values and the BU node is remapped to a different index;
    ''' otherwise booleans and option indices are taken as stored.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As xmlDocument, Optional ByVal bVersion2050 As Boolean = False)
        ' A failing statement jumps to L0, which prints the error and resumes at the statement
        ' after it, so one unreadable field never aborts the load and the closing steps that clear
        ' IsLoading and resume layout are still reached.
        On Error GoTo L0

        ' Paired with ResumeLayout further down, so the many control updates below lead to one
        ' layout pass rather than one per change.
        Me.SuspendLayout()

        'Lock Events 
        IsLoading = True

        ' Whether this line of business is chosen comes from the Sparten section, separate from
        ' the Geschäftsversicherung block that feeds everything else here.
        SparteAusgewaehlt = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/Geschaeft"))

        '------------------------------------------------------------------
        '  Deckungssumme Geschäftsversicherung
        chkCalc_F.Checked = False
        ' The four perils start from a fixed state with only Einbruchdiebstahl on, so nothing from
        ' an earlier load carries over before their own values arrive.
        chkCalc_ED.Checked = True
        ' The handler is called directly because setting Checked to the value it already holds
        ' raises no change event; this way its work runs on every load.
        chkCalc_ED_CheckedChanged(chkCalc_ED, Nothing)
        chkCalc_LW.Checked = False
        chkCalc_ST.Checked = False

        ' Each amount passes through CDec; text that isn't a number makes CDec raise an error, and
        ' through the handler that field keeps whatever it showed before.
        curCalc_GG_VSU1.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Betriebseinrichtung")))
        curCalc_GG_VSU2.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorraete")))
        curCalc_GG_VSU3.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorsorge")))
        curCalc_GG_VSU4.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_InEinerPosition")))

        ' Nine sub-amounts of the Vorräte position, read in order from node 21 to node 29.
        curCalc_GG_VSU2_1.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_21")))
        curCalc_GG_VSU2_2.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_22")))
        curCalc_GG_VSU2_3.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_23")))
        curCalc_GG_VSU2_4.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_24")))
        curCalc_GG_VSU2_5.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_25")))
        curCalc_GG_VSU2_6.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_26")))
        curCalc_GG_VSU2_7.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_27")))
        curCalc_GG_VSU2_8.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_28")))
        curCalc_GG_VSU2_9.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Vorräte_29")))
        ' Called only after all nine sub-amounts are set, so it works from this document's values
        ' rather than from values left over from before.
        CalcSumJuwelierVorräte()

        ' The Behälter fields run in reverse: GenNumericEdit8 takes VSU_Behälter_21 and each
        ' following node goes one control lower, ending with GenNumericEdit2 for VSU_Behälter_27.
        GenNumericEdit8.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_21")))
        GenNumericEdit7.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_22")))
        GenNumericEdit6.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_23")))
        GenNumericEdit5.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_24")))
        GenNumericEdit4.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_25")))
        GenNumericEdit3.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_26")))
        GenNumericEdit2.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSU_Behälter_27")))

        ' Placed after all sums insured and the Behälter values are set, so it sees the complete
        ' set of amounts.
        EnableVSU()

        '-------------------------------------------------
        'Verbundene Sachversicherung
        If bVersion2050 Then
            ' In the 2050 format these clauses are option values, and an option of 0 checks the
            ' box while any other value clears it; for example, Wertzuschlag stored as 0 checks
            ' chkVSeKlausel2, and 1 leaves it unchecked.
            chkVSeKlausel1.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Stichtagsversicherung")) = 0
            chkVSeSummarisch.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/SummarischeVersicherung")) = 0
            chkVSeKlausel2.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Wertzuschlag")) = 0
            chkVSeKlausel3.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Bruchteilversicherung")) = 0
        Else
            ' Older documents store the same four clauses as booleans, which are taken as they
            ' read.
            chkVSeKlausel1.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Stichtagsversicherung"))
            chkVSeSummarisch.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/SummarischeVersicherung"))
            chkVSeKlausel2.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Wertzuschlag"))
            chkVSeKlausel3.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Bruchteilversicherung"))
        End If

        ' The six special-hazard flags are read the same way in both formats.
        chkCalcGefahren_Zuschlag1.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren1"))
        chkCalcGefahren_Zuschlag2.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren2"))
        chkCalcGefahren_Zuschlag3.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren3"))
        chkCalcGefahren_Zuschlag4.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren4"))
        chkCalcGefahren_Zuschlag5.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren5"))
        chkCalcGefahren_Zuschlag6.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/BesondereGefahren/BesGefahren6"))

        ' Amounts for the six special inclusions; the per-peril checkboxes below carry the same
        ' 341 to 346 numbering.
        curCalc341_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse1VSU")))
        curCalc342_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse2VSU")))
        curCalc343_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse3VSU")))
        curCalc344_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse4VSU")))
        curCalc345_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse5VSU")))
        curCalc346_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/VSUBesondereEinschluesse/BesEinschluesse6VSU")))
        '----------------------------------------------------------

        chkCalc_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/Ausgewaehlt"))
        ' Feuer reads its own sum, discount and surcharge, two options, surcharge rates 2, 3, 5
        ' and 6, and inclusions 1, 2, 5 and 6; the other perils each read a different subset of
        ' the same numbers.
        bsCalc_ABS_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BSindividuell")))
        perCalc_Nachlass_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BSNachlass")))
        perCalc_Zuschlag_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BSZuschlag")))
        chkCalc_Opt1_Unruhen.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/InnereUnruhe"))
        chkCalc_Opt2_Fahrzeuganprall.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/FahrzeugAnprall"))

        perCalc_Zuschlag2_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesGefahrenZuschlagssatz2")))
        perCalc_Zuschlag3_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesGefahrenZuschlagssatz3")))
        perCalc_Zuschlag5_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesGefahrenZuschlagssatz5")))
        perCalc_Zuschlag6_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesGefahrenZuschlagssatz6")))

        chkCalc341_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse1"))
        chkCalc342_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse2"))
        chkCalc345_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse5"))
        chkCalc346_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse6"))
        ' In each peril block only inclusions 5 and 6 carry their own sum; the other inclusions
        ' are flags alone.
        bsCalc345_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse5BS")))
        bsCalc346_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BesEinschluesse6BS")))
        perCalc_SN_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/Beitragsabsenkung")))
        perCalc_RiZ_F.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/Risikozuschlag")))
        ' The terror re-inclusion sum is read under the Feuer node, while the terror clause flag
        ' comes later from its own node.
        bsTerrorWE.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Feuer/BSWiedereinschlussTerror")))

        ' Einbruchdiebstahl is checked again whatever the document says, since no Ausgewaehlt node
        ' is read for it, and its handler is rerun for the same reason as at the start.
        chkCalc_ED.Checked = True
        chkCalc_ED_CheckedChanged(chkCalc_ED, Nothing)
        bsCalc_ABS_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BSindividuell")))
        perCalc_Nachlass_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BSNachlass")))
        perCalc_Zuschlag_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BSZuschlag")))
        ' Combo values receive the raw text without conversion, so no CDec error can arise on
        ' these lines.
        cmbCalc_BTR_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Bruchteilrabatt"))
        chkCalc_Rabatt1_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme1"))
        chkCalc_Rabatt2_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme2"))
        chkCalc_Rabatt3_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme3"))
        chkCalc_Rabatt4_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme4"))
        chkCalc_Rabatt5_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme5"))
        chkCalc_Rabatt6_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Sicherungsmassnahme6"))
        ' Only the sixth security measure has a rate of its own; the other five are flags.
        perCalc_Rabatt6_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/RabattsatzSicherungsmassnahme6")))

        ' Einbruchdiebstahl takes surcharge rates 2, 3 and 6 and inclusions 1, 5 and 6.
        perCalc_Zuschlag2_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesGefahrenZuschlagssatz2")))
        perCalc_Zuschlag3_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesGefahrenZuschlagssatz3")))
        perCalc_Zuschlag6_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesGefahrenZuschlagssatz6")))

        chkCalc341_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesEinschluesse1"))
        chkCalc345_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesEinschluesse5"))
        chkCalc346_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesEinschluesse6"))
        bsCalc345_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesEinschluesse5BS")))
        bsCalc346_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/BesEinschluesse6BS")))
        cmbCalcSB_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Selbstbehalt"))
        perCalc_SN_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Beitragsabsenkung")))
        perCalc_RiZ_ED.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Einbruchdiebstahl/Risikozuschlag")))

        ' Leitungswasser is the only peril block that reads all six inclusions.
        chkCalc_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/Ausgewaehlt"))
        bsCalc_ABS_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BSindividuell")))
        perCalc_Nachlass_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BSNachlass")))
        perCalc_Zuschlag_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BSZuschlag")))
        cmbCalc_BTR_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/Bruchteilrabatt"))

        perCalc_Zuschlag2_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesGefahrenZuschlagssatz2")))
        perCalc_Zuschlag3_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesGefahrenZuschlagssatz3")))
        perCalc_Zuschlag6_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesGefahrenZuschlagssatz6")))

        chkCalc341_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse1"))
        chkCalc342_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse2"))
        chkCalc343_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse3"))
        chkCalc344_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse4"))
        chkCalc345_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse5"))
        chkCalc346_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse6"))
        bsCalc345_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse5BS")))
        bsCalc346_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/BesEinschluesse6BS")))
        cmbCalcSB_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/Selbstbehalt"))
        perCalc_SN_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/Beitragsabsenkung")))
        perCalc_RiZ_LW.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Leitungswasser/Risikozuschlag")))

        ' Sturm carries the Elementar option, which also feeds the derived BU Elementar flag
        ' further down.
        chkCalc_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Ausgewaehlt"))
        bsCalc_ABS_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BSindividuell")))
        perCalc_Nachlass_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BSNachlass")))
        perCalc_Zuschlag_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BSZuschlag")))
        cmbCalc_BTR_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Bruchteilrabatt"))
        chkCalc_Opt3_Elementar.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Elementar"))

        perCalc_Zuschlag2_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesGefahrenZuschlagssatz2")))
        perCalc_Zuschlag3_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesGefahrenZuschlagssatz3")))
        perCalc_Zuschlag6_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesGefahrenZuschlagssatz6")))

        chkCalc341_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse1"))
        chkCalc342_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse2"))
        chkCalc345_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse5"))
        chkCalc346_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse6"))
        bsCalc345_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse5BS")))
        bsCalc346_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/BesEinschluesse6BS")))
        cmbCalcSB_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Selbstbehalt"))
        perCalc_SN_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Beitragsabsenkung")))
        perCalc_RiZ_ST.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Sturm/Risikozuschlag")))

        If bVersion2050 Then
            ' For 2050 documents, BU text 0 maps to index 1 and text 1 maps to index 2; anything
            ' else, empty text included, selects index 0.
            Select Case GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/BU"))
                Case "0"
                    optBetriebsunterbrechung.SelectedIndex = 1
                Case "1"
                    optBetriebsunterbrechung.SelectedIndex = 2
                Case Else
                    optBetriebsunterbrechung.SelectedIndex = 0
            End Select
        Else
            ' Older documents store the selected index itself.
            optBetriebsunterbrechung.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/BU"))
        End If
        ' The stored BU sum is a base amount; curBUVSU below is derived from it and the Haftzeit.
        curBU_VSU.DecimalValue = CDec(GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/VSU")))
        cmbBUHaftzeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/Haftzeit"))
        ' KleinBU overrides the loaded Haftzeit with the first entry, which also fixes the factor
        ' below at 1.
        If KleinBU Then
            cmbBUHaftzeit.SelectedIndex = 0
        End If
        ' The factor depends on the Haftzeit index: 0 gives 1, 1 or 2 give 2, 3 or 4 give 3, and
        ' any other index, including -1 for no selection, falls back to 1. For example, a base of
        ' 50,000 with index 3 yields 150,000.
        Select Case cmbBUHaftzeit.SelectedIndex
            Case 0
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
            Case 1, 2
                curBUVSU.DecimalValue = 2 * curBU_VSU.DecimalValue
            Case 3, 4
                curBUVSU.DecimalValue = 3 * curBU_VSU.DecimalValue
            Case Else
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
        End Select

        ' Each peril's BU inclusion flag is read on its own, regardless of whether that peril is
        ' selected.
        chkGG_BU_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/FE"))
        chkGG_BU_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/ED"))
        chkGG_BU_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/LW"))
        chkGG_BU_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebsunterbrechung/ST"))

        ' Not stored in the document: this flag is set only when Sturm, the Sturm BU cover and the
        ' Elementar option are all checked.
        chkGG_BU_Elementar.Checked = chkCalc_ST.Checked And chkGG_BU_ST.Checked And chkCalc_Opt3_Elementar.Checked

        ' Here a nonzero option checks the box in both formats, the reverse of the 2050 clause
        ' lines above, where 0 checks.
        chkVSeKlauselTerror.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Terror")) <> 0

        ' These two lines read the node directly instead of through GetNodeText. When the node is
        ' absent, reading InnerText raises an error, the handler skips the line, and the previous
        ' selection stays.
        optBetriebInnerhalb.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Geschäftsversicherung/FeuerBetriebImGebauede").InnerText)
        optBetriebUmgebung.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Geschäftsversicherung/FeuerBetriebInNaehe").InnerText)

        ' Both lists are loaded before FeuergefährlicheBetriebe runs, so it sees the businesses
        ' inside the building and nearby together.
        LoadXMLBetriebeImGebäude(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebe_im_Gebaeude")
        LoadXMLBetriebeInUmgebung(oXMLDoc, "/RENTADOR/Antrag/Geschäftsversicherung/Betriebe_in_Umgebung")

        FeuergefährlicheBetriebe()

        ' Called while IsLoading is still set, after every rate and selection has been loaded.
        ReloadTarifBS()

        '-------------------------------------------------------------------------------------- 
        IsLoading = False
        ' Layout resumes only once loading is complete; the steps below then run on the filled
        ' controls with IsLoading cleared.
        Me.ResumeLayout()

        ' The validating handler is invoked directly with no sender and a new CancelEventArgs. Its
        ' Cancel result is not checked, so the call is made only for what the handler does.
        curCalc_GG_VSU1_Validating(Nothing, New CancelEventArgs)
        ' The five enable routines each run once, after validation and before DoCalc.
        enable_optVSeSummarisch()
        enable_optVSeKlausel1()
        enable_optVSeKlausel2()
        enable_optVSeKlausel3()
        enable_optVSeKlauselTerror()

        ' A single recalculation at the very end, once every value and enable state is in place.
        DoCalc()

        ' Keeps normal completion from falling through into the error handler.
        Exit Sub
L0:
        ' Debug.Print writes only in debug builds, so in a release build failing fields are
        ' skipped without any output.
        Debug.Print(Err.Description)
        ' Continues at the statement after the failing one, so loading goes on with the next
        ' field.
        Resume Next
    End Sub
End Class
