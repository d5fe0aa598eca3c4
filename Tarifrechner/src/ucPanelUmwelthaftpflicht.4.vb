' This partial user control handles the environmental liability section of an application. It
' copies values from a saved application XML into its editors and into the detail rows held in the
' marrUHVWasser01, marrRisiko873100 and marrUHVSonst01 arrays. It also turns those rows back into
' tab-separated text lists, fills the 873200 tier choice from a risk table, and validates the
' inputs. The row arrays are read from index 1 up to their Anz counters by the loaders, the list
' builders and ValidateUmwelt alike. Init873200 fills cmbRisiko873200's items, and the gso branch
' of LoadFromXML selects one of them by index, so Init873200 needs to run first for that selection
' to find an item.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout

Partial Public Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

#Region "Struktur- und Klassen Definition"

    ''' <summary>
    ''' Each of the three wrapper structures holds one detail control, and the module arrays store
    ''' one wrapper per row.
    ''' </summary>
    Private Structure stcUHVWasser01 'Sonstige Umweltrisiken
        Dim Objekt As ucDetailUHVUSVSonstigeUmweltrisiken
    End Structure

    Private Structure stcRisiko873100 'Lagerung von Pflanzenöle
        Dim Objekt As ucDetailUHVUSVPflanzenoele
    End Structure

    Private Structure stcUHSonst01 'Anlagen nach UmweltHG
        Dim Objekt As ucDetailUHVUSVSonstigeTankanlagen
    End Structure

    ''' <summary>
    ''' One entry per tier found by Init873200: Risikostaffel holds the formatted tier text also
    ''' shown in cmbRisiko873200, Label holds the risk name plus Wagnis number, and each BS/MB pair
    ''' is copied from the attributes of the same name.
    ''' </summary>
    Private Structure structStaffel
        Dim Risikostaffel As String
        Dim BS21 As Decimal
        Dim MB21 As Decimal
        Dim BS2 As Decimal
        Dim MB2 As Decimal
        Dim BS3 As Decimal
        Dim MB3 As Decimal
        Dim BS5 As Decimal
        Dim MB5 As Decimal
        Dim Label As String
    End Structure


#End Region

    ''' <summary>
    ''' Signature of the UHVUSVCalculated event, which curRisiko873200Beitrag_Validated raises when
    ''' a non-zero amount is confirmed.
    ''' </summary>
    Public Delegate Sub UHVUSVCalculatedEventHandler()

    ''' <summary>
    ''' sBasenode is appended to the fixed application path, so passing "Umwelt/" makes the first
    ''' lookup read "/RENTADOR/Antrag/Umwelt/Grundversicherungssumme".
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional sBasenode As String = "")
        On Error GoTo ErrHandler
        ' IsLoading stays True while the controls are filled. Because the error handler resumes
        ' with the next statement, a failing field does not skip the reset near the end.
        IsLoading = True
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        cmbVersicherungssumme.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Grundversicherungssumme"))
        cmbPauschal.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "PauschalFür"))
        curVSUPersonenschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Personenschäden"))
        curPersonenmaximierung.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Personenmaximierung"))
        curVSUSachschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Sachschäden"))
        curVSUVermögensschäden.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vermögensschäden"))
        intVertragsmaximierung.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsmaximierung"))

        chkUHVWasser01.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Sonstige_Umweltrisiken"))
        ' The installation rows are only read when the section flag is set, so an unticked section
        ' leaves the existing rows untouched.
        If chkUHVWasser01.Checked Then LoadXMLUHVWasser01(oXMLDoc, sBasenode & "Sonstige_Umweltrisiken_Anlagen")

        ' Documents from the "gso" interface store the 873200 extension under
        ' Produkterweiterungen, with Deckung as an index. Here "0" and "1" select the first or
        ' second tier, and any other text clears the selection with -1.
        If oXMLDoc.SelectSingleNode("/RENTADOR/Version/Interface").InnerText = "gso" Then
            chkRisiko873200.Checked = GetXMLBooleanValue(oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Produkterweiterungen/Wagnis[@WNR='873200']/WHGAnlagendeckung").InnerText)
            Select Case oXMLDoc.SelectSingleNode("/RENTADOR/Antrag/Produkterweiterungen/Wagnis[@WNR='873200']/Deckung").InnerText
                Case "0"
                    cmbRisiko873200.SelectedIndex = 0
                Case "1"
                    cmbRisiko873200.SelectedIndex = 1
                Case Else
                    cmbRisiko873200.SelectedIndex = -1
            End Select
        Else
            ' Other interfaces keep the flag and tier under the base node and set the combo
            ' through its EditValue instead of an index.
            chkRisiko873200.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Erweiterung_Gebindedeckung"))
            cmbRisiko873200.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Erweiterung_Gebindedeckung_auf"))
        End If

        chkRisiko873100.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Lagerung_Pflanzenöle"))
        If chkRisiko873100.Checked Then LoadXMLUHVWasser03(oXMLDoc, sBasenode & "Lagerung_Pflanzenöle_Anlagen")

        ' Each of the three fixed single-risk controls receives flag, quantity and rate in turn,
        ' and is then recalculated with CalcBeiträge from those loaded values.
        objUHVWasser04.chkRisiko.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Lackierstand"))
        objUHVWasser04.intMenge.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Lackierstand_Anzahl"))
        objUHVWasser04.Risiko.Beitragssatz = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Lackierstand_Beitragssatz")))
        objUHVWasser04.CalcBeiträge()

        objUHVWasser05.chkRisiko.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Waschplatz"))
        objUHVWasser05.intMenge.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Waschplatz_Anzahl"))
        objUHVWasser05.Risiko.Beitragssatz = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Waschplatz_Beitragssatz")))
        objUHVWasser05.CalcBeiträge()

        objUHVWasser06.chkRisiko.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "JaucheGülle"))
        objUHVWasser06.intMenge.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "JaucheGülle_cbm"))
        objUHVWasser06.Risiko.Beitragssatz = CDec(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "JaucheGülle_Beitragssatz")))
        objUHVWasser06.CalcBeiträge()

        chkUHVSonst01.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Anlagen_nach_UmweltHG"))
        If chkUHVSonst01.Checked Then LoadXMLUHVSonst01(oXMLDoc, sBasenode & "Anlagen_nach_UmweltHG_Anlagen")

        chkUHVSchaden01.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Baustein_01"))
        chkUHVSchaden02.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Baustein_02"))

        chkAltlastenausschluss.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Altlastenausschluss"))
        ' The stored Ausschluss number is used directly as the option group's selected index.
        optAltlastenausschluss.SelectedIndex = CInt(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Ausschluss")))

        chkUmweltKlausel01.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Klausel_01"))
        chkUmweltKlausel02.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Klausel_02"))
        chkUmweltKlausel03.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Klausel_03"))
        chkUmweltKlausel04.Checked = GetXMLBooleanValue(GetNodeText(oXMLDoc, sBasenode & "Klausel_04"))

        IsLoading = False
        Exit Sub
ErrHandler:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' Every child of the given node becomes one row. The first child fills the entry at the
    ''' current AnzUHVWasser01, and each later child first calls AddUHVWasser01 and then fills the
    ''' entry at AnzUHVWasser01. The writes therefore land in the newest row when that add step
    ''' raises the count.
    ''' </summary>
    Private Sub LoadXMLUHVWasser01(ByRef oXMLDoc As Xml.XmlDocument, Optional sBasenode As String = "/RENTADOR/Antrag/")
        ' With Resume Next, a child lacking "Anlage", "Volumen" or "Beitragsatz" only skips that
        ' single assignment, and the remaining fields are still copied.
        On Error Resume Next
        Dim intCount As Int16
        Dim oElement As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        intCount = 0
        Dim oItem As Xml.XmlElement
        For Each oItem In oElement.ChildNodes
            intCount += 1
            If intCount > 1 Then AddUHVWasser01()
            With marrUHVWasser01(AnzUHVWasser01).Objekt
                .cmbWagnis.EditValue = oItem("Anlage").InnerText
                .intMenge.EditValue = oItem("Volumen").InnerText
                .curBS.EditValue = oItem("Beitragsatz").InnerText
            End With
        Next
        ' Recalculation runs once after all rows are filled, not once per row.
        CalcUHVWasser01()
    End Sub

    ''' <summary>
    ''' Uses the same row-per-child scheme as LoadXMLUHVWasser01, but each row holds only the
    ''' capacity and the rate.
    ''' </summary>
    Private Sub LoadXMLUHVWasser03(ByRef oXMLDoc As Xml.XmlDocument, Optional sBasenode As String = "/RENTADOR/Antrag/")
        On Error Resume Next
        Dim intCount As Int16
        Dim oElement As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        intCount = 0
        Dim oItem As Xml.XmlElement
        For Each oItem In oElement.ChildNodes
            intCount += 1
            If intCount > 1 Then AddRisiko873100()
            With marrRisiko873100(AnzRisiko873100).Objekt
                .cmbFassungsvermoegen.EditValue = oItem("Volumen").InnerText
                .curBS.EditValue = oItem("Beitragsatz").InnerText
            End With
        Next
        CalcRisiko873100()
    End Sub

    ''' <summary>
    ''' Uses the same row-per-child scheme, filling the installation type, the free-text description
    ''' and the amount.
    ''' </summary>
    Private Sub LoadXMLUHVSonst01(ByRef oXMLDoc As Xml.XmlDocument, Optional sBasenode As String = "/RENTADOR/Antrag/")
        On Error Resume Next
        Dim intCount As Int16
        Dim oElement As Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

        intCount = 0
        Dim oItem As Xml.XmlElement
        For Each oItem In oElement.ChildNodes
            intCount += 1
            If intCount > 1 Then AddUHVSonst01()
            With marrUHVSonst01(AnzUHVSonst01).Objekt
                .cmbArt.EditValue = oItem("Anlage").InnerText
                .memoWagnis.Text = oItem("Beschreibung").InnerText
                .curBS.EditValue = oItem("Beitrag").InnerText
            End With
        Next
        CalcUHVSonst01()
    End Sub

    ''' <summary>
    ''' Builds one line per row whose risk combo has a selection. A row with risk "X", volume 20 and
    ''' rate "1,50" gives "X", tab, "20 cbm", tab, "1,50 EUR". Rows without a selection are skipped,
    ''' and the result is empty when the section is unticked.
    ''' </summary>
    Public Function GetUHVWasser01Liste() As String
        Dim strListe As String = ""
        Dim strZeile As String

        If chkUHVWasser01.Checked Then
            For i As Int16 = 1 To AnzUHVWasser01
                strZeile = ""
                With marrUHVWasser01(i).Objekt
                    If .cmbWagnis.SelectedIndex <> -1 Then
                        strZeile = String.Format("{0}{3}{1} cbm{3}{2} EUR{4}", .cmbWagnis.Text, .intMenge.Text, .curBS.Text, vbTab, "")
                    End If
                End With
                If strZeile <> "" Then
                    ' The separator text is only inserted between lines, never before the first
                    ' one.
                    If strListe <> "" Then strListe &= "\vbLf"
                    strListe &= strZeile
                End If
            Next
        End If
        Return strListe
    End Function

    ''' <summary>
    ''' Built like GetUHVWasser01Liste, but each line has only the capacity in cbm and the rate in
    ''' EUR, and rows are skipped when no capacity is selected.
    ''' </summary>
    Public Function GetRisiko873100Liste() As String
        Dim strListe As String = ""
        Dim strZeile As String

        If chkRisiko873100.Checked Then
            For i As Int16 = 1 To AnzRisiko873100
                strZeile = ""
                With marrRisiko873100(i).Objekt
                    If .cmbFassungsvermoegen.SelectedIndex <> -1 Then
                        strZeile = String.Format("{0} cbm{2}{1} EUR{3}", .cmbFassungsvermoegen.Text, .curBS.Text, vbTab, "")
                    End If
                End With
                If strZeile <> "" Then
                    If strListe <> "" Then strListe &= "\vbLf"
                    strListe &= strZeile
                End If
            Next
        End If
        Return strListe
    End Function

    ''' <summary>
    ''' Built like the other lists, with the type and the amount first, followed by the description
    ''' after the text passed as the fifth format argument.
    ''' </summary>
    Public Function GetUHVUHVSonst01() As String
        Dim strListe As String = ""
        Dim strZeile As String

        If chkUHVSonst01.Checked Then
            For i As Int16 = 1 To AnzUHVSonst01
                strZeile = ""
                With marrUHVSonst01(i).Objekt
                    If .cmbArt.SelectedIndex <> -1 Then
                        strZeile = String.Format("{0}{3}{2} EUR{4}{1}", .cmbArt.Text, .memoWagnis.Text, .curBS.Text, vbTab, "\vbLf")
                    End If
                End With
                If strZeile <> "" Then
                    If strListe <> "" Then strListe &= "\vbLf"
                    strListe &= strZeile
                End If
            Next
        End If
        Return strListe
    End Function

    Public Delegate Sub ClassMouseWheelEventHandler(sender As Object, e As MouseEventArgs)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    ''' <summary>
    ''' Passes mouse wheel events from the five group panels on as ClassMouseWheel, with this
    ''' control as sender. Any exception thrown by a subscriber is discarded.
    ''' </summary>
    Private Sub doScroll(sender As Object, e As MouseEventArgs) Handles grpUSV01Versicherungsumfang.MouseWheel, grpUSV02Anlagen.MouseWheel, grpUSV03SonstUmweltrisiken.MouseWheel, grpUSV04Umweltschadensversicherung.MouseWheel, grpUSV05Klauseln.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the tier combo and m_arrRisiko873200 from the XML text returned by
    ''' GetEncryptedString(FileHaftZusatzrisiken), reading every Betriebsart element whose WNR is
    ''' 873200.
    ''' </summary>
    Public Sub Init873200()
        Dim oXML As New Xml.XmlDocument
        Dim oNav As Xml.XPath.XPathNavigator
        Dim oNavIT As Xml.XPath.XPathNodeIterator
        Dim strRisiko, strDim1, strDim2, strDim3 As String
        Dim strInfo, strStaffel As String
        Dim curBS21, curBS2, curBS3, curBS5 As Decimal
        Dim curMB21, curMB2, curMB3, curMB5 As Decimal
        Dim bolHasMB As Boolean
        Dim intCount As Int16

        ' The array starts with one slot and grows by one per tier, while entry n is written at
        ' index n-1. As a result, each array index matches the combo item index, and one extra
        ' slot stays at the end.
        ReDim m_arrRisiko873200(0)
        oNav = oXML.CreateNavigator
        oXML.LoadXml(GetEncryptedString(FileHaftZusatzrisiken))
        oNavIT = oNav.Select(String.Format("/Risiko/Betriebsart[@WNR='{0}']", "873200"))

        cmbRisiko873200.Properties.Items.Clear()
        intCount = 0

        Do Until oNavIT.MoveNext = False
            Dim oNavCur As Xml.XPath.XPathNavigator

            ' A clone is taken so the attribute reads use a navigator that stays fixed while the
            ' iterator moves on.
            oNavCur = oNavIT.Current.Clone

            'Bezeichnung -->Risiko
            strRisiko = String.Format("{0}, Wagnis {1}", oNavCur.GetAttribute("Risiko", ""), oNavCur.GetAttribute("WNR", ""))


            'Bezug (Mengeneinheit)
            strDim1 = oNavCur.GetAttribute("Mengeneinheit", "")
            strDim2 = oNavCur.GetAttribute("DimensionBS", "")
            strDim3 = oNavCur.GetAttribute("DimensionRisiko", "")

            ' A BS attribute that is missing or not numeric leaves the variable unchanged, so it
            ' keeps the value from the previous tier, or zero for the first tier.
            If IsNumeric(oNavCur.GetAttribute("BS21", "")) Then curBS21 = CDec(oNavCur.GetAttribute("BS21", ""))
            If IsNumeric(oNavCur.GetAttribute("BS2", "")) Then curBS2 = CDec(oNavCur.GetAttribute("BS2", ""))
            If IsNumeric(oNavCur.GetAttribute("BS3", "")) Then curBS3 = CDec(oNavCur.GetAttribute("BS3", ""))
            If IsNumeric(oNavCur.GetAttribute("BS5", "")) Then curBS5 = CDec(oNavCur.GetAttribute("BS5", ""))

            ' The MB attributes are only read when MB21 is present. Otherwise the MB variables
            ' keep their earlier values.
            If oNavCur.GetAttribute("MB21", "") <> "" Then
                bolHasMB = True
                If IsNumeric(oNavCur.GetAttribute("MB21", "")) Then curMB21 = CDec(oNavCur.GetAttribute("MB21", ""))
                If IsNumeric(oNavCur.GetAttribute("MB2", "")) Then curMB2 = CDec(oNavCur.GetAttribute("MB2", ""))
                If IsNumeric(oNavCur.GetAttribute("MB3", "")) Then curMB3 = CDec(oNavCur.GetAttribute("MB3", ""))
                If IsNumeric(oNavCur.GetAttribute("MB5", "")) Then curMB5 = CDec(oNavCur.GetAttribute("MB5", ""))
            Else
                bolHasMB = False
            End If

            strStaffel = oNavCur.GetAttribute("Staffel", "")
            strInfo = oNavCur.GetAttribute("Info", "")

            ' The tier is shown as a grouped whole number with " l" appended, using the current
            ' culture. For example, 12500 becomes "12.500 l" under German settings. If Staffel is
            ' missing or not numeric, CDec throws, and no handler here catches it.
            strStaffel = Format(CDec(strStaffel), "#,##0") & " l"

            cmbRisiko873200.Properties.Items.Add(strStaffel)
            intCount += 1
            ReDim Preserve m_arrRisiko873200(intCount)
            With m_arrRisiko873200(intCount - 1)
                .Risikostaffel = strStaffel
                .BS21 = curBS21
                .MB21 = curMB21
                .BS2 = curBS2
                .MB2 = curMB2
                .BS3 = curBS3
                .MB3 = curMB3
                .BS5 = curBS5
                .MB5 = curMB5
                .Label = strRisiko
            End With
        Loop
    End Sub

    Private Sub chkAltlastenausschluss_CheckedChanged(sender As Object, e As EventArgs) Handles chkAltlastenausschluss.CheckedChanged
        ' The exclusion options can only be used while the exclusion is ticked.
        optAltlastenausschluss.Enabled = chkAltlastenausschluss.Checked

    End Sub

    ''' <summary>
    ''' Combines the checks with And rather than AndAlso, so every check runs and can mark its own
    ''' control even after an earlier one has failed. The result is True only if all checks pass.
    ''' </summary>
    Public Function ValidateUmwelt() As Boolean
        ValidateUmwelt = True

        If chkUHVWasser01.Checked Then
            For i As Int16 = 1 To AnzUHVWasser01
                ValidateUmwelt = ValidateUmwelt And marrUHVWasser01(i).Objekt.ValidateObjekt
            Next
        End If

        ' The error condition passed here is: extension ticked but no tier selected.
        ValidateUmwelt = ValidateUmwelt And SetValidationError(chkRisiko873200.Checked And cmbRisiko873200.SelectedIndex = -1, cmbRisiko873200)

        If chkRisiko873100.Checked Then
            For i As Int16 = 1 To AnzRisiko873100
                ValidateUmwelt = ValidateUmwelt And marrRisiko873100(i).Objekt.ValidateObjekt
            Next
        End If

        ValidateUmwelt = ValidateUmwelt And objUHVWasser04.ValidateWagnis
        ValidateUmwelt = ValidateUmwelt And objUHVWasser05.ValidateWagnis
        ValidateUmwelt = ValidateUmwelt And objUHVWasser06.ValidateWagnis

        If chkUHVSonst01.Checked Then
            For i As Int16 = 1 To AnzUHVSonst01
                ValidateUmwelt = ValidateUmwelt And marrUHVSonst01(i).Objekt.ValidateWagnis
            Next i
        End If


        ' The error condition passed here is: exclusion ticked but no option chosen.
        ValidateUmwelt = ValidateUmwelt And SetValidationError(chkAltlastenausschluss.Checked And optAltlastenausschluss.SelectedIndex = -1, optAltlastenausschluss)
    End Function

    Private Sub UnHighlightAfterEditValueChanged(sender As Object, e As EventArgs) Handles cmbRisiko873200.EditValueChanged
        Try
            ' The sender is late-bound, and the Try discards the error if it has no text or
            ' backcolor member. The highlight is only cleared once the combo shows some text.
            If sender.text <> "" Then sender.backcolor = Color.White
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UnHighlightAfterValidatedOptions(sender As Object, e As EventArgs) Handles optAltlastenausschluss.Validated
        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts both validated controls back to their normal background colours, the same ones used by
    ''' the two handlers above.
    ''' </summary>
    Private Sub UnHighlightAfterReset()
        cmbRisiko873200.BackColor = Color.White
        optAltlastenausschluss.BackColor = Color.Transparent
    End Sub


#Region " Wert für BS pro Wert festlegen "
    ''' <summary>
    ''' If there was a previous value and the user entered a different non-zero amount, ManuellerBS
    ''' is set to True. For example, changing 120 to 150 sets the flag and raises UHVUSVCalculated.
    ''' </summary>
    Private Sub curRisiko873200Beitrag_Validated(sender As Object, e As EventArgs) Handles curRisiko873200Beitrag.Validated
        If Convert.ToString(curRisiko873200Beitrag.OldEditValue) <> "" Then
            If curRisiko873200Beitrag.OldEditValue <> curRisiko873200Beitrag.DecimalValue And curRisiko873200Beitrag.DecimalValue <> 0 Then ManuellerBS = True
        End If

        ' Entering 0 triggers CalcRisiko873200(True) instead of raising the event, and it does not
        ' clear ManuellerBS here.
        If curRisiko873200Beitrag.DecimalValue = 0 Then
            CalcRisiko873200(True)
        Else
            RaiseEvent UHVUSVCalculated()
        End If
    End Sub
#End Region
End Class
