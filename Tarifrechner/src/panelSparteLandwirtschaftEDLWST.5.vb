' Loads the EDLWST panel's controls from an XML document, resets them to defaults, and passes on
' mouse-wheel events from its group boxes. LoadFromXML reads nodes under /RENTADOR/Antrag/EDLWST
' in a fixed order, from the Sparte flag, Tierhaltung objects and shared options to the
' Einbruchdiebstahl, Leitungswasser and Sturm blocks and Betriebsunterbrechung. It then derives
' dependent values and runs one DoCalc. ResetValues zeroes the same controls and marks the four
' Tarifierung products inactive. Both methods set IsLoading to True before changing controls and
' back to False after.
Imports DevExpress.XtraEditors
Imports System.Xml

Partial Public Class panelSparteLandwirtschaftEDLWST
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Fills the controls from oXMLDoc and then calls DoCalc once. bVersion2050 changes only how
    ''' the BU option code is read. With On Error GoTo and Resume Next, an error in any statement is
    ''' printed to debug output and the next statement runs. A bad or absent node therefore leaves
    ''' only that control unchanged, and the method still reaches IsLoading = False, ResumeLayout
    ''' and DoCalc.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal bVersion2050 As Boolean = False)
        '27.03.2012
        On Error GoTo errlabel

        ' Holds back layout while dozens of controls change; the matching ResumeLayout sits just
        ' before DoCalc.
        Me.SuspendLayout()

        ' Stays True across every control write below and is reset only after the last read,
        ' before DoCalc runs.
        IsLoading = True

        ' Whether the EDLWST Sparte is selected comes from the Sparten list, not from the EDLWST
        ' subtree itself.
        SparteAusgewaehlt = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/Sparten/EDLWST"))

        ' The Tierhaltung objects are loaded through their own helper before any tariff field is
        ' set.
        LoadXMLTierhaltung(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Objekte")

        ' Only the Zuschlag options 2, 3 and 6 exist. Each one has a matching rate field in each
        ' of the ED, LW and ST blocks below.
        chkCalcGefahren_Zuschlag2.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/BesondereGefahren/BesGefahren2"))
        chkCalcGefahren_Zuschlag3.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/BesondereGefahren/BesGefahren3"))
        chkCalcGefahren_Zuschlag6.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/BesondereGefahren/BesGefahren6"))

        ' Sums for Besondere Einschlüsse 1 to 6 are shared across the perils. Each peril block
        ' below reads only its own subset of inclusion flags.
        curCalc341_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse1VSU"))
        curCalc342_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse2VSU"))
        curCalc343_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse3VSU"))
        curCalc344_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse4VSU"))
        curCalc345_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse5VSU"))
        curCalc346_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/VSUBesondereEinschluesse/BesEinschluesse6VSU"))

        ' Einbruchdiebstahl block. It is the only one with Sicherungsmassnahme checkboxes, and it
        ' carries inclusion flags 1, 5 and 6 only.
        bsCalc_ABS_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BSindividuell"))
        perCalc_Nachlass_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BSNachlass"))
        perCalc_Zuschlag_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BSZuschlag"))
        ' The Bruchteilrabatt combo gets the raw XML value as EditValue, not an index. The same
        ' holds for the Selbstbehalt combos.
        cmbCalc_BTR_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Bruchteilrabatt"))
        chkCalc_Rabatt1_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme1"))
        chkCalc_Rabatt2_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme2"))
        chkCalc_Rabatt3_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme3"))
        chkCalc_Rabatt4_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme4"))
        chkCalc_Rabatt5_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme5"))
        chkCalc_Rabatt6_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Sicherungsmassnahme6"))
        ' Only Sicherungsmassnahme 6 has its own rate field next to its checkbox.
        perCalc_Rabatt6_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/RabattsatzSicherungsmassnahme6"))
        perCalc_Zuschlag2_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesGefahrenZuschlagssatz2"))
        perCalc_Zuschlag3_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesGefahrenZuschlagssatz3"))
        perCalc_Zuschlag6_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesGefahrenZuschlagssatz6"))
        chkCalc341_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesEinschluesse1"))
        chkCalc345_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesEinschluesse5"))
        chkCalc346_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesEinschluesse6"))
        bsCalc345_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesEinschluesse5BS"))
        bsCalc346_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/BesEinschluesse6BS"))
        cmbCalcSB_ED.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Selbstbehalt"))
        perCalc_SN_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Beitragsabsenkung"))
        perCalc_RiZ_ED.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Einbruchdiebstahl/Risikozuschlag"))

        ' Leitungswasser block. Same layout as Einbruchdiebstahl, without Sicherungsmassnahmen but
        ' with all six inclusion flags.
        bsCalc_ABS_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BSindividuell"))
        perCalc_Nachlass_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BSNachlass"))
        perCalc_Zuschlag_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BSZuschlag"))
        cmbCalc_BTR_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/Bruchteilrabatt"))
        perCalc_Zuschlag2_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesGefahrenZuschlagssatz2"))
        perCalc_Zuschlag3_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesGefahrenZuschlagssatz3"))
        perCalc_Zuschlag6_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesGefahrenZuschlagssatz6"))
        chkCalc341_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse1"))
        chkCalc342_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse2"))
        chkCalc343_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse3"))
        chkCalc344_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse4"))
        chkCalc345_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse5"))
        chkCalc346_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse6"))
        bsCalc345_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse5BS"))
        bsCalc346_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/BesEinschluesse6BS"))
        cmbCalcSB_LW.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/Selbstbehalt"))
        perCalc_SN_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/Beitragsabsenkung"))
        perCalc_RiZ_LW.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Leitungswasser/Risikozuschlag"))

        ' Sturm block. It carries inclusion flags 1, 2, 5 and 6.
        bsCalc_ABS_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BSindividuell"))
        perCalc_Nachlass_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BSNachlass"))
        perCalc_Zuschlag_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BSZuschlag"))
        cmbCalc_BTR_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/Bruchteilrabatt"))
        ' The Elementar flag lives under Sturm. It is read here so that the Elementar BU checkbox
        ' can be derived from it further down.
        chkCalc_Opt3_Elementar.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/Elementar"))
        perCalc_Zuschlag2_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesGefahrenZuschlagssatz2"))
        perCalc_Zuschlag3_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesGefahrenZuschlagssatz3"))
        perCalc_Zuschlag6_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesGefahrenZuschlagssatz6"))
        chkCalc341_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse1"))
        chkCalc342_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse2"))
        chkCalc345_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse5"))
        chkCalc346_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse6"))
        bsCalc345_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse5BS"))
        bsCalc346_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/BesEinschluesse6BS"))
        cmbCalcSB_ST.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/Selbstbehalt"))
        perCalc_SN_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/Beitragsabsenkung"))
        perCalc_RiZ_ST.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Sturm/Risikozuschlag"))

        ' The two formats store the BU option with different codes, so the index mapping depends
        ' on bVersion2050.
        If bVersion2050 Then
            ' Under 2050 coding, "0" selects index 1 and "1" selects index 2. Any other value,
            ' including an empty node, falls to index 0.
            Select Case GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/BU"))
                Case "0" 'ja
                    optBetriebsunterbrechung.SelectedIndex = 1
                Case "1" ' ja Max. 12 Wochen
                    optBetriebsunterbrechung.SelectedIndex = 2
                Case Else
                    optBetriebsunterbrechung.SelectedIndex = 0
            End Select
        Else
            ' In the other format, GetXMLOptionValue turns the stored text into the index
            ' directly.
            optBetriebsunterbrechung.SelectedIndex = GetXMLOptionValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/BU"))
        End If
        ' The base BU sum and the Haftzeit are read first, because both the KleinBU override and
        ' the derived sum below depend on them.
        curBU_VSU.DecimalValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/VSU"))
        cmbBUHaftzeit.EditValue = GetXMLValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/Haftzeit"))
        ' Because this runs after the Haftzeit is read, KleinBU always wins over the stored
        ' Haftzeit.
        If KleinBU Then
            ' § 1.1.2 Tarifbestimmungen 2050
            ' 1.1.2 Umfang der Deckung
            ' Wir tragen
            ' - innerhalb der Ortslage
            ' bei einer Betriebsunterbrechung infolge eines Sachschadens bis zur Höhe der vereinbarten Mehrversicherungssumme,
            ' maximal bis 12 Wochen 1 Der in der Versicherungssumme enthaltenen Erträge abzüglich der dafür ersparten Aufwendungen.
            ' - außerhalb der Ortslage
            ' als Zusatzversicherung gegen Mehrbeitrag für zusätzliche Kosten 2 bis zum vereinbarten Versicherungswert

            cmbBUHaftzeit.SelectedIndex = 0 ' 12 Wochen
        End If

        ' curBUVSU is the base sum times a factor taken from the Haftzeit index: 0 gives 1, 1 or 2
        ' gives 2, 3 or 4 gives 3. Any other index, including -1 for no selection, gives 1. For
        ' example, a base of 50,000 with index 3 yields 150,000. This must follow the KleinBU
        ' override so that the forced index is used.
        Select Case cmbBUHaftzeit.SelectedIndex
            Case 0 '12 Wochen
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
            Case 1, 2 '24 Wochen
                curBUVSU.DecimalValue = 2 * curBU_VSU.DecimalValue
            Case 3, 4  '36 Wochen
                curBUVSU.DecimalValue = 3 * curBU_VSU.DecimalValue
            Case Else
                curBUVSU.DecimalValue = curBU_VSU.DecimalValue
        End Select
        ' The BU coverage flags per peril are read from the Betriebsunterbrechung node.
        chkGG_BU_ED.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/ED"))
        chkGG_BU_LW.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/LW"))
        chkGG_BU_ST.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/EDLWST/Betriebsunterbrechung/ST"))
        ' The Elementar BU flag is never read from XML. It is checked only when Hat_ST, the Sturm
        ' BU flag and the Sturm Elementar flag are all true, so it depends on the two reads above.
        chkGG_BU_Elementar.Checked = Hat_ST And chkGG_BU_ST.Checked And chkCalc_Opt3_Elementar.Checked


        ' This read goes straight to SelectSingleNode instead of GetNodeText. If the node is
        ' absent, the exception goes to errlabel and this assignment is skipped, leaving the
        ' previous selection.
        optBetriebInnerhalb.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/EDLWST/InGebäuden").InnerText)


        ' Cleared before DoCalc so that the calculation runs as a normal, non-loading pass.
        IsLoading = False

        Me.ResumeLayout()

        ' One recalculation over all loaded values, after layout has resumed.
        DoCalc()

        Exit Sub
' Prints the error text and resumes with the statement after the one that failed.
errlabel:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' Signature of the forwarded wheel event; it matches a MouseWheel handler.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' Raised for wheel movement over any of the listed group boxes, with this panel as sender.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' All the group boxes share this one handler. The original MouseEventArgs is passed on
    ''' unchanged and the sender is replaced by Me.
    ''' </summary>
    Private Sub doScroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp01_VSU.MouseWheel, _
                                                                                           grp02_Gefahren.MouseWheel, grp04_Beitragssatz.MouseWheel, grp05_Bruchteilrabatt.MouseWheel, _
                                                                                           grp06_Sicherungsmassnahmen.MouseWheel, grp07_ZuschlagGefahren.MouseWheel, _
                                                                                           grp08_BesondereEinschlüsse.MouseWheel, grp09_SBVarianten.MouseWheel, _
                                                                                           grp10_Betriebsunterbrechung.MouseWheel, grp11_EE.MouseWheel, grp12_Beitragsermittlung.MouseWheel
        ' Any exception thrown by a subscriber is caught and dropped here, so it does not leave
        ' the wheel handler.
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the panel to its empty state under IsLoading = True. Unlike LoadFromXML, it does not
    ''' suspend layout and ends without calling DoCalc.
    ''' </summary>
    Public Sub ResetValues()
        IsLoading = True

        ' The four sums held on the VSU object are set to zero along with the controls.
        VSU.VSU_Betriebseinrichtung = 0
        VSU.VSU_Vorraete = 0
        VSU.VSU_Vorsorge = 0
        VSU.VSU_InEinerPosition = 0

        ' perNachlassHaftzeit is reset here, although LoadFromXML does not set it. Its value is
        ' therefore 0 after a reset and otherwise whatever it was before a load.
        curBUVSU.DecimalValue = 0.0#
        perNachlassHaftzeit.DecimalValue = 0.0#
        optBetriebsunterbrechung.SelectedIndex = 0
        ' Combos are reset by index 0, while LoadFromXML sets them by EditValue.
        cmbBUHaftzeit.SelectedIndex = 0

        curCalc341_VSU.DecimalValue = 0
        curCalc342_VSU.DecimalValue = 0
        curCalc343_VSU.DecimalValue = 0
        curCalc344_VSU.DecimalValue = 0
        curCalc345_VSU.DecimalValue = 0
        curCalc346_VSU.DecimalValue = 0

        ' Clearing these three options together with their per-peril rate fields below leaves no
        ' surcharge active.
        chkCalcGefahren_Zuschlag2.Checked = False
        chkCalcGefahren_Zuschlag3.Checked = False
        chkCalcGefahren_Zuschlag6.Checked = False

        bsCalc_ABS_ED.DecimalValue = 0
        perCalc_Nachlass_ED.DecimalValue = 0
        perCalc_Zuschlag_ED.DecimalValue = 0
        cmbCalc_BTR_ED.SelectedIndex = 0
        chkCalc_Rabatt1_ED.Checked = False
        chkCalc_Rabatt2_ED.Checked = False
        chkCalc_Rabatt3_ED.Checked = False
        chkCalc_Rabatt4_ED.Checked = False
        chkCalc_Rabatt5_ED.Checked = False
        chkCalc_Rabatt6_ED.Checked = False
        perCalc_Rabatt6_ED.DecimalValue = 0
        perCalc_Zuschlag2_ED.DecimalValue = 0
        perCalc_Zuschlag3_ED.DecimalValue = 0
        perCalc_Zuschlag6_ED.DecimalValue = 0
        chkCalc341_ED.Checked = False
        chkCalc345_ED.Checked = False
        chkCalc346_ED.Checked = False
        bsCalc345_ED.DecimalValue = 0
        bsCalc346_ED.DecimalValue = 0
        cmbCalcSB_ED.SelectedIndex = 0
        perCalc_SN_ED.DecimalValue = 0
        perCalc_RiZ_ED.DecimalValue = 0
        ' Each peril's BU flag is cleared inside that peril's block. The Elementar BU flag is
        ' cleared with Sturm.
        chkGG_BU_ED.Checked = False

        bsCalc_ABS_LW.DecimalValue = 0
        perCalc_Nachlass_LW.DecimalValue = 0
        perCalc_Zuschlag_LW.DecimalValue = 0
        cmbCalc_BTR_LW.SelectedIndex = 0
        perCalc_Zuschlag2_LW.DecimalValue = 0
        perCalc_Zuschlag3_LW.DecimalValue = 0
        perCalc_Zuschlag6_LW.DecimalValue = 0
        chkCalc341_LW.Checked = False
        chkCalc342_LW.Checked = False
        chkCalc343_LW.Checked = False
        chkCalc344_LW.Checked = False
        chkCalc345_LW.Checked = False
        chkCalc346_LW.Checked = False
        bsCalc345_LW.DecimalValue = 0
        bsCalc346_LW.DecimalValue = 0
        cmbCalcSB_LW.SelectedIndex = 0
        perCalc_SN_LW.DecimalValue = 0
        perCalc_RiZ_LW.DecimalValue = 0
        chkGG_BU_LW.Checked = False

        bsCalc_ABS_ST.DecimalValue = 0
        perCalc_Nachlass_ST.DecimalValue = 0
        perCalc_Zuschlag_ST.DecimalValue = 0
        cmbCalc_BTR_ST.SelectedIndex = 0
        chkCalc_Opt3_Elementar.Checked = False
        perCalc_Zuschlag2_ST.DecimalValue = 0
        perCalc_Zuschlag3_ST.DecimalValue = 0
        perCalc_Zuschlag6_ST.DecimalValue = 0
        chkCalc341_ST.Checked = False
        chkCalc342_ST.Checked = False
        chkCalc345_ST.Checked = False
        chkCalc346_ST.Checked = False
        bsCalc345_ST.DecimalValue = 0
        bsCalc346_ST.DecimalValue = 0
        cmbCalcSB_ST.SelectedIndex = 0
        perCalc_SN_ST.DecimalValue = 0
        perCalc_RiZ_ST.DecimalValue = 0
        chkGG_BU_ST.Checked = False
        chkGG_BU_Elementar.Checked = False

        ' All four Tarifierung objects are marked inactive, including FE, which the load path does
        ' not touch.
        TarifierungFE.ProduktAktiv = False
        TarifierungED.ProduktAktiv = False
        TarifierungLW.ProduktAktiv = False
        TarifierungST.ProduktAktiv = False

        Try
            ' -1 clears the radio selection. Any exception from this is discarded so that the
            ' reset still reaches IsLoading = False.
            optBetriebInnerhalb.SelectedIndex = -1
        Catch ex As Exception

        End Try


        ' Cleared last, after every control has its default value.
        IsLoading = False

    End Sub


End Class
