' Serializes the business-insurance panel's current inputs into one XML fragment string, built by
' plain string concatenation. Contract data comes from TarifierungFE, and cross-contract sums and
' clause checkboxes come from the panel's controls. Then come blocks for special hazards,
' sum-insured inclusions, each of the four perils, business interruption and neighbouring
' businesses. Each of these blocks is built in a local string inside its own Try and appended only
' after it is complete, so a block that throws is dropped while the rest is still saved. Option
' Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off

Partial Public Class panelSparteGewerbe

    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Returns a fragment with the single root element Geschäftsversicherung and no XML
    ''' declaration. Elements appear in the order of the statements below, and tag names are
    ''' literals, so renaming one changes what any reader of the saved data must look for.
    ''' </summary>
    Public Function GetSaveXML() As String

        ' Starts empty and only grows. Every section below appends to it, and the root wrapper is
        ' added last.
        Dim s As String = ""



        '#Vertragsdaten
        s &= String.Format("<{0}>{1}</{0}>", "Dauernachlass", TarifierungFE.Dauernachlass)
        ' String.Format renders numbers with the current culture, so a decimal 2.5 may be written
        ' as 2,5 depending on regional settings.
        s &= String.Format("<{0}>{1}</{0}>", "Zahlweise", TarifierungFE.ZahlweiseIntervall)
        s &= String.Format("<{0}>{1}</{0}>", "Ratenzuschlag", TarifierungFE.Ratenzuschlag)

        '#Vertragsuebergreifendes

        s &= mdlCommonFunction.ExportValue("VSU_Betriebseinrichtung", Me.curCalc_GG_VSU1)
        ' Each ExportValue result is appended as-is, so the order of these calls is the order of
        ' the elements in the output.
        s &= mdlCommonFunction.ExportValue("VSU_Vorraete", Me.curCalc_GG_VSU2)
        s &= mdlCommonFunction.ExportValue("VSU_Vorsorge", Me.curCalc_GG_VSU3)
        s &= mdlCommonFunction.ExportValue("VSU_InEinerPosition", Me.curCalc_GG_VSU4)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_21", Me.curCalc_GG_VSU2_1)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_22", Me.curCalc_GG_VSU2_2)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_23", Me.curCalc_GG_VSU2_3)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_24", Me.curCalc_GG_VSU2_4)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_25", Me.curCalc_GG_VSU2_5)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_26", Me.curCalc_GG_VSU2_6)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_27", Me.curCalc_GG_VSU2_7)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_28", Me.curCalc_GG_VSU2_8)
        s &= mdlCommonFunction.ExportValue("VSU_Vorräte_29", Me.curCalc_GG_VSU2_9)
        ' The Behälter tags map to the generic numeric edits in reverse order: Behälter_21 reads
        ' GenNumericEdit8 and Behälter_27 reads GenNumericEdit2.
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_21", Me.GenNumericEdit8)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_22", Me.GenNumericEdit7)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_23", Me.GenNumericEdit6)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_24", Me.GenNumericEdit5)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_25", Me.GenNumericEdit4)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_26", Me.GenNumericEdit3)
        s &= mdlCommonFunction.ExportValue("VSU_Behälter_27", Me.GenNumericEdit2)



        ' These five lines append in the same way as &=, by formatting s back into itself. The tag
        ' names do not follow the control names: Klausel1 is Stichtagsversicherung, Klausel2 is
        ' Wertzuschlag, Klausel3 is Bruchteilversicherung.
        s = String.Format("{0}<{1}>{2}</{1}>", s, "Stichtagsversicherung", ParseAttributeValue(chkVSeKlausel1.Checked))
        s = String.Format("{0}<{1}>{2}</{1}>", s, "SummarischeVersicherung", ParseAttributeValue(chkVSeSummarisch.Checked))
        s = String.Format("{0}<{1}>{2}</{1}>", s, "Wertzuschlag", ParseAttributeValue(chkVSeKlausel2.Checked))
        s = String.Format("{0}<{1}>{2}</{1}>", s, "Bruchteilversicherung", ParseAttributeValue(chkVSeKlausel3.Checked))
        s = String.Format("{0}<{1}>{2}</{1}>", s, "Terror", ParseAttributeValue(chkVSeKlauselTerror.Checked))


        '#Besondere Gefahren
        Try

            ' Collects the six hazard surcharge checkboxes locally. If any ExportValue throws, s
            ' is never touched and the whole BesondereGefahren element is missing rather than
            ' half-written.
            Dim ths As String = ""
            ths &= mdlCommonFunction.ExportValue("BesGefahren1", chkCalcGefahren_Zuschlag1)
            ths &= mdlCommonFunction.ExportValue("BesGefahren2", chkCalcGefahren_Zuschlag2)
            ths &= mdlCommonFunction.ExportValue("BesGefahren3", chkCalcGefahren_Zuschlag3)
            ths &= mdlCommonFunction.ExportValue("BesGefahren4", chkCalcGefahren_Zuschlag4)
            ths &= mdlCommonFunction.ExportValue("BesGefahren5", chkCalcGefahren_Zuschlag5)
            ths &= mdlCommonFunction.ExportValue("BesGefahren6", chkCalcGefahren_Zuschlag6)

            ' The placeholders are swapped compared with the lines above: {1} is the tag name and
            ' {0} the collected content.
            ths = String.Format("<{1}>{0}</{1}>", ths, "BesondereGefahren")
            s &= ths

        Catch ex As Exception

        End Try

        '##VSU Besondere Einschlüsse
        Try
            Dim tvsu As String = ""
            ' Inclusions 1 to 6 read the sum-insured fields curCalc341_VSU through curCalc346_VSU
            ' in that order.
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse1VSU", Me.curCalc341_VSU)
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse2VSU", Me.curCalc342_VSU)
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse3VSU", Me.curCalc343_VSU)
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse4VSU", Me.curCalc344_VSU)
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse5VSU", Me.curCalc345_VSU)
            tvsu &= mdlCommonFunction.ExportValue("BesEinschluesse6VSU", Me.curCalc346_VSU)

            tvsu = String.Format("<{1}>{0}</{1}>", tvsu, "VSUBesondereEinschluesse")
            s &= tvsu
        Catch ex As Exception

        End Try

        '## Feuer
        Try
            Dim ths As String = ""
            ' Ausgewaehlt is written even when the product is inactive. A Boolean is formatted as
            ' True or False by String.Format.
            ths &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", TarifierungFE.ProduktAktiv)
            ' Details are written only for an active product. An inactive Feuer section therefore
            ' becomes <Feuer><Ausgewaehlt>False</Ausgewaehlt></Feuer>.
            If TarifierungFE.ProduktAktiv Then
                ths &= mdlCommonFunction.ExportValue("BSindividuell", bsCalc_ABS_F)
                ths &= mdlCommonFunction.ExportValue("BSNachlass", Me.perCalc_Nachlass_F)
                ths &= mdlCommonFunction.ExportValue("BSZuschlag", Me.perCalc_Zuschlag_F)
                ths &= mdlCommonFunction.ExportValue("InnereUnruhe", Me.chkCalc_Opt1_Unruhen)
                ths &= mdlCommonFunction.ExportValue("FahrzeugAnprall", Me.chkCalc_Opt2_Fahrzeuganprall)

                ' Feuer exports hazard surcharge rates 2, 3, 5 and 6. The other perils export only
                ' 2, 3 and 6.
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz2", Me.perCalc_Zuschlag2_F)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz3", Me.perCalc_Zuschlag3_F)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz5", Me.perCalc_Zuschlag5_F)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz6", Me.perCalc_Zuschlag6_F)

                ' The included inclusions differ per peril: Feuer writes 1, 2, 5 and 6,
                ' Einbruchdiebstahl 1, 5 and 6, Leitungswasser 1 to 6, and Sturm 1, 2, 5 and 6.
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse1", Me.chkCalc341_F)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse2", Me.chkCalc342_F)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5", Me.chkCalc345_F)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6", Me.chkCalc346_F)

                ' Only inclusions 5 and 6 carry a separate sum insured, exported alongside their
                ' checkboxes.
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5BS", Me.bsCalc345_F)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6BS", Me.bsCalc346_F)

                ths &= mdlCommonFunction.ExportValue("Beitragsabsenkung", Me.perCalc_SN_F)
                ths &= mdlCommonFunction.ExportValue("Risikozuschlag", Me.perCalc_RiZ_F)


                ' The terror reinclusion sum is exported only inside the Feuer block, not in the
                ' other peril sections.
                ths &= mdlCommonFunction.ExportValue("BSWiedereinschlussTerror", Me.bsTerrorWE)

            End If

            ths = String.Format("<{1}>{0}</{1}>", ths, "Feuer")
            s &= ths
        Catch ex As Exception

        End Try

        '## EInbruchdiebstahl
        Try
            Dim ths As String = ""
            ' Same pattern as Feuer: the active flag is always written, and the detail fields
            ' follow only when TarifierungED.ProduktAktiv is true.
            ths &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", TarifierungED.ProduktAktiv)
            If TarifierungED.ProduktAktiv Then
                ths &= mdlCommonFunction.ExportValue("BSindividuell", bsCalc_ABS_ED)
                ths &= mdlCommonFunction.ExportValue("BSNachlass", Me.perCalc_Nachlass_ED)
                ths &= mdlCommonFunction.ExportValue("BSZuschlag", Me.perCalc_Zuschlag_ED)
                ' Einbruchdiebstahl has six security-measure checkboxes, but only measure 6 also
                ' exports a rate field.
                ths &= mdlCommonFunction.ExportValue("Bruchteilrabatt", Me.cmbCalc_BTR_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme1", Me.chkCalc_Rabatt1_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme2", Me.chkCalc_Rabatt2_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme3", Me.chkCalc_Rabatt3_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme4", Me.chkCalc_Rabatt4_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme5", Me.chkCalc_Rabatt5_ED)
                ths &= mdlCommonFunction.ExportValue("Sicherungsmassnahme6", Me.chkCalc_Rabatt6_ED)
                ths &= mdlCommonFunction.ExportValue("RabattsatzSicherungsmassnahme6", Me.perCalc_Rabatt6_ED)

                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz2", Me.perCalc_Zuschlag2_ED)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz3", Me.perCalc_Zuschlag3_ED)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz6", Me.perCalc_Zuschlag6_ED)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse1", Me.chkCalc341_ED)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5", Me.chkCalc345_ED)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6", Me.chkCalc346_ED)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5BS", Me.bsCalc345_ED)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6BS", Me.bsCalc346_ED)

                ' Selbstbehalt is exported for Einbruchdiebstahl, Leitungswasser and Sturm but not
                ' for Feuer.
                ths &= mdlCommonFunction.ExportValue("Selbstbehalt", Me.cmbCalcSB_ED)
                ths &= mdlCommonFunction.ExportValue("Beitragsabsenkung", Me.perCalc_SN_ED)
                ths &= mdlCommonFunction.ExportValue("Risikozuschlag", Me.perCalc_RiZ_ED)

            End If

            ths = String.Format("<{1}>{0}</{1}>", ths, "Einbruchdiebstahl")
            s &= ths
        Catch ex As Exception

        End Try


        '## Leitungswasser
        Try
            Dim ths As String = ""
            ths &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", TarifierungLW.ProduktAktiv)
            ' Leitungswasser exports inclusions 1 to 6 as checkboxes, while still exporting sums
            ' only for 5 and 6.
            If TarifierungLW.ProduktAktiv Then
                ths &= mdlCommonFunction.ExportValue("BSindividuell", bsCalc_ABS_LW)
                ths &= mdlCommonFunction.ExportValue("BSNachlass", Me.perCalc_Nachlass_LW)
                ths &= mdlCommonFunction.ExportValue("BSZuschlag", Me.perCalc_Zuschlag_LW)
                ths &= mdlCommonFunction.ExportValue("Bruchteilrabatt", Me.cmbCalc_BTR_LW)


                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz2", Me.perCalc_Zuschlag2_LW)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz3", Me.perCalc_Zuschlag3_LW)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz6", Me.perCalc_Zuschlag6_LW)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse1", Me.chkCalc341_LW)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse2", Me.chkCalc342_LW)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse3", Me.chkCalc343_LW)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse4", Me.chkCalc344_LW)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5", Me.chkCalc345_LW)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6", Me.chkCalc346_LW)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5BS", Me.bsCalc345_LW)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6BS", Me.bsCalc346_LW)


                ths &= mdlCommonFunction.ExportValue("Selbstbehalt", Me.cmbCalcSB_LW)
                ths &= mdlCommonFunction.ExportValue("Beitragsabsenkung", Me.perCalc_SN_LW)
                ths &= mdlCommonFunction.ExportValue("Risikozuschlag", Me.perCalc_RiZ_LW)


            End If


            ths = String.Format("<{1}>{0}</{1}>", ths, "Leitungswasser")
            s &= ths
        Catch ex As Exception

        End Try

        '## Sturm
        Try
            Dim ths As String = ""
            ths &= String.Format("<{0}>{1}</{0}>", "Ausgewaehlt", TarifierungST.ProduktAktiv)
            If TarifierungST.ProduktAktiv Then
                ths &= mdlCommonFunction.ExportValue("BSindividuell", bsCalc_ABS_ST)
                ths &= mdlCommonFunction.ExportValue("BSNachlass", Me.perCalc_Nachlass_ST)
                ths &= mdlCommonFunction.ExportValue("BSZuschlag", Me.perCalc_Zuschlag_ST)
                ths &= mdlCommonFunction.ExportValue("Bruchteilrabatt", Me.cmbCalc_BTR_ST)
                ' The Elementar option is written only in the Sturm block.
                ths &= mdlCommonFunction.ExportValue("Elementar", Me.chkCalc_Opt3_Elementar)


                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz2", Me.perCalc_Zuschlag2_ST)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz3", Me.perCalc_Zuschlag3_ST)
                ths &= mdlCommonFunction.ExportValue("BesGefahrenZuschlagssatz6", Me.perCalc_Zuschlag6_ST)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse1", Me.chkCalc341_ST)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse2", Me.chkCalc342_ST)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5", Me.chkCalc345_ST)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6", Me.chkCalc346_ST)

                ths &= mdlCommonFunction.ExportValue("BesEinschluesse5BS", Me.bsCalc345_ST)
                ths &= mdlCommonFunction.ExportValue("BesEinschluesse6BS", Me.bsCalc346_ST)


                ths &= mdlCommonFunction.ExportValue("Selbstbehalt", Me.cmbCalcSB_ST)
                ths &= mdlCommonFunction.ExportValue("Beitragsabsenkung", Me.perCalc_SN_ST)
                ths &= mdlCommonFunction.ExportValue("Risikozuschlag", Me.perCalc_RiZ_ST)
            End If


            ths = String.Format("<{1}>{0}</{1}>", ths, "Sturm")
            s &= ths
        Catch ex As Exception

        End Try

        '## Betriebsunterbrechung
        Try
            Dim ths As String = ""
            ' Unlike the peril sections, this block has no active-flag check. All its fields are
            ' written whatever option is selected.
            ths &= mdlCommonFunction.ExportValue("BU", Me.optBetriebsunterbrechung)
            ths &= mdlCommonFunction.ExportValue("VSU", Me.curBU_VSU)
            ths &= mdlCommonFunction.ExportValue("Haftzeit", Me.cmbBUHaftzeit)
            ' One flag per peril (FE, ED, LW, ST) plus Elementar records which perils the
            ' business-interruption cover includes.
            ths &= mdlCommonFunction.ExportValue("FE", Me.chkGG_BU_F)
            ths &= mdlCommonFunction.ExportValue("ED", Me.chkGG_BU_ED)
            ths &= mdlCommonFunction.ExportValue("LW", Me.chkGG_BU_LW)
            ths &= mdlCommonFunction.ExportValue("ST", Me.chkGG_BU_ST)
            ths &= mdlCommonFunction.ExportValue("Elementar", Me.chkGG_BU_Elementar)


            ths = String.Format("<{1}>{0}</{1}>", ths, "Betriebsunterbrechung")
            s &= ths
        Catch ex As Exception

        End Try

        '#Im und in der Nähe befindliche Betriebe


        Try
            Dim ths As String = ""

            ' This section gets no wrapper element of its own. Its elements are appended directly
            ' under the root.
            ths &= mdlCommonFunction.ExportValue("FeuerBetriebImGebauede", Me.optBetriebInnerhalb)
            ths &= mdlCommonFunction.ExportValue("FeuerBetriebInNaehe", Me.optBetriebUmgebung)

            ' The nested content comes from GetXMLBetriebeImGebäude and is inserted as-is.
            ' vbNewLine after each element is the only place the output contains line breaks.
            ths &= String.Format("<{1}>{0}</{1}>", GetXMLBetriebeImGebäude(), "Betriebe_im_Gebaeude") & vbNewLine
            ths &= String.Format("<{1}>{0}</{1}>", GetXMLBetriebeInUmgebung(), "Betriebe_in_Umgebung") & vbNewLine

            s &= ths
        Catch ex As Exception

        End Try


        ' Wraps everything collected so far, including empty sections, in the root element. This
        ' must be the last step so that every section ends up inside it.
        s = String.Format("<{1}>{0}</{1}>", s, "Geschäftsversicherung")

        ' Returns only the fragment. Even when every Try block fails, the result is still the root
        ' element containing the contract data, sums and clauses written before the first Try.
        Return s
    End Function

End Class
