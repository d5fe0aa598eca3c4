' Copies a saved commercial property calculation from an XML document into the panel's controls,
' one control per XPath. The node text goes through GetXMLValue, GetXMLBooleanValue or
' GetXMLOptionValue depending on the control type. IsLoading is held True while the controls are
' filled, and the ED change handler is called directly at two points so that the base-rate state
' depends on the saved ED flag. A second sum insured for business interruption is derived from the
' loaded liability period. Once loading ends, validation, the enable routines and DoCalc rebuild
' the dependent state and the premium. A runtime error on any line is printed and the load carries
' on with the next statement.
Imports System.Xml

Partial Public Class panelSparteGewerbe
    Inherits UserControl

    ''' <summary>
    ''' Restores the commercial property quote from the older file layout into the panel, then
    ''' recalculates the premium. Every value sits under /RENTADOR/Antrag/pgKalkulation, and each
    ''' control is read from the node that carries its own name.
    ''' </summary>
    Public Sub LoadFromXML_v131(ByRef oXMLDoc As XmlDocument)
        ' With Resume Next in the handler below, a failing statement is skipped rather than ending
        ' the load. The affected control keeps whatever value it had before, and the remaining
        ' lines, including resetting IsLoading and recalculating, still run.
        On Error GoTo Fehler

        ' Zugriff auf Event-Subs unterbinden
        IsLoading = True


        ' Only this flag comes from grpCalc_Sparten directly under pgKalkulation. Every other path
        ' in the method goes through pgKalkGG.
        SparteAusgewaehlt = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_GG"))
        ' These four sum-insured fields are what curCalc_GG_VSU1_Validating and DoCalc work on
        ' once loading is finished.
        curCalc_GG_VSU1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/curCalc_GG_VSU1"))
        curCalc_GG_VSU2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/curCalc_GG_VSU2"))
        curCalc_GG_VSU3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/curCalc_GG_VSU3"))
        curCalc_GG_VSU4.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/curCalc_GG_VSU4"))
        ' The nodes for these checkboxes carry an "opt" prefix and are read with
        ' GetXMLOptionValue, so the node name differs from the control name here. The Terror
        ' clause near the end follows the same pattern.
        chkVSeKlausel1.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/optVSeKlausel1"))
        chkVSeSummarisch.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/optVSeSummarisch"))
        chkVSeKlausel2.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/optVSeKlausel2"))
        chkVSeKlausel3.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/optVSeKlausel3"))

        ' Six hazard surcharge flags are read as plain booleans. Their percentage fields are
        ' loaded per peril further down.
        chkCalcGefahren_Zuschlag1.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag1"))
        chkCalcGefahren_Zuschlag2.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag2"))
        chkCalcGefahren_Zuschlag3.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag3"))
        chkCalcGefahren_Zuschlag4.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag4"))
        chkCalcGefahren_Zuschlag5.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag5"))
        chkCalcGefahren_Zuschlag6.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/chkCalcGefahren_Zuschlag6"))

        ' Sums for the special inclusions 341 to 346 come from one group. The per-peril flags and
        ' base rates for the same numbers follow in each peril's block.
        curCalc341_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc341_VSU"))
        curCalc342_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc342_VSU"))
        curCalc343_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc343_VSU"))
        curCalc344_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc344_VSU"))
        curCalc345_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc345_VSU"))
        curCalc346_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/curCalc346_VSU"))

        ' GG
        chkCalc_F.Checked = False
        ' The four peril flags are first put into a fixed state with only ED checked. The ED
        ' handler then runs on that state, so the Feuer values below are loaded with the same
        ' preconditions every time, whatever the controls held before.
        chkCalc_ED.Checked = True
        ' Abweichender Grundbeitragssatz laden ändert sich dadurch
        chkCalc_ED_CheckedChanged(chkCalc_ED, Nothing)
        ' LW and ST are cleared here only for the intermediate steps. Both are set again from the
        ' file in their own blocks further down.
        chkCalc_LW.Checked = False
        chkCalc_ST.Checked = False
        ' Feuer
        chkCalc_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcGrundbeitragssatz/chkCalc_F"))
        ' The deviating base rate for F, together with its discount and surcharge, is loaded right
        ' after the F flag and before any ED value.
        bsCalc_ABS_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/bsCalc_ABS_F"))
        perCalc_Nachlass_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Nachlass_F"))
        perCalc_Zuschlag_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Zuschlag_F"))

        ' Feuer und Feuerbetriebsunterbrechung
        chkCalc_Opt1_Unruhen.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZusaetzlicheGefahren/chkCalc_Opt1_Unruhen"))
        ' Only the first two optional hazards are read here. chkCalc_Opt3_Elementar is not loaded
        ' by this method, yet it is used further down.
        chkCalc_Opt2_Fahrzeuganprall.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZusaetzlicheGefahren/chkCalc_Opt2_Fahrzeuganprall"))
        ' Feuer has surcharge percentages 2, 3, 5 and 6. ED, LW and ST have only 2, 3 and 6.
        perCalc_Zuschlag2_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag2_F"))
        perCalc_Zuschlag3_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag3_F"))
        perCalc_Zuschlag5_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag5_F"))
        perCalc_Zuschlag6_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag6_F"))

        ' [2546]
        chkCalc341_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc341_F"))
        ' For Feuer, flags exist for inclusions 341, 342, 345 and 346, while base rates exist only
        ' for 345 and 346.
        chkCalc342_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc342_F"))
        chkCalc345_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc345_F"))
        chkCalc346_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc346_F"))

        ' Base rates for inclusions 345 and 346 under Feuer.
        bsCalc345_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc345_F"))
        bsCalc346_F.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc346_F"))

        ' Nachlässe
        bsTerrorWE.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcNachlässe/bsTerrorWE"))

        ' ED
        chkCalc_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcGrundbeitragssatz/chkCalc_ED"))

        ' Abweichender Grundbeitragssatz laden ändert sich dadurch
        chkCalc_ED_CheckedChanged(chkCalc_ED, Nothing)

        ' The ED base-rate fields are written only after the handler has run a second time with
        ' the saved ED flag. This way the handler cannot overwrite the stored values, and they
        ' match the restored state.
        bsCalc_ABS_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/bsCalc_ABS_ED"))
        perCalc_Nachlass_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Nachlass_ED"))
        perCalc_Zuschlag_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Zuschlag_ED"))

        ' The fractional discount selection for ED is set through EditValue from the raw value, in
        ' the same way as the deductible combos.
        cmbCalc_BTR_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpGG_Bruchteilrabatt/cmbCalc_BTR_ED"))
        ' Six security-measure discount flags for ED. Only the sixth has a percentage field,
        ' loaded below.
        chkCalc_Rabatt1_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt1_ED"))
        chkCalc_Rabatt2_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt2_ED"))
        chkCalc_Rabatt3_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt3_ED"))
        chkCalc_Rabatt4_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt4_ED"))
        chkCalc_Rabatt5_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt5_ED"))
        chkCalc_Rabatt6_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/chkCalc_Rabatt6_ED"))

        ' Percentage that belongs to discount flag 6.
        perCalc_Rabatt6_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcRabatte_Sicherungsmassnahmen/perCalc_Rabatt6_ED"))

        ' ED surcharge percentages 2, 3 and 6.
        perCalc_Zuschlag2_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag2_ED"))
        perCalc_Zuschlag3_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag3_ED"))
        perCalc_Zuschlag6_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag6_ED"))


        ' [2546]



        chkCalc341_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc341_ED"))
        ' ED has special inclusion flags 341, 345 and 346, and base rates for 345 and 346.
        chkCalc345_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc345_ED"))
        chkCalc346_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc346_ED"))

        bsCalc345_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc345_ED"))
        bsCalc346_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc346_ED"))

        ' Deductible variant for ED, which LW and ST repeat for their own perils.
        cmbCalcSB_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcSBVarianten/cmbCalcSB_ED"))

        ' LW
        chkCalc_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcGrundbeitragssatz/chkCalc_LW"))
        ' LW block, in the same order as ED: deviating base rate, discount, surcharge, then
        ' fractional discount.
        bsCalc_ABS_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/bsCalc_ABS_LW"))
        perCalc_Nachlass_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Nachlass_LW"))
        perCalc_Zuschlag_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Zuschlag_LW"))
        cmbCalc_BTR_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpGG_Bruchteilrabatt/cmbCalc_BTR_LW"))

        ' LW surcharge percentages 2, 3 and 6.
        perCalc_Zuschlag2_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag2_LW"))
        perCalc_Zuschlag3_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag3_LW"))
        perCalc_Zuschlag6_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag6_LW"))

        ' LW is the only peril with flags for all six inclusions 341 to 346.
        chkCalc341_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc341_LW"))
        chkCalc342_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc342_LW"))
        chkCalc343_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc343_LW"))
        chkCalc344_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc344_LW"))
        chkCalc345_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc345_LW"))
        chkCalc346_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc346_LW"))

        ' LW base rates for 345 and 346.
        bsCalc345_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc345_LW"))
        bsCalc346_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc346_LW"))

        ' Deductible variant for LW.
        cmbCalcSB_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcSBVarianten/cmbCalcSB_LW"))

        ' ST
        chkCalc_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcGrundbeitragssatz/chkCalc_ST"))
        ' ST block, laid out like the LW block.
        bsCalc_ABS_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/bsCalc_ABS_ST"))
        perCalc_Nachlass_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Nachlass_ST"))
        perCalc_Zuschlag_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcAbweichenderGrundbeitragssatz/perCalc_Zuschlag_ST"))

        ' Fractional discount selection for ST.
        cmbCalc_BTR_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpGG_Bruchteilrabatt/cmbCalc_BTR_ST"))

        ' ST surcharge percentages 2, 3 and 6.
        perCalc_Zuschlag2_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag2_ST"))
        perCalc_Zuschlag3_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag3_ST"))
        perCalc_Zuschlag6_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcZuschlagGefahren/perCalc_Zuschlag6_ST"))

        ' ST inclusion flags 341, 342, 345 and 346.
        chkCalc341_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc341_ST"))
        chkCalc342_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc342_ST"))
        chkCalc345_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc345_ST"))
        chkCalc346_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/chkCalc346_ST"))

        ' ST base rates for 345 and 346.
        bsCalc345_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc345_ST"))
        bsCalc346_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBesondereEinschlüsse/bsCalc346_ST"))

        ' Deductible variant for ST.
        cmbCalcSB_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcSBVarianten/cmbCalcSB_ST"))

        ' The stored number is shifted by one before it becomes the radio index. A stored 0
        ' selects index 1 and a stored 2 selects index 3, so index 0 is reached only from a stored
        ' -1.
        optBetriebsunterbrechung.SelectedIndex = 1 + GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/cmbBetriebsunterbrechung"))
        ' Sum insured for business interruption as entered. curBUVSU is derived from it below.
        curBU_VSU.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/curBU_VSU"))
        ' Liability period selection, which decides the multiplier below.
        cmbBUHaftzeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/cmbBUHaftzeit"))

        ' BU Haftzeit [3105]
        If KleinBU Then cmbBUHaftzeit.SelectedIndex = 0
        ' When KleinBU is set, the index is forced to 0 just before this, so the multiplier is 1.
        ' With 100000 entered, index 0 gives 100000, index 1 or 2 gives 200000, and index 3 or 4
        ' gives 300000. Any other index, including -1 for no selection, also gives 100000.
        Select Case cmbBUHaftzeit.SelectedIndex
            Case 0
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
            Case 1 To 2  ' 6 oder 9 Monat
                curBUVSU.DecimalValue = 2 * curBU_VSU.DecimalValue
            Case 3 To 4 ' 12 oder 18 Monat
                curBUVSU.DecimalValue = 3 * curBU_VSU.DecimalValue
            Case Else
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
        End Select

        ' Business-interruption flags for each of the four perils.
        chkGG_BU_F.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/chkGG_BU_F"))
        chkGG_BU_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/chkGG_BU_ED"))
        chkGG_BU_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/chkGG_BU_LW"))
        chkGG_BU_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcBetriebsunterbrechung/chkGG_BU_ST"))

        ' Not read from the file but derived. It is True only when the ST peril, ST business
        ' interruption and the elementar option are all checked. The elementar option's current
        ' state is used, since this method never sets it.
        chkGG_BU_Elementar.Checked = (chkCalc_ST.Checked And chkGG_BU_ST.Checked And chkCalc_Opt3_Elementar.Checked)

        ' Terror
        chkVSeKlauselTerror.Checked = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/pgKalkGG/grpCalcVSU/optVSeKlauselTerror"))


        ' Zulassen von Eingaben

        IsLoading = False

        ' Handlers were held back while loading, so their effects are rebuilt here with IsLoading
        ' False. The validation handler runs first with no sender or event arguments, followed by
        ' the five enable routines for the clause options.
        curCalc_GG_VSU1_Validating(Nothing, Nothing)
        ' The enable routines for the summary and the clause options come after validation, so
        ' they work from the validated sums.
        enable_optVSeSummarisch()
        enable_optVSeKlausel1()
        enable_optVSeKlausel2()
        enable_optVSeKlausel3()
        enable_optVSeKlauselTerror()

        ' Berechnen für diese Sparte [4306]
        DoCalc()
        ' Ends the normal path here so that it does not run into the error handler below.
        Exit Sub
Fehler:
        ' Err.Description goes only to debug output, and Debug.Print calls are compiled only into
        ' debug builds. Resume Next then continues after the failing statement, so no error is
        ' passed on to the caller.
        Debug.Print(Err.Description)
        Resume Next
    End Sub

End Class
