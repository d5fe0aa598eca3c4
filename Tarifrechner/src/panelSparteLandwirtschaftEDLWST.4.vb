' Serialises the state of the panel's input controls into an XML-like string for saving.
' GetSaveXML appends one element after another to a single string. The order is general flags,
' tariff values from TarifierungFE, the object list from GetListeObjekte, then one wrapped group
' per section (special hazards, VSU special inclusions, Einbruchdiebstahl, Leitungswasser, Sturm,
' Betriebsunterbrechung), and finally an EDLWST root around everything. Most control values go
' through ExportValue, whose output is concatenated as is, so the order of appends is the order of
' elements in the result. Each group is built in its own Try block, so a failure in one group
' leaves only that group out.
Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl

    Public Function GetSaveXML() As String

        ' Accumulator for the whole result; it starts empty and every step below only appends to
        ' it until the final wrap.
        Dim l_StrReturn As String = ""
        'Elementargefahren
        l_StrReturn &= ExportValue("Elementargefahren", chkCalc_Opt3_Elementar)

        '-----------------------------------------------------------------------------
        l_StrReturn &= ExportValue("InGebäuden", optBetriebInnerhalb)
        '-----------------------------------------------------------------------------

        l_StrReturn &= String.Format("<{0}>{1}</{0}>", "Dauernachlass", TarifierungFE.Dauernachlass)
        l_StrReturn &= String.Format("<{0}>{1}</{0}>", "Zahlweise", TarifierungFE.ZahlweiseIntervall)
        l_StrReturn &= String.Format("<{0}>{1}</{0}>", "Ratenzuschlag", TarifierungFE.Ratenzuschlag)
        ' This form is equivalent to appending with &=, because placeholder 0 carries the text
        ' built so far. The five flags here are fixed arguments to ParseAttributeValue (True only
        ' for SummarischeVersicherung) and are not read from any control.
        l_StrReturn = String.Format("{0}<{1}>{2}</{1}>", l_StrReturn, "Stichtagsversicherung", ParseAttributeValue(False))
        l_StrReturn = String.Format("{0}<{1}>{2}</{1}>", l_StrReturn, "SummarischeVersicherung", ParseAttributeValue(True))
        l_StrReturn = String.Format("{0}<{1}>{2}</{1}>", l_StrReturn, "Wertzuschlag", ParseAttributeValue(False))
        l_StrReturn = String.Format("{0}<{1}>{2}</{1}>", l_StrReturn, "Bruchteilversicherung", ParseAttributeValue(False))
        l_StrReturn = String.Format("{0}<{1}>{2}</{1}>", l_StrReturn, "Terror", ParseAttributeValue(False))

        'Objekte
        Try
            Dim l_StrObjekt As String = ""
            ' Placeholders are swapped relative to the lines above, so {1} is the tag name and a
            ' list text L becomes <Objekte>L</Objekte>. Only this group is followed by a line
            ' break.
            l_StrObjekt &= String.Format("<{1}>{0}</{1}>", GetListeObjekte(), "Objekte") & vbNewLine
            l_StrReturn &= l_StrObjekt
        Catch ex As Exception

        End Try

        '-----------------------------------------------------------------------------
        'Besondere Gefahren
        Try
            Dim l_StrBesondereGefahren As String = ""
            ' Only hazards 2, 3 and 6 are exported here, and the same numbers recur as
            ' BesGefahrenZuschlagssatz2/3/6 in each peril group below.
            l_StrBesondereGefahren &= ExportValue("BesGefahren2", chkCalcGefahren_Zuschlag2)
            l_StrBesondereGefahren &= ExportValue("BesGefahren3", chkCalcGefahren_Zuschlag3)
            l_StrBesondereGefahren &= ExportValue("BesGefahren6", chkCalcGefahren_Zuschlag6)
            ' If any ExportValue call above throws, the catch skips this wrap and append, so no
            ' BesondereGefahren element appears at all.
            l_StrBesondereGefahren = String.Format("<{1}>{0}</{1}>", l_StrBesondereGefahren, "BesondereGefahren")
            l_StrReturn &= l_StrBesondereGefahren

        Catch ex As Exception

        End Try

        '-----------------------------------------------------------------------------
        'VSU BesondereEinschlüsse
        Try
            Dim l_StrVSU_BesondereEinschluesse As String = ""
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse1VSU", curCalc341_VSU)
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse2VSU", curCalc342_VSU)
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse3VSU", curCalc343_VSU)
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse4VSU", curCalc344_VSU)
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse5VSU", curCalc345_VSU)
            l_StrVSU_BesondereEinschluesse &= ExportValue("BesEinschluesse6VSU", curCalc346_VSU)

            ' Groups the six VSU amounts 341 to 346 under one element; the peril groups below
            ' refer to the same numbers through their chkCalc34x checkboxes.
            l_StrVSU_BesondereEinschluesse = String.Format("<{1}>{0}</{1}>", l_StrVSU_BesondereEinschluesse, "VSUBesondereEinschluesse")
            l_StrReturn &= l_StrVSU_BesondereEinschluesse

        Catch ex As Exception

        End Try


        'Einbruch/Diebstahl
        Try
            Dim l_StrEinbruchDiebstahl As String = ""
            ' The Ausgewaehlt element is always written, even when the peril is not chosen, so
            ' with Hat_ED False the group reduces to
            ' <Einbruchdiebstahl><Ausgewaehlt>False</Ausgewaehlt></Einbruchdiebstahl>.
            l_StrEinbruchDiebstahl &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", Hat_ED)
            If Hat_ED Then
                ' Detail elements are written only while Hat_ED is true, so their presence in the
                ' output follows the flag.
                l_StrEinbruchDiebstahl &= ExportValue("BSindividuell", bsCalc_ABS_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BSNachlass", perCalc_Nachlass_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BSZuschlag", perCalc_Zuschlag_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Bruchteilrabatt", cmbCalc_BTR_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme1", chkCalc_Rabatt1_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme2", chkCalc_Rabatt2_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme3", chkCalc_Rabatt3_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme4", chkCalc_Rabatt4_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme5", chkCalc_Rabatt5_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Sicherungsmassnahme6", chkCalc_Rabatt6_ED)
                ' Security measure 6 is the only one that has its own rate element besides its
                ' checkbox.
                l_StrEinbruchDiebstahl &= ExportValue("RabattsatzSicherungsmassnahme6", perCalc_Rabatt6_ED)

                l_StrEinbruchDiebstahl &= ExportValue("BesGefahrenZuschlagssatz2", perCalc_Zuschlag2_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BesGefahrenZuschlagssatz3", perCalc_Zuschlag3_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BesGefahrenZuschlagssatz6", perCalc_Zuschlag6_ED)

                ' For Einbruchdiebstahl only inclusions 1, 5 and 6 are written; inclusions 2 to 4
                ' appear in the Leitungswasser group.
                l_StrEinbruchDiebstahl &= ExportValue("BesEinschluesse1", chkCalc341_ED)

                l_StrEinbruchDiebstahl &= ExportValue("BesEinschluesse5", chkCalc345_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BesEinschluesse6", chkCalc346_ED)

                ' Inclusions 5 and 6 carry an extra sum value (BS suffix) besides their checkbox,
                ' in all three peril groups.
                l_StrEinbruchDiebstahl &= ExportValue("BesEinschluesse5BS", bsCalc345_ED)
                l_StrEinbruchDiebstahl &= ExportValue("BesEinschluesse6BS", bsCalc346_ED)

                ' Selbstbehalt, Beitragsabsenkung and Risikozuschlag close each peril group in the
                ' same order.
                l_StrEinbruchDiebstahl &= ExportValue("Selbstbehalt", cmbCalcSB_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Beitragsabsenkung", perCalc_SN_ED)
                l_StrEinbruchDiebstahl &= ExportValue("Risikozuschlag", perCalc_RiZ_ED)
            End If
            l_StrEinbruchDiebstahl = String.Format("<{1}>{0}</{1}>", l_StrEinbruchDiebstahl, "Einbruchdiebstahl")
            l_StrReturn &= l_StrEinbruchDiebstahl
        Catch ex As Exception

        End Try


        'Leitungswasser
        Try
            Dim l_StrLeitungswasser As String = ""
            ' This group follows the Einbruchdiebstahl pattern: the flag is always written and the
            ' details only when Hat_LW is true. Unlike that group, it has no security-measure
            ' elements and writes all six inclusions.
            l_StrLeitungswasser &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", Hat_LW)
            If Hat_LW Then
                l_StrLeitungswasser &= ExportValue("BSindividuell", bsCalc_ABS_LW)
                l_StrLeitungswasser &= ExportValue("BSNachlass", perCalc_Nachlass_LW)
                l_StrLeitungswasser &= ExportValue("BSZuschlag", perCalc_Zuschlag_LW)
                l_StrLeitungswasser &= ExportValue("Bruchteilrabatt", cmbCalc_BTR_LW)

                l_StrLeitungswasser &= ExportValue("BesGefahrenZuschlagssatz2", perCalc_Zuschlag2_LW)
                l_StrLeitungswasser &= ExportValue("BesGefahrenZuschlagssatz3", perCalc_Zuschlag3_LW)
                l_StrLeitungswasser &= ExportValue("BesGefahrenZuschlagssatz6", perCalc_Zuschlag6_LW)

                l_StrLeitungswasser &= ExportValue("BesEinschluesse1", chkCalc341_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse2", chkCalc342_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse3", chkCalc343_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse4", chkCalc344_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse5", chkCalc345_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse6", chkCalc346_LW)

                l_StrLeitungswasser &= ExportValue("BesEinschluesse5BS", bsCalc345_LW)
                l_StrLeitungswasser &= ExportValue("BesEinschluesse6BS", bsCalc346_LW)

                l_StrLeitungswasser &= ExportValue("Selbstbehalt", cmbCalcSB_LW)
                l_StrLeitungswasser &= ExportValue("Beitragsabsenkung", perCalc_SN_LW)
                l_StrLeitungswasser &= ExportValue("Risikozuschlag", perCalc_RiZ_LW)
            End If
            l_StrLeitungswasser = String.Format("<{1}>{0}</{1}>", l_StrLeitungswasser, "Leitungswasser")
            l_StrReturn &= l_StrLeitungswasser
        Catch ex As Exception

        End Try


        'Sturm
        Try
            Dim l_StrSturm As String = ""
            l_StrSturm &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", Hat_ST)
            If Hat_ST Then
                l_StrSturm &= ExportValue("BSindividuell", bsCalc_ABS_ST)
                l_StrSturm &= ExportValue("BSNachlass", perCalc_Nachlass_ST)
                l_StrSturm &= ExportValue("BSZuschlag", perCalc_Zuschlag_ST)
                l_StrSturm &= ExportValue("Bruchteilrabatt", cmbCalc_BTR_ST)
                ' The Elementar checkbox, already exported at the top as Elementargefahren, is
                ' written again here, but only when Hat_ST is true.
                l_StrSturm &= ExportValue("Elementar", chkCalc_Opt3_Elementar)
                l_StrSturm &= ExportValue("BesGefahrenZuschlagssatz2", perCalc_Zuschlag2_ST)
                l_StrSturm &= ExportValue("BesGefahrenZuschlagssatz3", perCalc_Zuschlag3_ST)
                l_StrSturm &= ExportValue("BesGefahrenZuschlagssatz6", perCalc_Zuschlag6_ST)

                ' Sturm exports inclusions 1, 2, 5 and 6.
                l_StrSturm &= ExportValue("BesEinschluesse1", chkCalc341_ST)
                l_StrSturm &= ExportValue("BesEinschluesse2", chkCalc342_ST)
                l_StrSturm &= ExportValue("BesEinschluesse5", chkCalc345_ST)
                l_StrSturm &= ExportValue("BesEinschluesse6", chkCalc346_ST)

                l_StrSturm &= ExportValue("BesEinschluesse5BS", bsCalc345_ST)
                l_StrSturm &= ExportValue("BesEinschluesse6BS", bsCalc346_ST)

                l_StrSturm &= ExportValue("Selbstbehalt", cmbCalcSB_ST)
                l_StrSturm &= ExportValue("Beitragsabsenkung", perCalc_SN_ST)
                l_StrSturm &= ExportValue("Risikozuschlag", perCalc_RiZ_ST)
            End If
            l_StrSturm = String.Format("<{1}>{0}</{1}>", l_StrSturm, "Sturm")
            l_StrReturn &= l_StrSturm
        Catch ex As Exception

        End Try

        'Betriebsunterbrechung
        Try
            Dim l_StrBU As String = ""
            ' Betriebsunterbrechung has no selection guard, so all its values are written whatever
            ' optBetriebsunterbrechung holds.
            l_StrBU &= ExportValue("BU", optBetriebsunterbrechung)
            l_StrBU &= ExportValue("VSU", curBU_VSU)
            l_StrBU &= ExportValue("Haftzeit", cmbBUHaftzeit)
            ' ED, LW, ST and Elementar here come from this group's own checkboxes, not from the
            ' Hat_ flags of the peril groups.
            l_StrBU &= ExportValue("ED", chkGG_BU_ED)
            l_StrBU &= ExportValue("LW", chkGG_BU_LW)
            l_StrBU &= ExportValue("ST", chkGG_BU_ST)

            l_StrBU &= ExportValue("Elementar", chkGG_BU_Elementar)


            l_StrBU = String.Format("<{1}>{0}</{1}>", l_StrBU, "Betriebsunterbrechung")
            l_StrReturn &= l_StrBU
        Catch ex As Exception

        End Try

        ' Wraps everything in a single EDLWST element, so the returned text has one root, with the
        ' pieces appended above side by side inside it.
        l_StrReturn = String.Format("<{1}>{0}</{1}>", l_StrReturn, "EDLWST")
        Return l_StrReturn
    End Function

End Class
