' Moves the glass-insurance panel's inputs to and from XML. GetSaveXML builds a flat element
' fragment from Tarifierung and the panel's editors, wrapped in a Glasversicherung element.
' LoadFromXML reads the same element names back from /RENTADOR/Antrag/Glasversicherung.
' LoadFromXML_v131 reads a second layout, where each value sits under a pgKalkulation path named
' after page, group and control. Both loaders call KalkulationZuruecksetzen, fill the controls
' while IsLoading is True, set IsLoading back to False, then call SetValues and GetCalc. Element
' names in GetSaveXML must match the XPath strings in LoadFromXML exactly, or that value is
' silently skipped on load.
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the XML by string concatenation rather than through XmlDocument, so whether the
    ''' result is well-formed depends on the strings ParseAttributeValue returns for each value.
    ''' Each step appends one element and uses the same name for its opening and closing tag.
    ''' </summary>
    Function GetSaveXML() As String
        With Me


            ' Each String.Format call gets the text so far as {0} and the tag name as {1}, used
            ' twice. For example, with the text "<A>x</A>", tag "B" and value v, the next result
            ' is "<A>x</A><B>v</B>".
            GetSaveXML = ""
            ' Written before the ProduktAktiv test, so every fragment from this function carries
            ' it. With ProduktAktiv False the whole result is only this element inside
            ' Glasversicherung.
            GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Ausgewaehlt", ParseAttributeValue(Tarifierung.ProduktAktiv))
            ' The remaining elements are written only for an active product. LoadFromXML likewise
            ' reads them only when Ausgewaehlt gives True.
            If Tarifierung.ProduktAktiv Then
                ' These five values come from the Tarifierung object, not from editors on this
                ' panel.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Dauernachlass", ParseAttributeValue(Tarifierung.Dauernachlass))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Zahlweise", ParseAttributeValue(Tarifierung.ZahlweiseIntervall))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Ratenzuschlag", ParseAttributeValue(Tarifierung.Ratenzuschlag))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Existenzgruendernachlass", ParseAttributeValue(Tarifierung.Existenzgruendernachlass))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Buendelnachlass", ParseAttributeValue(Tarifierung.Buendelnachlass))

                ' Each of the four coverage checkboxes is followed by its amount, stored as VSUI
                ' to VSUIV. The element names keep the Roman numeral of the checkbox, while the
                ' source editors are intFlaecheI, intFlaecheII, curVSUIII and intFlaecheIV.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "GlasI", ParseAttributeValue(chkGlasI.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "GlasII", ParseAttributeValue(chkGlasII.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "GlasIII", ParseAttributeValue(chkGlasIII.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "GlasIV", ParseAttributeValue(chkGlasIV.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUI", ParseAttributeValue(intFlaecheI.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUII", ParseAttributeValue(intFlaecheII.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUIII", ParseAttributeValue(curVSUIII.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUIV", ParseAttributeValue(intFlaecheIV.EditValue))

                ' The nine inclusion flags and the nine increase amounts are written as two
                ' separate runs, Einschluss1 to 9 and then Erhoehung1 to 9. Number n in one run
                ' goes with number n in the other. LoadFromXML finds each element by its name, so
                ' the order of elements has no effect on loading.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss1", ParseAttributeValue(chkEinschluss1.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss2", ParseAttributeValue(chkEinschluss2.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss3", ParseAttributeValue(chkEinschluss3.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss4", ParseAttributeValue(chkEinschluss4.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss5", ParseAttributeValue(chkEinschluss5.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss6", ParseAttributeValue(chkEinschluss6.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss7", ParseAttributeValue(chkEinschluss7.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss8", ParseAttributeValue(chkEinschluss8.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Einschluss9", ParseAttributeValue(chkEinschluss9.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung1", ParseAttributeValue(curErhoehung1.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung2", ParseAttributeValue(curErhoehung2.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung3", ParseAttributeValue(curErhoehung3.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung4", ParseAttributeValue(curErhoehung4.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung5", ParseAttributeValue(curErhoehung5.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung6", ParseAttributeValue(curErhoehung6.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung7", ParseAttributeValue(curErhoehung7.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung8", ParseAttributeValue(curErhoehung8.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Erhoehung9", ParseAttributeValue(curErhoehung9.EditValue))

                ' Each of the three extra options saves its checkbox as Einschluss… and its amount
                ' as VSU…, the naming pattern LoadFromXML expects.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "EinschlussSonnenkollektoren", ParseAttributeValue(chkGlasSonnenkollektoren.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUSonnenkollektoren", ParseAttributeValue(curErhoehungSonnenkollektoren.EditValue))

                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "EinschlussWerbeanlagen", ParseAttributeValue(chkGlasWerbeanlagen.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUWerbeanlagen", ParseAttributeValue(curErhoehungWerbeanlagen.EditValue))

                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "EinschlussSonderkosten", ParseAttributeValue(chkGlasSonderkosten.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "VSUSonderkosten", ParseAttributeValue(curGlasSonderkostenErhoehung.EditValue))


                ' Saves the position of the selected item, not its text. Reordering or inserting
                ' items in cmbGlasSB therefore changes what an already saved file selects when it
                ' is loaded.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Selbstbehalt", ParseAttributeValue(cmbGlasSB.SelectedIndex))

                ' perSondernachlass is stored under the name Beitragsabsenkung, and LoadFromXML
                ' reads it back from that same name.
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Beitragsabsenkung", ParseAttributeValue(perSondernachlass.EditValue))
                GetSaveXML = String.Format("{0}<{1}>{2}</{1}>", GetSaveXML, "Risikozuschlag", ParseAttributeValue(perRisikozuschlag.EditValue))
            End If
            ' The fields are wrapped in Glasversicherung last. The caller must place this fragment
            ' directly under /RENTADOR/Antrag, because that is the path LoadFromXML queries.
            GetSaveXML = String.Format("<{1}>{0}</{1}>", GetSaveXML, "Glasversicherung")
        End With
    End Function
    ''' <summary>
    ''' Restores the panel from the element names GetSaveXML writes. Amounts are assigned through
    ''' DecimalValue and the deductible through SelectedIndex.
    ''' </summary>
    Sub LoadFromXML(ByRef oXMLDoc As XmlDocument)
        ' If an element is missing, SelectSingleNode returns Nothing and the .InnerText access
        ' throws. With Resume Next the whole assignment is skipped and the control keeps its
        ' current value, so a partial file loads without raising an error.
        On Error Resume Next
        ' Called before any value is read. Wherever the file has an element, that value overwrites
        ' anything this reset set.
        KalkulationZuruecksetzen()
        '-----------------------------------------------------------------------------
        IsLoading = True
        With Me

            ' If this element is missing, ProduktAktiv is not assigned and keeps its current
            ' value. That value then decides whether the rest of the file is read.
            Tarifierung.ProduktAktiv = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Ausgewaehlt").InnerText)
            If Tarifierung.ProduktAktiv Then
                ' Every XPath here must match a tag name written by GetSaveXML, including the
                ' Roman numerals and the Einschluss/Erhoehung numbering.
                chkGlasI.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/GlasI").InnerText)
                chkGlasII.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/GlasII").InnerText)
                chkGlasIII.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/GlasIII").InnerText)
                chkGlasIV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/GlasIV").InnerText)
                ' Amounts are assigned through DecimalValue here, while LoadFromXML_v131 sets the
                ' same editors through EditValue.
                intFlaecheI.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUI").InnerText)
                intFlaecheII.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUII").InnerText)
                curVSUIII.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUIII").InnerText)
                intFlaecheIV.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUIV").InnerText)
                chkEinschluss1.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss1").InnerText)
                chkEinschluss2.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss2").InnerText)
                chkEinschluss3.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss3").InnerText)
                chkEinschluss4.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss4").InnerText)
                chkEinschluss5.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss5").InnerText)
                chkEinschluss6.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss6").InnerText)
                chkEinschluss7.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss7").InnerText)
                chkEinschluss8.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss8").InnerText)
                chkEinschluss9.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Einschluss9").InnerText)
                curErhoehung1.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung1").InnerText)
                curErhoehung2.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung2").InnerText)
                curErhoehung3.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung3").InnerText)
                curErhoehung4.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung4").InnerText)
                curErhoehung5.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung5").InnerText)
                curErhoehung6.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung6").InnerText)
                curErhoehung7.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung7").InnerText)
                curErhoehung8.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung8").InnerText)
                curErhoehung9.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Erhoehung9").InnerText)

                ' Each extra option is loaded as a pair: the checkbox from Einschluss… and the
                ' amount from VSU…, matching the order in which GetSaveXML writes them.
                chkGlasSonnenkollektoren.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/EinschlussSonnenkollektoren").InnerText)
                curErhoehungSonnenkollektoren.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUSonnenkollektoren").InnerText)
                chkGlasWerbeanlagen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/EinschlussWerbeanlagen").InnerText)
                curErhoehungWerbeanlagen.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUWerbeanlagen").InnerText)
                chkGlasSonderkosten.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/EinschlussSonderkosten").InnerText)
                curGlasSonderkostenErhoehung.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/VSUSonderkosten").InnerText)
                ' Counterpart of the SelectedIndex saved by GetSaveXML. The stored number is an
                ' item position, so it picks the intended entry only if cmbGlasSB lists its items
                ' in the same order as when the file was saved.
                cmbGlasSB.SelectedIndex = GetXMLOptionValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Selbstbehalt").InnerText)
                ' Beitragsabsenkung goes into perSondernachlass, the editor GetSaveXML takes it
                ' from.
                perSondernachlass.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Beitragsabsenkung").InnerText)
                ' Risikozuschlag is read only in this format, because the layout handled by
                ' LoadFromXML_v131 has no element for it.
                perRisikozuschlag.DecimalValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Glasversicherung/Risikozuschlag").InnerText)
            End If
        End With

        '-----------------------------------------------------------------------------
        IsLoading = False
        '######################################################################################################
        SetValues()
        ' Both calls come after every control is filled and IsLoading is back to False, so the
        ' calculation runs once on the complete set of loaded values and not on half-filled
        ' controls.
        GetCalc()
    End Sub

    ''' <summary>
    ''' Reads a layout where each value's path is built from page, group and control names under
    ''' pgKalkulation/pgKalkGL, instead of the flat Glasversicherung element. It follows the same
    ''' reset, fill and recalculate sequence as LoadFromXML.
    ''' </summary>
    Sub LoadFromXML_v131(ByRef oXMLDoc As XmlDocument)
        ' Same error handling as LoadFromXML: a missing node skips only that one assignment, and
        ' loading goes on with the next statement.
        On Error Resume Next
        KalkulationZuruecksetzen()
        '-----------------------------------------------------------------------------
        IsLoading = True
        With Me

            ' The product switch is taken from pgKalkulation/grpCalc_Sparten/chkCalc_GL through
            ' GetNodeText, rather than through SelectSingleNode(...).InnerText as for the other
            ' values. If it is False, none of the glass fields below are read.
            Tarifierung.ProduktAktiv = GetXMLBooleanValue(GetNodeText(oXMLDoc, "/RENTADOR/Antrag/pgKalkulation/grpCalc_Sparten/chkCalc_GL"))
            If Tarifierung.ProduktAktiv Then
                ' Groups in this layout: grpGlas1 holds the four coverages and their amounts,
                ' grpGlasII the nine inclusions and increases, and grpGlasIII the
                ' Sonnenkollektoren pair. grpGlasIV holds the Werbeanlagen and Sonderkosten pairs,
                ' and grpGlasV the deductible and the discount.
                chkGlasI.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/chkGlasI").InnerText)
                chkGlasII.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/chkGlasII").InnerText)
                chkGlasIII.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/chkGlasIII").InnerText)
                chkGlasIV.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/chkGlasIV").InnerText)
                ' Here the values go into EditValue, whereas LoadFromXML sets DecimalValue on the
                ' same editors.
                intFlaecheI.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/intFlaecheI").InnerText)
                intFlaecheII.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/intFlaecheII").InnerText)
                curVSUIII.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/curVSUIII").InnerText)
                intFlaecheIV.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlas1/intFlaecheIV").InnerText)
                chkEinschluss1.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss1").InnerText)
                chkEinschluss2.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss2").InnerText)
                chkEinschluss3.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss3").InnerText)
                chkEinschluss4.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss4").InnerText)
                chkEinschluss5.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss5").InnerText)
                chkEinschluss6.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss6").InnerText)
                chkEinschluss7.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss7").InnerText)
                chkEinschluss8.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss8").InnerText)
                chkEinschluss9.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/chkEinschluss9").InnerText)
                ' The element names in this layout are the control names themselves, so
                ' chkEinschlussN and curErhoehungN are read from grpGlasII under those exact
                ' names.
                curErhoehung1.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung1").InnerText)
                curErhoehung2.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung2").InnerText)
                curErhoehung3.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung3").InnerText)
                curErhoehung4.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung4").InnerText)
                curErhoehung5.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung5").InnerText)
                curErhoehung6.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung6").InnerText)
                curErhoehung7.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung7").InnerText)
                curErhoehung8.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung8").InnerText)
                curErhoehung9.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasII/curErhoehung9").InnerText)
                ' Unlike LoadFromXML, the three extra options are spread over two groups here: the
                ' Sonnenkollektoren pair in grpGlasIII and the other two pairs in grpGlasIV.
                chkGlasSonnenkollektoren.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIII/chkGlasSonnenkollektoren").InnerText)
                curErhoehungSonnenkollektoren.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIII/curErhoehungSonnenkollektoren").InnerText)
                chkGlasWerbeanlagen.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIV/chkGlasWerbeanlagen").InnerText)
                curErhoehungWerbeanlagen.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIV/curErhoehungWerbeanlagen").InnerText)
                chkGlasSonderkosten.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIV/chkGlasSonderkosten").InnerText)
                curGlasSonderkostenErhoehung.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasIV/curGlasSonderkostenErhoehung").InnerText)
                ' This layout stores the deductible as display text, not as an index, so the value
                ' is assigned to Text instead of SelectedIndex. The Replace call changes any euro
                ' sign in the stored text to "EUR" before the assignment.
                cmbGlasSB.Text = GetXMLValue(Replace(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasV/cmbGlasSB").InnerText, "€", "EUR"))
                ' The discount is read from perGesamtnachlasssatz into perSondernachlass.
                ' GetSaveXML writes the same editor as Beitragsabsenkung, so a file loaded here is
                ' later saved in the flat format.
                perSondernachlass.EditValue = GetXMLValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/pgKalkulation/pgKalkGL/grpGlasV/perGesamtnachlasssatz").InnerText)
            End If
        End With

        '-----------------------------------------------------------------------------
        IsLoading = False
        '######################################################################################################
        SetValues()
        ' As in LoadFromXML, the recalculation follows only once all controls are filled and
        ' IsLoading is False.
        GetCalc()
    End Sub
End Class
