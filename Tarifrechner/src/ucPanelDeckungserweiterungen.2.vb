' User control for the coverage-extension section of the tariff form: extra risks (rows of
' ucDetailUHVUSVSonstigeTankanlagen), deductibles for personal, property and financial losses, and
' foreign-loss rows (ucDetailAuslandsschaeden), each with its own checkbox and free-text agreement
' memo. LoadFromXML fills the controls from the /RENTADOR/Antrag/ subtree and hands the row lists
' to the LoadXML helpers, which grow the row arrays and then recalculate. The Get...Liste
' functions turn the same state into display text, GetXMLDeckungserw02 turns it into XML, and
' ValidateDeckungserweiterung checks it. Checkbox handlers keep the deductible inputs enabled in
' step with their boxes and raise SelbstbehalteChecked so the host can react.
Partial Public Class ucPanelDeckungserweiterungen
    Inherits System.Windows.Forms.UserControl

    'Deckungserw01
    Private marrDeckungserw01() As stcDeckungserw01
    ''' <summary>
    ''' One row of the extra-risks list; the loops in this class read the array from index 1 up to
    ''' AnzDeckungserw01.
    ''' </summary>
    Private Structure stcDeckungserw01
        Dim Objekt As ucDetailUHVUSVSonstigeTankanlagen
    End Structure

    ''' <summary>
    ''' Rows of foreign-loss cover, also read from index 1 up to AnzDeckungserw02.
    ''' </summary>
    Private marrDeckungserw02() As stcDeckungserw02
    Private Structure stcDeckungserw02
        Dim Objekt As ucDetailAuslandsschaeden
    End Structure

    ''' <summary>
    ''' Writes one Auslandsschaden element per row, with the four ExportValue fragments inside it
    ''' and CRLF after it. A row whose four fragments are all empty strings produces nothing.
    ''' </summary>
    Private Function GetXMLDeckungserw02() As String
        Dim RetVal As String = ""
        For i As Short = 1 To AnzDeckungserw02
            Dim strTemp As String = ""
            With Me.marrDeckungserw02(i).Objekt
                strTemp &= ExportValue("Schaden", .cmbWagnis)
                strTemp &= ExportValue("Umsatz", .curUmsatz)
                strTemp &= ExportValue("Beitragssatz", .curBS)
                strTemp &= ExportValue("Mindestbeitrag", .curMinBeitrag)
            End With

            If strTemp <> "" Then
                ' Argument {1} is the tag name, so each row becomes
                ' <Auslandsschaden>fragments</Auslandsschaden>.
                RetVal &= String.Format("<{1}>{0}</{1}>", strTemp, "Auslandsschaden") & vbCrLf
            End If
        Next
        Return RetVal
    End Function

    ''' <summary>
    ''' Raised by doScroll so the host can scroll when the wheel turns over one of the group boxes.
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        ' When a line fails, the error text goes to the debug output and Resume Next continues
        ' with the following line, so one missing or bad node does not stop the rest of the load.
        On Error GoTo L0
        ' Element paths are relative to /RENTADOR/Antrag/; with the default empty sBasenode the
        ' first lookup is /RENTADOR/Antrag/HatNebenwagnisse.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        chkDeckungserw01.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "HatNebenwagnisse"))
        If chkDeckungserw01.Checked Then
            ' Row lists are read only when their checkbox came back checked; the memo texts
            ' further down are read either way.
            LoadXMLDeckungserw01(oXMLDoc, sBasenode & "Nebenwagnisse")
        End If

        chkSB_P.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "HatSB_Personenschäden"))
        curSB_P_Betrag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_P_Betrag"))
        curSB_P_Min.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_P_Min"))
        curSB_P_Max.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_P_Max"))
        chkSB_S.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "HatSB_Sachschäden"))
        curSB_S_Betrag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_S_Betrag"))
        curSB_S_Min.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_S_Min"))
        curSB_S_Max.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_S_Max"))
        chkSB_V.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "HatSB_Vermögensschäden"))
        curSB_V_Betrag.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_V_Betrag"))
        curSB_V_Min.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_V_Min"))
        curSB_V_Max.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "SB_V_Max"))
        chkDeckungserweiterungSBSV.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Selbstbehalte_Vereinbarungen"))
        memoDeckungserweiterungSBSV.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Selbstbehalte_Vereinbarung"))

        chkDeckungserw02.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "HatAuslandsschäden"))
        If chkDeckungserw02.Checked Then
            LoadXMLDeckungserw02(oXMLDoc, sBasenode & "Auslandsschäden")
        End If
        chkDeckungserw02b.Checked = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Auslandsschäden_Vereinbarungen"))
        memoDeckungserw02b.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Auslandsschäden_Vereinbarung"))
        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    Private Sub LoadXMLDeckungserw01(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        ' A missing child element makes Item return Nothing. The failing assignment is then
        ' skipped and the next one runs, so absent fields leave the row's previous values.
        On Error Resume Next
        Dim oXMLRootElement As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Short = 0
        ' The first child is written into the row at index AnzDeckungserw01 without adding one.
        ' From the second child on, AddDeckungserw01 is called before writing to that index.
        For Each oXMLElement As System.Xml.XmlElement In oXMLRootElement.ChildNodes
            i += 1
            If i > 1 Then
                AddDeckungserw01()
            End If
            With marrDeckungserw01(AnzDeckungserw01).Objekt
                .cmbArt.EditValue = oXMLElement.Item("Wagnis").InnerText
                .memoWagnis.Text = oXMLElement.Item("Beschreibung").InnerText
                .curBS.EditValue = oXMLElement.Item("Beitrag").InnerText
            End With
        Next
        ' Runs after every row is filled so that totals reflect the loaded values.
        CalcDeckungserw01()
    End Sub

    Private Sub LoadXMLDeckungserw02(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        On Error Resume Next
        Dim oXMLRootElement As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Short = 0
        ' Same row-filling pattern as LoadXMLDeckungserw01, but fields are looked up with
        ' SelectSingleNode by child name.
        For Each oXMLElement As System.Xml.XmlElement In oXMLRootElement.ChildNodes
            i += 1
            If i > 1 Then
                AddDeckungserw02()
            End If
            With marrDeckungserw02(AnzDeckungserw02).Objekt
                .cmbWagnis.EditValue = oXMLElement.SelectSingleNode("Schaden").InnerText
                .curUmsatz.EditValue = oXMLElement.SelectSingleNode("Umsatz").InnerText
                .curBS.EditValue = oXMLElement.SelectSingleNode("Beitragssatz").InnerText
                .curMinBeitrag.EditValue = oXMLElement.SelectSingleNode("Mindestbeitrag").InnerText
            End With
        Next
        CalcDeckungserw02()
    End Sub

    ''' <summary>
    ''' Builds one "Art: description&lt;TAB&gt;amount EUR" entry per row with a selected type. "
    ''' EUR" is dropped when the amount text is empty, and rows with no selection are skipped.
    ''' Entries are joined by the literal text \vbLf, not a line break.
    ''' </summary>
    Function GetDeckungserw01Liste() As String
        Dim RetVal As String = ""
        Dim decSumBeitrag As Decimal = 0
        If chkDeckungserw01.Checked Then
            For i As Short = 1 To AnzDeckungserw01
                Dim strSingle As String = ""
                With marrDeckungserw01(i).Objekt
                    If .cmbArt.SelectedIndex <> -1 Then
                        decSumBeitrag += .curBS.DecimalValue

                        If .curBS.Text <> "" Then
                            strSingle = String.Format("{0}: {1}{2}{3} EUR", .cmbArt.Text, .memoWagnis.Text, vbTab, .curBS.Text)
                        Else
                            strSingle = String.Format("{0}: {1}{2}{3}", .cmbArt.Text, .memoWagnis.Text, vbTab, "")
                        End If

                    End If
                End With
                If strSingle <> "" Then
                    If RetVal <> "" Then RetVal &= "\vbLf"
                    RetVal &= strSingle
                End If
            Next
        End If
        Return RetVal
    End Function

    ''' <summary>
    ''' Lists each foreign-loss row with a selected risk and its premium, then optionally appends
    ''' the free-text agreements.
    ''' </summary>
    Function GetDeckungserw02Liste() As String
        Dim RetVal As String = ""
        If chkDeckungserw02.Checked Then
            For i As Short = 1 To AnzDeckungserw02
                Dim strSingle As String = ""
                With marrDeckungserw02(i).Objekt
                    Dim decBeitrag As Decimal
                    ' The premium is the rate per thousand of turnover, rounded to two places, but
                    ' at least the minimum premium. Example: rate 2.5 and turnover 100000 give
                    ' 250.00, so a minimum of 300 wins; equal values also take the minimum,
                    ' because the test is strictly greater.
                    If Round(marrDeckungserw02(i).Objekt.curBS.DecimalValue * marrDeckungserw02(i).Objekt.curUmsatz.DecimalValue / 1000, 2) > marrDeckungserw02(i).Objekt.curMinBeitrag.DecimalValue Then
                        decBeitrag = Round(marrDeckungserw02(i).Objekt.curBS.DecimalValue * marrDeckungserw02(i).Objekt.curUmsatz.DecimalValue / 1000, 2)
                    Else
                        decBeitrag = marrDeckungserw02(i).Objekt.curMinBeitrag.DecimalValue
                    End If

                    If .cmbWagnis.SelectedIndex <> -1 Then
                        ' {2}{2} puts two tabs between the turnover and the premium column.
                        strSingle = String.Format("Auslandsschäden: {0}; anteiliger Jahresumsatz: {1} EUR{2}{2}{3} EUR", _
                                                    .cmbWagnis.Text, .curUmsatz.Text, vbTab, decBeitrag)
                    End If
                    If strSingle <> "" Then
                        If RetVal <> "" Then RetVal &= "\vbLf"
                        RetVal &= strSingle
                    End If
                End With
            Next
        End If
        If chkDeckungserw02b.Checked Then
            ' The literal \vbLf\vbLf separator is added only when rows were listed. The heading
            ' itself is followed by a real vbCrLf.
            If RetVal <> "" Then RetVal &= "\vbLf\vbLf"
            RetVal &= "Sonstige Vereinbarunge zu Auslandschäden:" & vbCrLf & Me.memoDeckungserw02b.Text & "\vbLf"
        End If
        Return RetVal
    End Function

    ''' <summary>
    ''' Enables the three personal-loss inputs and the copy button together with the checkbox. The
    ''' button therefore copies only while personal-loss deductibles are on.
    ''' </summary>
    Private Sub chkSB_P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSB_P.CheckedChanged
        Me.curSB_P_Betrag.Enabled = Me.chkSB_P.Checked
        Me.curSB_P_Min.Enabled = Me.chkSB_P.Checked
        Me.curSB_P_Max.Enabled = Me.chkSB_P.Checked
        Me.cmdÜbernehmen.Enabled = Me.chkSB_P.Checked

        RaiseEvent SelbstbehalteChecked()
    End Sub

    Private Sub chkSB_S_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSB_S.CheckedChanged
        Me.curSB_S_Betrag.Enabled = Me.chkSB_S.Checked
        Me.curSB_S_Min.Enabled = Me.chkSB_S.Checked
        Me.curSB_S_Max.Enabled = Me.chkSB_S.Checked

        RaiseEvent SelbstbehalteChecked()
    End Sub

    Private Sub chkSB_V_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSB_V.CheckedChanged
        Me.curSB_V_Betrag.Enabled = Me.chkSB_V.Checked
        Me.curSB_V_Min.Enabled = Me.chkSB_V.Checked
        Me.curSB_V_Max.Enabled = Me.chkSB_V.Checked

        RaiseEvent SelbstbehalteChecked()
    End Sub

    Private Sub cmdÜbernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdÜbernehmen.Click
        ' Checking the two boxes first runs their CheckedChanged handlers, which enable the target
        ' inputs and raise SelbstbehalteChecked before the values are copied.
        Me.chkSB_S.Checked = True
        Me.chkSB_V.Checked = True

        Me.curSB_S_Betrag.DecimalValue = Me.curSB_P_Betrag.DecimalValue
        Me.curSB_S_Min.DecimalValue = Me.curSB_P_Min.DecimalValue
        Me.curSB_S_Max.DecimalValue = Me.curSB_P_Max.DecimalValue

        Me.curSB_V_Betrag.DecimalValue = Me.curSB_P_Betrag.DecimalValue
        Me.curSB_V_Min.DecimalValue = Me.curSB_P_Min.DecimalValue
        Me.curSB_V_Max.DecimalValue = Me.curSB_P_Max.DecimalValue
    End Sub

    ''' <summary>
    ''' Writes one line per checked deductible type, such as "Personenschäden:
    ''' &lt;TAB&gt;Selbstbehalt 10%, mindestens 250 EUR, höchstens 2500 EUR". A checked type with
    ''' all fields empty still yields its label and tab.
    ''' </summary>
    Function GetSBListe() As String
        Dim RetVal As String = ""
        Dim sbmin As String
        Dim sbmax As String
        Dim strTemp As String = ""

        sbmin = ""
        sbmax = ""
        If Me.chkSB_P.Checked Then
            If Me.curSB_P_Betrag.Text <> "" Then strTemp = String.Format("Selbstbehalt {0}%", Me.curSB_P_Betrag.Text)
            If Me.curSB_P_Min.Text <> "" Then sbmin = String.Format("mindestens {0} EUR", Me.curSB_P_Min.Text)
            If Me.curSB_P_Max.Text <> "" Then sbmax = String.Format("höchstens {0} EUR", Me.curSB_P_Max.Text)

            ' A comma is inserted only when both sides are non-empty. Example: with no percentage
            ' and no minimum but a maximum of 2500, the result is just "höchstens 2500 EUR".
            If strTemp <> "" And sbmin <> "" Then strTemp &= ", " & sbmin Else strTemp &= sbmin
            If strTemp <> "" And sbmax <> "" Then strTemp &= ", " & sbmax Else strTemp &= sbmax

            If RetVal <> "" Then RetVal = RetVal & "\vbLf"
            RetVal = RetVal & "Personenschäden: " & vbTab & strTemp
        End If

        strTemp = ""
        sbmin = ""
        sbmax = ""
        If Me.chkSB_S.Checked Then
            If Me.curSB_S_Betrag.Text <> "" Then strTemp = String.Format("Selbstbehalt {0}%", Me.curSB_S_Betrag.Text)
            If Me.curSB_S_Min.Text <> "" Then sbmin = String.Format("mindestens {0} EUR", Me.curSB_S_Min.Text)
            If Me.curSB_S_Max.Text <> "" Then sbmax = String.Format("höchstens {0} EUR", Me.curSB_S_Max.Text)

            If strTemp <> "" And sbmin <> "" Then strTemp &= ", " & sbmin Else strTemp &= sbmin
            If strTemp <> "" And sbmax <> "" Then strTemp &= ", " & sbmax Else strTemp &= sbmax

            If RetVal <> "" Then RetVal = RetVal & "\vbLf"
            RetVal = RetVal & "Sachschäden: " & vbTab & strTemp
        End If

        strTemp = ""
        sbmin = ""
        sbmax = ""
        If Me.chkSB_V.Checked Then
            If Me.curSB_V_Betrag.Text <> "" Then strTemp = String.Format("Selbstbehalt {0}%", Me.curSB_V_Betrag.Text)
            If Me.curSB_V_Min.Text <> "" Then sbmin = String.Format("mindestens {0} EUR", Me.curSB_V_Min.Text)
            If Me.curSB_V_Max.Text <> "" Then sbmax = String.Format("höchstens {0} EUR", Me.curSB_V_Max.Text)

            If strTemp <> "" And sbmin <> "" Then strTemp &= ", " & sbmin Else strTemp &= sbmin
            If strTemp <> "" And sbmax <> "" Then strTemp &= ", " & sbmax Else strTemp &= sbmax

            If RetVal <> "" Then RetVal = RetVal & "\vbLf"
            RetVal = RetVal & "Vermögensschäden: " & vbTab & strTemp
        End If
        ' The agreement block is appended even when no deductible line precedes it, so the text
        ' may then start with the \vbLf markers.
        If Me.chkDeckungserweiterungSBSV.Checked Then RetVal = RetVal & "\vbLf\vbLfSonstige Vereinbarunge zu Selbstbehalten:\vbLf" & Me.memoDeckungserweiterungSBSV.Text
        Return RetVal
    End Function

    Public Delegate Sub BeiträgeKalkuliertEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub SelbstbehalteCheckedEventHandler()

    ''' <summary>
    ''' Re-raises the wheel event with this control as sender. Any exception from the host's handler
    ''' is swallowed here.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp02Selbstbehalte.MouseWheel, grp01Zusatzwagnisse.MouseWheel, grp03Auslandsschaeden.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

    ReadOnly Property SelbstbehalteGewaehlt()
        Get
            ' True when any of the three deductible boxes is checked.
            Return Me.chkSB_P.Checked Or Me.chkSB_S.Checked Or Me.chkSB_V.Checked
        End Get
    End Property
    ''' <summary>
    ''' Setting True unchecks and disables all three deductible boxes. Setting False only re-enables
    ''' them and does not restore earlier check states.
    ''' </summary>
    WriteOnly Property SelbstbehalteGesperrt()
        Set(ByVal value)
            Me.chkSB_P.Checked = Me.chkSB_P.Checked And Not value
            Me.chkSB_S.Checked = Me.chkSB_S.Checked And Not value
            Me.chkSB_V.Checked = Me.chkSB_V.Checked And Not value

            Me.chkSB_P.Enabled = Not value
            Me.chkSB_S.Enabled = Not value
            Me.chkSB_V.Enabled = Not value
        End Set
    End Property


    ''' <summary>
    ''' Starts True and ANDs in every check. VB's And does not short-circuit, so each row's
    ''' ValidateWagnis and each SetValidationError call runs even after an earlier failure.
    ''' </summary>
    Function ValidateDeckungserweiterung() As Boolean
        Dim RetVal As Boolean = True

        If chkDeckungserw01.Checked Then
            For i As Short = 1 To AnzDeckungserw01
                RetVal = RetVal And marrDeckungserw01(i).Objekt.ValidateWagnis
            Next
        End If

        Dim tmpVal As Boolean
        tmpVal = RetVal
        ' Flags the percentage field when the box is checked, the percentage is 0 and a minimum or
        ' maximum is set. Example: percentage 0 with minimum 100 gives a True condition. RetVal
        ' stays True only while each call returns True.
        RetVal = tmpVal And SetValidationError(chkSB_P.Checked And curSB_P_Betrag.DecimalValue = 0 And (curSB_P_Min.DecimalValue <> 0 Or curSB_P_Max.DecimalValue <> 0), curSB_P_Betrag)
        tmpVal = RetVal
        RetVal = tmpVal And SetValidationError(chkSB_S.Checked And curSB_S_Betrag.DecimalValue = 0 And (curSB_S_Min.DecimalValue <> 0 Or curSB_S_Max.DecimalValue <> 0), curSB_S_Betrag)
        tmpVal = RetVal
        RetVal = tmpVal And SetValidationError(chkSB_V.Checked And curSB_V_Betrag.DecimalValue = 0 And (curSB_V_Min.DecimalValue <> 0 Or curSB_V_Max.DecimalValue <> 0), curSB_V_Betrag)
        tmpVal = RetVal
        ' A checked agreement box needs non-empty memo text; the same rule is applied to
        ' memoDeckungserw02b below.
        RetVal = tmpVal And SetValidationError(chkDeckungserweiterungSBSV.Checked And Me.memoDeckungserweiterungSBSV.Text = "", memoDeckungserweiterungSBSV)

        If chkDeckungserw02.Checked Then
            For i As Short = 1 To AnzDeckungserw02
                RetVal = RetVal And marrDeckungserw02(i).Objekt.ValidateWagnis
            Next
        End If

        tmpVal = RetVal
        RetVal = tmpVal And SetValidationError(chkDeckungserw02b.Checked And Me.memoDeckungserw02b.Text = "", memoDeckungserw02b)
        Return RetVal
    End Function

    ''' <summary>
    ''' Resets the background to white once the edited field has text. Clearing a field does not
    ''' restore the highlight. Members are reached late-bound, and failures are ignored.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                memoDeckungserw02b.EditValueChanged, memoDeckungserweiterungSBSV.EditValueChanged, curSB_V_Max.EditValueChanged, _
                curSB_V_Min.EditValueChanged, curSB_V_Betrag.EditValueChanged, curSB_S_Max.EditValueChanged, curSB_S_Min.EditValueChanged, _
                curSB_S_Betrag.EditValueChanged, curSB_P_Max.EditValueChanged, curSB_P_Min.EditValueChanged, curSB_P_Betrag.EditValueChanged

        Try
            If sender.text <> "" Then
                sender.backcolor = System.Drawing.Color.White
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears the background of all eleven fields that the handler above watches, whether or not
    ''' they currently have text.
    ''' </summary>
    Private Sub UnHighlightAfterReset()
        Me.curSB_P_Betrag.BackColor = System.Drawing.Color.White
        Me.curSB_P_Min.BackColor = System.Drawing.Color.White
        Me.curSB_P_Max.BackColor = System.Drawing.Color.White

        Me.curSB_S_Betrag.BackColor = System.Drawing.Color.White
        Me.curSB_S_Min.BackColor = System.Drawing.Color.White
        Me.curSB_S_Max.BackColor = System.Drawing.Color.White

        Me.curSB_V_Betrag.BackColor = System.Drawing.Color.White
        Me.curSB_V_Min.BackColor = System.Drawing.Color.White
        Me.curSB_V_Max.BackColor = System.Drawing.Color.White

        Me.memoDeckungserweiterungSBSV.BackColor = System.Drawing.Color.White
        Me.memoDeckungserw02b.BackColor = System.Drawing.Color.White
    End Sub

End Class
