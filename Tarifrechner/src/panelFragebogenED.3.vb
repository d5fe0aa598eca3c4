' Fills the questionnaire control's editors from an XML document, reading each answer from an
' element under a fixed root plus an optional sub-path. LoadFromXML looks up each element's text
' with GetNodeText. Option groups take a selected index from GetXMLOptionValueDefault1, and text
' editors take a value from GetXMLValue. The yes/no questions with their detail fields come first.
' Then come the opening groups, each with a total followed by numbered count and location rows. An
' error handler lets one failing lookup skip only its own field, so the rest of the panel still
' loads.
Option Explicit On
Partial Public Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Delegate with the same shape as a Windows Forms mouse event handler, taking the sender and a
    ''' MouseEventArgs.
    ''' </summary>
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

#Region "Methods"
#Region "Public"

    ''' <summary>
    ''' Copies values from the document into the controls and never changes the document itself,
    ''' even though it is passed ByRef. The controls are not cleared first, so each field gets
    ''' whatever its helper returns for its element.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        ' The handler at L0 prints the error and resumes at the next statement. Because of that, a
        ' bad or unreadable element costs one field rather than stopping the whole load.
        On Error GoTo L0

        ' sBasenode is relative to the Antrag element and must end with "/" when it is not empty.
        ' For example, "Fragebogen/" gives "/RENTADOR/Antrag/Fragebogen/Frage1". An empty value
        ' gives "/RENTADOR/Antrag/Frage1".
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        ' Each option question is paired with a detail text field after it. The group gets an
        ' index from the helper, and the text field takes a free value.
        optFB_FrageB1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage1"))
        txtFB_FrageB1_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage1_1"))
        optFB_FrageB1_2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage1_2"))
        ' Control names and element names don't number alike. The XML numbers the sub-items of a
        ' question in sequence: txtFB_FrageB1_2_1 reads Frage1_3, and optFB_FrageB1_3 reads
        ' Frage1_4. Adding or renaming a control means working out its element name from this
        ' sequence, not from the control name.
        txtFB_FrageB1_2_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage1_3"))
        optFB_FrageB1_3.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage1_4"))
        txtFB_FrageB1_3_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage1_5"))
        optFB_FrageB1_4.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage1_6"))
        txtFB_FrageB1_4_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage1_7"))
        ' Question 2 follows the same pattern with three option and text pairs. The element
        ' suffixes run from 2_1 to 2_5.
        optFB_FrageB2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage2"))
        txtFB_FrageB2_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage2_1"))
        optFB_FrageB2_2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage2_2"))
        txtFB_FrageB2_2_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage2_3"))
        optFB_FrageB2_3.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage2_4"))
        txtFB_FrageB2_3_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage2_5"))
        ' Question 3 starts with two option groups in a row, Frage3 and Frage3_1, and only then
        ' alternates with text fields. That is why the suffixes shift by one from here on.
        optFB_FrageB3.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage3"))
        optFB_FrageB3_1.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage3_1"))
        txtFB_FrageB3_1_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage3_2"))
        optFB_FrageB3_2.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage3_3"))
        txtFB_FrageB3_2_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage3_4"))
        ' Questions 4 to 9 have no option group, so each reads one element straight into a text
        ' editor.
        txtFB_FrageB4.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage4"))
        txtFB_FrageB5.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage5"))
        txtFB_FrageB6.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage6"))
        txtFB_FrageB7.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage7"))
        txtFB_FrageB8.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage8"))
        txtFB_FrageB9.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage9"))
        ' Questions 10, 11 and 13 go back to an option group plus one detail field. In these, the
        ' element suffix matches the control suffix.
        optFB_FrageB10.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage10"))
        txtFB_FrageB10_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage10_1"))
        optFB_FrageB11.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage11"))
        txtFB_FrageB11_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage11_1"))
        ' Question 12 consists only of three text parts, and their names match the elements
        ' directly.
        txtFB_FrageB12_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage12_1"))
        txtFB_FrageB12_2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage12_2"))
        txtFB_FrageB12_3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage12_3"))
        optFB_FrageB13.SelectedIndex = GetXMLOptionValueDefault1(GetNodeText(oXMLDoc, sBasenode & "Frage13"))
        txtFB_FrageB13_1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Frage13_1"))

        ' Each opening group has the same layout: a total from "<Group>_Anzahl", then rows n taken
        ' from "<Group>n_Anz" and "<Group>n_Plan". The _Plan element fills the matching _Lage
        ' control. The total is loaded as stored, not summed from the rows. Doors have twelve
        ' rows.
        txtED1AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren_Anzahl"))
        txtED1_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren1_Anz"))
        txtED1_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren1_Plan"))
        txtED1_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren2_Anz"))
        txtED1_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren2_Plan"))
        txtED1_3_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren3_Anz"))
        txtED1_3_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren3_Plan"))
        txtED1_4_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren4_Anz"))
        txtED1_4_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren4_Plan"))
        txtED1_5_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren5_Anz"))
        txtED1_5_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren5_Plan"))
        txtED1_6_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren6_Anz"))
        txtED1_6_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren6_Plan"))
        txtED1_7_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren7_Anz"))
        txtED1_7_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren7_Plan"))
        txtED1_8_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren8_Anz"))
        txtED1_8_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren8_Plan"))
        txtED1_9_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren9_Anz"))
        txtED1_9_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren9_Plan"))
        txtED1_10_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren10_Anz"))
        txtED1_10_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren10_Plan"))
        txtED1_11_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren11_Anz"))
        txtED1_11_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren11_Plan"))
        txtED1_12_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren12_Anz"))
        txtED1_12_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tueren12_Plan"))

        ' Gates have seven rows with the same total, _Anz and _Plan layout.
        txtED2AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore_Anzahl"))
        txtED2_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore1_Anz"))
        txtED2_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore1_Plan"))
        txtED2_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore2_Anz"))
        txtED2_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore2_Plan"))
        txtED2_3_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore3_Anz"))
        txtED2_3_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore3_Plan"))
        txtED2_4_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore4_Anz"))
        txtED2_4_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore4_Plan"))
        txtED2_5_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore5_Anz"))
        txtED2_5_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore5_Plan"))
        txtED2_6_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore6_Anz"))
        txtED2_6_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore6_Plan"))
        txtED2_7_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore7_Anz"))
        txtED2_7_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Tore7_Plan"))

        ' Shop windows have five rows.
        txtED3AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster_Anzahl"))
        txtED3_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster1_Anz"))
        txtED3_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster1_Plan"))
        txtED3_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster2_Anz"))
        txtED3_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster2_Plan"))
        txtED3_3_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster3_Anz"))
        txtED3_3_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster3_Plan"))
        txtED3_4_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster4_Anz"))
        txtED3_4_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster4_Plan"))
        txtED3_5_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster5_Anz"))
        txtED3_5_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Schaufenster5_Plan"))

        ' Basement windows have two rows.
        txtED4AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kellerfenster_Anzahl"))
        txtED4_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kellerfenster1_Anz"))
        txtED4_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kellerfenster1_Plan"))
        txtED4_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kellerfenster2_Anz"))
        txtED4_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Kellerfenster2_Plan"))

        ' Roof windows have two rows.
        txtED5AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Dachfenster_Anzahl"))
        txtED5_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Dachfenster1_Anz"))
        txtED5_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Dachfenster1_Plan"))
        txtED5_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Dachfenster2_Anz"))
        txtED5_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Dachfenster2_Plan"))

        ' Other windows have five rows.
        txtED6AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster_Anzahl"))
        txtED6_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster1_Anz"))
        txtED6_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster1_Plan"))
        txtED6_2_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster2_Anz"))
        txtED6_2_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster2_Plan"))
        txtED6_3_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster3_Anz"))
        txtED6_3_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster3_Plan"))
        txtED6_4_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster4_Anz"))
        txtED6_4_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster4_Plan"))
        txtED6_5_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster5_Anz"))
        txtED6_5_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "AndereFenster5_Plan"))

        ' Skylights have one row, so their total and the single row count are read separately even
        ' though only one row exists.
        txtED7AnzahlGesamt.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Lichtkuppeln_Anzahl"))
        txtED7_1_Anz.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Lichtkuppeln1_Anz"))
        txtED7_1_Lage.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Lichtkuppeln1_Plan"))

        ' Exit Sub keeps a successful load from falling through into the error handler below.
        Exit Sub
L0:
        ' Debug.Print writes only in builds where DEBUG is defined. In other builds, a failed
        ' field is passed over without any output.
        Debug.Print(Err.Description)
        ' Execution continues with the statement after the one that failed. For example, if
        ' reading Frage1_3 raises an error, that text field is left unassigned by this call and
        ' loading goes on with Frage1_4. The handler stays active, so every later failure is also
        ' routed here and skipped in the same way.
        Resume Next

    End Sub

#End Region

#End Region

End Class
