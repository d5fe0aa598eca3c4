' Manages three growable lists of risk detail controls on this panel: 877000 and 873300 entries
' inside grpUHV01_04, and 021000 entries inside grpGewaesserschaden. Each list keeps its controls
' in an array indexed from 1, whose first slot is the designer-placed control, plus a count
' property; the Add methods copy Left and Top from existing slots, so Init must have filled slot 1
' first. Adding or deleting an entry wires or unwires its DoDelete and BeitragChanged events,
' re-lays out the group and calls SetGroupOrder. Every change to an entry's contribution flows
' into a Calc method that sums the entries into the list's total field. Getter methods turn each
' list into XML fragments and tab-separated text lines, and the LoadXML methods rebuild a list
' from such fragments.
Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents infoUHVOpt04 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Total field for the 877000 list, written only by CalcRisiko877000.
    ''' </summary>
    Friend WithEvents curBeitragRisiko877000 As genNumericEdit
    Friend WithEvents lblBeitragUHVOpt04 As genLabel
    Friend WithEvents suffixBeitragUHVOpt04 As genLabelEUR
    Friend WithEvents curBeitragRisiko873300 As genNumericEdit
    Friend WithEvents lblBeitragUHVOpt05 As genLabel
    Friend WithEvents suffixBeitragUHVOpt05 As genLabelEUR
    ''' <summary>
    ''' Designer-placed first 873300 entry. InitRisiko873300 puts it into slot 1, and its Handles
    ''' clauses cover only this instance; added entries are wired with AddHandler instead.
    ''' </summary>
    Friend WithEvents objDetailRisiko873300 As Tarifrechner.ucDetailTankanlagen
    Friend WithEvents cmdAddRisiko873300 As genCommandPrioA
    Friend WithEvents cmdAddRisiko877000 As genCommandPrioA
    Friend WithEvents cmdAddRisiko021000 As genCommandPrioA
    Friend WithEvents objDetailRisiko021000 As Tarifrechner.ucDetailTankanlagen
    Friend WithEvents lblRisiko877000 As genLabel
    ''' <summary>
    ''' Designer-placed first 877000 entry, of a different detail control type than the two
    ''' Tankanlagen lists; InitRisiko877000 makes it slot 1.
    ''' </summary>
    Friend WithEvents objDetailRisiko877000 As Tarifrechner.ucDetailUHVUSVAbwasserrisiko

#Region "WA00002238 Beitragssätze immer direkt editierbar"
#End Region

#Region "Positionierung und Bemaßung"

#Region "UHV 01 bis 04"

    ''' <summary>
    ''' Lays out the 873300 block and then the 877000 block below it. The call order matters because
    ''' SetPositionRisiko877000 reads cmdAddRisiko873300.Top.
    ''' </summary>
    Private Sub SetPositionRisiko873300()
        ' The block starts 33 px down, or 75 px lower (108) when the 873200 option occupies the
        ' top of the group.
        Dim nTop As Short = 33

        If Risiko873200Verfuegbar = True Then
            nTop = 33 + 75
        End If

        If Risiko873300Verfuegbar = True Then
            ' The checkbox sits at nTop, the labels 3 px lower and the numeric edit 1 px higher,
            ' so their text lines up with the checkbox.
            chkRisiko873300.Top = nTop
            lblBeitragUHVOpt05.Top = nTop + 3
            curBeitragRisiko873300.Top = nTop - 1
            suffixBeitragUHVOpt05.Top = nTop + 3
            ' Entries stack from 31 px below the checkbox, each ABSTAND_ZEILEN below the previous
            ' entry's bottom; with nTop 108 the first entry sits at 139.
            marrRisiko873300(1).Objekt.Top = nTop + 31
            For i As Short = 2 To AnzRisiko873300
                marrRisiko873300(i).Objekt.Top = marrRisiko873300(i - 1).Objekt.Top + marrRisiko873300(i - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
            Next i
            ' The add button follows 8 px under the last entry, and the 877000 block measures from
            ' it.
            cmdAddRisiko873300.Top = marrRisiko873300(AnzRisiko873300).Objekt.Top + marrRisiko873300(AnzRisiko873300).Objekt.Height + 8
        End If

        SetPositionRisiko877000()
    End Sub

    Private Sub SetPositionRisiko877000()
        ' Recomputes the same start value so this method can also run on its own from
        ' AddRisiko877000 and DelRisiko877000.
        Dim nTop As Short = 33

        If Risiko873200Verfuegbar = True Then
            nTop = nTop + 75
        End If

        If Risiko873300Verfuegbar = True Then
            ' When the 873300 block is shown, this block starts 31 px below its add button, so
            ' that button must already have its final position.
            nTop = cmdAddRisiko873300.Top + 31
        End If

        If Risiko877000Verfuegbar = True Then
            chkRisiko877000.Top = nTop
            lblRisiko877000.Top = nTop + 3
            infoUHVOpt04.Top = nTop + 1
            lblBeitragUHVOpt04.Top = nTop + 3
            curBeitragRisiko877000.Top = nTop - 1
            suffixBeitragUHVOpt04.Top = nTop + 3
            ' The first entry sits 51 px below the header row, 20 px more than in the 873300
            ' block.
            marrRisiko877000(1).Objekt.Top = nTop + 51
            For i As Short = 2 To AnzRisiko877000
                marrRisiko877000(i).Objekt.Top = marrRisiko877000(i - 1).Objekt.Top + marrRisiko877000(i - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
            Next i
            cmdAddRisiko877000.Top = marrRisiko877000(AnzRisiko877000).Objekt.Top + marrRisiko877000(AnzRisiko877000).Objekt.Height + 8
        End If

        ' The group height is the bottom of the lowest visible add button plus 15 px, falling back
        ' to the 873200 option when neither list is available.
        If Risiko877000Verfuegbar = True Then
            grpUHV01_04.Height = cmdAddRisiko877000.Top + cmdAddRisiko877000.Height + 15
        ElseIf Risiko873300Verfuegbar = True Then
            grpUHV01_04.Height = cmdAddRisiko873300.Top + cmdAddRisiko873300.Height + 15
        Else
            grpUHV01_04.Height = optRisiko873200.Top + optRisiko873200.Height + 15
        End If

    End Sub

#End Region
#End Region

#Region "Risiko877000"
    ''' <summary>
    ''' Toggling enables or disables every entry and the add button, then recalculates, which drops
    ''' the total to 0 when unchecked.
    ''' </summary>
    Private Sub chkRisiko877000_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko877000.CheckedChanged
        EnableRisiko877000(chkRisiko877000.Checked)
        CalcRisiko877000()
    End Sub

    Private Sub cmdAddRisiko877000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddRisiko877000.Click
        AddRisiko877000()
    End Sub

    Private Sub objDetailRisiko877000_BeitragChanged() Handles objDetailRisiko877000.BeitragChanged
        CalcRisiko877000()
    End Sub

    ''' <summary>
    ''' ObjektNummer is the entry's LfdNummer, which DelRisiko877000 uses directly as the array
    ''' index.
    ''' </summary>
    Private Sub objDetailRisiko877000_DoDelete(ByVal ObjektNummer As Short) Handles objDetailRisiko877000.DoDelete
        DelRisiko877000(ObjektNummer)
    End Sub

#Region "Verwaltung von Objekten"
    ''' <summary>
    ''' Entries live at indices 1 to AnzRisiko877000; index 0 is never filled by the code here.
    ''' </summary>
    Private marrRisiko877000() As stcRisiko877000

    ''' <summary>
    ''' Entry count and array upper bound; Init, Add and Del always change the two together.
    ''' </summary>
    Private Property AnzRisiko877000 As Short
    Private Sub InitRisiko877000()
        AnzRisiko877000 = 1
        ReDim Preserve marrRisiko877000(0 To AnzRisiko877000)
        marrRisiko877000(AnzRisiko877000).Objekt = objDetailRisiko877000
        marrRisiko877000(AnzRisiko877000).Objekt.LfdNummer = 1
    End Sub
    ''' <summary>
    ''' New entries start with AllowEdit False and no caption line, since only slot 1 shows the
    ''' caption. Unlike the Tankanlagen lists, their contribution field is made editable
    ''' unconditionally.
    ''' </summary>
    Private Sub AddRisiko877000()
        AnzRisiko877000 = AnzRisiko877000() + 1

        Dim oTanklage As New ucDetailUHVUSVAbwasserrisiko
        oTanklage.Left = marrRisiko877000(1).Objekt.Left
        oTanklage.AllowEdit = False
        oTanklage.ShowCaptionLine = False
        ' Provisional position under the current last entry; SetPositionRisiko877000 recomputes
        ' all positions below.
        oTanklage.Top = marrRisiko877000(AnzRisiko877000() - 1).Objekt.Top + marrRisiko877000(AnzRisiko877000() - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
        oTanklage.LfdNummer = AnzRisiko877000
        oTanklage.curBS.IsReadOnly = False
        grpUHV01_04.Controls.Add(oTanklage)

        ' AddHandler is needed because the Handles clauses only cover objDetailRisiko877000;
        ' DelRisiko877000 removes these same handlers before disposing.
        AddHandler oTanklage.DoDelete, AddressOf DelRisiko877000
        AddHandler oTanklage.BeitragChanged, AddressOf CalcRisiko877000

        ' The array grows to the new count, so the new control lands in the last slot.
        ReDim Preserve marrRisiko877000(0 To AnzRisiko877000)
        marrRisiko877000(AnzRisiko877000).Objekt = oTanklage

        SetPositionRisiko877000()
        SetGroupOrder()
    End Sub
    ''' <summary>
    ''' iLfdNr must equal the entry's slot, and the shift loop renumbers the remaining entries to
    ''' keep LfdNummer equal to the index.
    ''' </summary>
    Private Sub DelRisiko877000(ByVal iLfdNr As Short)

        If AnzRisiko877000 = 0 Then
            Exit Sub
        End If

        ' With more than one entry the control is removed, unwired and disposed. The last
        ' remaining entry is only reset, so the list always keeps one control.
        If AnzRisiko877000() > 1 Then
            grpUHV01_04.Controls.Remove(marrRisiko877000(iLfdNr).Objekt)
            RemoveHandler marrRisiko877000(iLfdNr).Objekt.DoDelete, AddressOf DelRisiko877000
            RemoveHandler marrRisiko877000(iLfdNr).Objekt.BeitragChanged, AddressOf CalcRisiko877000
            marrRisiko877000(iLfdNr).Objekt.Dispose()

            Dim val As Short
            ' Deleting slot 1 promotes entry 2 into slot 1 at the old top with its caption line
            ' turned on, and the shift then continues from slot 2.
            If iLfdNr = 1 Then
                val = marrRisiko877000(1).Objekt.Top
                marrRisiko877000(1).Objekt = marrRisiko877000(2).Objekt
                With marrRisiko877000(1).Objekt
                    .Top = val
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If
            Dim i As Short
            Dim nTop As Short
            ' Moves each later entry down one slot and renumbers it. For example, with three
            ' entries and entry 2 deleted, entry 3 becomes slot 2 with number 2, and ReDim
            ' Preserve then cuts off slot 3. SetPositionRisiko877000 below recomputes these tops
            ' when the list is available.
            For i = iLfdNr To AnzRisiko877000() - 1
                nTop = marrRisiko877000(i).Objekt.Top
                marrRisiko877000(i).Objekt = marrRisiko877000(i + 1).Objekt
                marrRisiko877000(i).Objekt.Top = nTop
                marrRisiko877000(i).Objekt.LfdNummer = i
            Next i


            AnzRisiko877000 = AnzRisiko877000() - 1
            ReDim Preserve marrRisiko877000(0 To AnzRisiko877000)
            marrRisiko877000(AnzRisiko877000).Objekt.Focus()
        Else
            marrRisiko877000(1).Objekt.ResetValues()
        End If
        ' Focus finally moves to the add button, then the total and layout are refreshed for the
        ' shorter list.
        cmdAddRisiko877000.Focus()
        CalcRisiko877000()

        SetPositionRisiko877000()
        SetGroupOrder()
    End Sub

#End Region


    ''' <summary>
    ''' Suspending layout avoids a re-layout per entry; ResumeLayout(False) then skips the immediate
    ''' layout pass.
    ''' </summary>
    Private Sub EnableRisiko877000(bEnabled As Boolean)
        Me.SuspendLayout()
        Dim iLfdNr As Short
        For iLfdNr = 1 To AnzRisiko877000()
            marrRisiko877000(iLfdNr).Objekt.Enabled = bEnabled
        Next iLfdNr
        cmdAddRisiko877000.Enabled = bEnabled
        Me.ResumeLayout(False)
    End Sub
    ''' <summary>
    ''' Sums curBS of every entry only while the checkbox is checked; entries of 120.50 and 30.00
    ''' give 150.50, and unchecked gives 0.
    ''' </summary>
    Private Sub CalcRisiko877000()
        Dim iLfdNr As Short
        Dim curBSTmp As Decimal = 0

        If chkRisiko877000.Checked = True Then
            For iLfdNr = 1 To AnzRisiko877000()
                curBSTmp += marrRisiko877000(iLfdNr).Objekt.curBS.DecimalValue
            Next iLfdNr
        End If

        curBeitragRisiko877000.DecimalValue() = curBSTmp
    End Sub
    ''' <summary>
    ''' Writes the checkbox value first, then one Risiko element per entry with Beschreibung and
    ''' Beitrag, in the child order LoadXMLRisiko877000 expects.
    ''' </summary>
    Private Function GetXMLRisiko877000() As String
        Dim str As String = "Gewählt"
        GetXMLRisiko877000 = ExportValue(str, chkRisiko877000) & vbNewLine

        str = ""
        Dim i As Short
        For i = 1 To AnzRisiko877000
            str = mdlCommonFunction.ExportValue("Beschreibung", marrRisiko877000(i).Objekt.memoWagnis) _
                & mdlCommonFunction.ExportValue("Beitrag", marrRisiko877000(i).Objekt.curBS)

            ' An entry whose exported values are all empty is left out of the XML.
            If Not str = "" Then
                GetXMLRisiko877000 = GetXMLRisiko877000 & String.Format("<{1}>{0}</{1}>", str, "Risiko") & vbNewLine
            End If

        Next i
    End Function

    ''' <summary>
    ''' The node at sBasenode must hold the checkbox value as its first child and one entry per
    ''' further child, as GetXMLRisiko877000 writes them.
    ''' </summary>
    Private Sub LoadXMLRisiko877000(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        ' A failing statement, such as reading InnerText of a missing Beschreibung or Beitrag
        ' child, is skipped and execution continues, so that field keeps its previous value.
        On Error Resume Next

        Dim nChildNode As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim oChildNode As System.Xml.XmlElement

        Dim nAnz As Short = 0

        For Each oChildNode In nChildNode.ChildNodes
            ' Child 0 sets the checkbox and child 1 fills the current last entry; each later child
            ' first adds an entry. Starting from the single initial entry, three entry nodes
            ' therefore end up in slots 1 to 3.
            If nAnz = 0 Then
                chkRisiko877000.Checked = CBool(oChildNode.InnerText)
            Else
                If nAnz > 1 Then
                    AddRisiko877000()
                End If

                With marrRisiko877000(AnzRisiko877000).Objekt
                    .memoWagnis.EditValue = oChildNode.Item("Beschreibung").InnerText
                    .curBS.EditValue = oChildNode.Item("Beitrag").InnerText
                End With
            End If
            nAnz = nAnz + 1
        Next


        CalcRisiko877000()
    End Sub

    ''' <summary>
    ''' Returns one line per entry that has a description, joined by vbLf with no trailing
    ''' separator; returns empty when the checkbox is unchecked.
    ''' </summary>
    Public Function GetRisiko877000Liste() As String
        Dim iLfdNr As Short
        Dim str As String
        GetRisiko877000Liste = ""

        If chkRisiko877000.Checked = False Then
            Exit Function
        End If

        For iLfdNr = 1 To AnzRisiko877000
            str = ""
            With marrRisiko877000(iLfdNr).Objekt
                If Not .memoWagnis.Text = "" Then
                    ' The line is the description, a tab, then the contribution text followed by
                    ' EUR; the fourth argument is an empty suffix.
                    str = String.Format("{0}{2}{1} EUR{3}", _
                                        .memoWagnis.Text, _
                                        .curBS.Text, _
                                        vbTab, _
                                        "")
                End If

            End With

            If Not str = "" Then
                If Not GetRisiko877000Liste = "" Then
                    GetRisiko877000Liste = GetRisiko877000Liste & vbLf
                End If
                GetRisiko877000Liste = GetRisiko877000Liste & str
            End If
        Next iLfdNr

    End Function

#End Region

#Region "Risiko873300"
    Private Sub chkRisiko873300_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko873300.CheckedChanged
        EnableRisiko873300(chkRisiko873300.Checked)
        CalcRisiko873300()
    End Sub


    Private Sub cmdAddRisiko873300_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddRisiko873300.Click
        AddRisiko873300()
    End Sub

    Private Sub objDetailRisiko873300_BeitragChanged() Handles objDetailRisiko873300.BeitragChanged
        CalcRisiko873300()
    End Sub

    Private Sub objDetailRisiko873300_DoDelete(ByVal ObjektNummer As Short) Handles objDetailRisiko873300.DoDelete
        DelRisiko873300(ObjektNummer)
    End Sub


#Region "Verwaltung von Objekten"

    ''' <summary>
    ''' Count and upper bound of marrRisiko873300, kept in step exactly as for the 877000 list.
    ''' </summary>
    Private Property AnzRisiko873300 As Short
    Private Sub InitRisiko873300()
        AnzRisiko873300 = 1
        ReDim Preserve marrRisiko873300(0 To AnzRisiko873300)
        marrRisiko873300(AnzRisiko873300).Objekt = objDetailRisiko873300
        marrRisiko873300(AnzRisiko873300).Objekt.LfdNummer = 1
    End Sub
    ''' <summary>
    ''' Works like AddRisiko877000, except that the new control is initialised with the key 873300
    ''' and takes m_eTarif and m_nSN. Its contribution field is editable only when
    ''' ManuelleBeitragssätze is set.
    ''' </summary>
    Private Sub AddRisiko873300()
        AnzRisiko873300 = AnzRisiko873300() + 1

        Dim oTanklage As New ucDetailTankanlagen
        oTanklage.Left = marrRisiko873300(1).Objekt.Left
        oTanklage.AllowEdit = False
        oTanklage.ShowCaptionLine = False
        oTanklage.Top = marrRisiko873300(AnzRisiko873300() - 1).Objekt.Top + marrRisiko873300(AnzRisiko873300() - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
        oTanklage.LfdNummer = AnzRisiko873300

        oTanklage.InitTankanlage("873300")
        oTanklage.curBS.IsReadOnly = Not ManuelleBeitragssätze
        oTanklage.Tarif = m_eTarif
        oTanklage.SonderNachlassSatz = m_nSN

        grpUHV01_04.Controls.Add(oTanklage)

        AddHandler oTanklage.DoDelete, AddressOf DelRisiko873300
        AddHandler oTanklage.BeitragChanged, AddressOf CalcRisiko873300

        ReDim Preserve marrRisiko873300(0 To AnzRisiko873300)
        marrRisiko873300(AnzRisiko873300).Objekt = oTanklage

        ' This full layout pass also moves the 877000 block beneath the grown list and resizes the
        ' group.
        SetPositionRisiko873300()
        SetGroupOrder()
    End Sub
    ''' <summary>
    ''' Follows the same slot rules as DelRisiko877000: the entry number is the array index, and a
    ''' sole entry is only reset.
    ''' </summary>
    Private Sub DelRisiko873300(ByVal iLfdNr As Short)

        If AnzRisiko873300 = 0 Then
            Exit Sub
        End If

        If AnzRisiko873300() > 1 Then
            grpUHV01_04.Controls.Remove(marrRisiko873300(iLfdNr).Objekt)
            RemoveHandler marrRisiko873300(iLfdNr).Objekt.DoDelete, AddressOf DelRisiko873300
            RemoveHandler marrRisiko873300(iLfdNr).Objekt.BeitragChanged, AddressOf CalcRisiko873300
            marrRisiko873300(iLfdNr).Objekt.Dispose()

            ' Promoting entry 2 into slot 1 raises it by 65 px and turns its caption on.
            ' SetPositionRisiko873300 at the end recomputes all tops when the list is available.
            If iLfdNr = 1 Then
                marrRisiko873300(1).Objekt = marrRisiko873300(2).Objekt
                With marrRisiko873300(1).Objekt
                    .Top = .Top - 65
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If
            Dim i As Short
            ' Shifts later entries down one slot and renumbers them, so each LfdNummer again
            ' equals its index before the array shrinks.
            For i = iLfdNr To AnzRisiko873300() - 1
                marrRisiko873300(i + 1).Objekt.Top = marrRisiko873300(i + 1).Objekt.Top
                marrRisiko873300(i).Objekt = marrRisiko873300(i + 1).Objekt
                marrRisiko873300(i).Objekt.LfdNummer = i
            Next i
            AnzRisiko873300 = AnzRisiko873300() - 1
            ReDim Preserve marrRisiko873300(0 To AnzRisiko873300)
        Else
            marrRisiko873300(1).Objekt.ResetValues()
        End If

        cmdAddRisiko873300.Focus()
        CalcRisiko873300()

        ' Re-lays out both UHV lists, because the 877000 block hangs from the 873300 add button.
        SetPositionRisiko873300()
        SetGroupOrder()
    End Sub
#End Region

    ''' <summary>
    ''' Unlike EnableRisiko877000, this toggles the entries without suspending layout.
    ''' </summary>
    Private Sub EnableRisiko873300(bEnabled As Boolean)
        Dim iLfdNr As Short
        For iLfdNr = 1 To AnzRisiko873300()
            marrRisiko873300(iLfdNr).Objekt.Enabled = bEnabled
        Next iLfdNr
        cmdAddRisiko873300.Enabled = bEnabled
    End Sub
    ''' <summary>
    ''' Uses the same summation rule as CalcRisiko877000: the sum while checked, otherwise 0.
    ''' </summary>
    Private Sub CalcRisiko873300()
        Dim iLfdNr As Short
        Dim curBSTmp As Decimal = 0

        If chkRisiko873300.Checked = True Then
            For iLfdNr = 1 To AnzRisiko873300()
                curBSTmp += marrRisiko873300(iLfdNr).Objekt.curBS.DecimalValue
            Next iLfdNr
        End If
        curBeitragRisiko873300.DecimalValue() = curBSTmp
    End Sub

    ''' <summary>
    ''' Writes one Risiko element per entry with Tankanlage, Fassungsvermoegen, Beitragssatz,
    ''' Einbaujahr and Schutzvorkehrung; LoadXMLRisiko873300 reads back these exact tag names.
    ''' </summary>
    Private Function GetXMLRisiko873300() As String
        Dim str As String = "Gewählt"
        GetXMLRisiko873300 = ExportValue(str, chkRisiko873300) & vbNewLine

        str = ""
        Dim i As Short
        For i = 1 To AnzRisiko873300
            str = mdlCommonFunction.ExportValue("Tankanlage", marrRisiko873300(i).Objekt.cmbTankanlage) _
                & mdlCommonFunction.ExportValue("Fassungsvermoegen", marrRisiko873300(i).Objekt.cmbFassungsvermoegen) _
                & mdlCommonFunction.ExportValue("Beitragssatz", marrRisiko873300(i).Objekt.curBS) _
                & mdlCommonFunction.ExportValue("Einbaujahr", marrRisiko873300(i).Objekt.txtEinbaujahr) _
                & mdlCommonFunction.ExportValue("Schutzvorkehrung", marrRisiko873300(i).Objekt.cmbSchutzvorkehrung)

            If Not str = "" Then
                GetXMLRisiko873300 = GetXMLRisiko873300 & String.Format("<{1}>{0}</{1}>", str, "Risiko") & vbNewLine
            End If

        Next i
    End Function

    Private Sub LoadXMLRisiko873300(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        On Error Resume Next

        Dim nChildNode As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim oChildNode As System.Xml.XmlElement

        Dim nAnz As Short = 0

        ' Same child order as LoadXMLRisiko877000; under On Error Resume Next a missing element
        ' skips only that one field.
        For Each oChildNode In nChildNode.ChildNodes
            If nAnz = 0 Then
                chkRisiko873300.Checked = CBool(oChildNode.InnerText)
            Else
                If nAnz > 1 Then
                    AddRisiko873300()
                End If

                With marrRisiko873300(AnzRisiko873300).Objekt
                    .cmbTankanlage.EditValue = oChildNode.Item("Tankanlage").InnerText
                    .cmbFassungsvermoegen.EditValue = oChildNode.Item("Fassungsvermoegen").InnerText
                    .curBS.EditValue = oChildNode.Item("Beitragssatz").InnerText
                    .txtEinbaujahr.EditValue = oChildNode.Item("Einbaujahr").InnerText
                    .cmbSchutzvorkehrung.EditValue = oChildNode.Item("Schutzvorkehrung").InnerText
                End With
            End If
            nAnz = nAnz + 1
        Next


        CalcRisiko873300()
    End Sub

    ''' <summary>
    ''' Lists only entries with a selection in both cmbTankanlage and cmbFassungsvermoegen, and only
    ''' while the checkbox is checked.
    ''' </summary>
    Public Function GetRisiko873300Liste() As String
        Dim iLfdNr As Short
        Dim str As String
        GetRisiko873300Liste = ""

        If chkRisiko873300.Checked = False Then
            Exit Function
        End If

        For iLfdNr = 1 To AnzRisiko873300
            str = ""
            With marrRisiko873300(iLfdNr).Objekt
                If (Not .cmbTankanlage.SelectedIndex = -1) And (Not .cmbFassungsvermoegen.SelectedIndex = -1) Then
                    ' Tab-separated fields: Tankanlage, Fassungsvermoegen followed by cbm,
                    ' Einbaujahr, Schutzvorkehrung, and the contribution followed by EUR.
                    ' txtWagnisNr fills placeholder 1, which the format does not use.
                    str = String.Format("{0}{6}{2} cbm{6}{3}{6}{4}{6}{5} EUR{7}", _
                                        .cmbTankanlage.Text, _
                                        .txtWagnisNr.Text, _
                                        .cmbFassungsvermoegen.Text, _
                                        .txtEinbaujahr.Text, _
                                        .cmbSchutzvorkehrung.Text, _
                                        .curBS.Text, _
                                        vbTab, _
                                        "")

                End If

            End With

            If Not str = "" Then
                If Not GetRisiko873300Liste = "" Then
                    GetRisiko873300Liste = GetRisiko873300Liste & vbLf
                End If
                GetRisiko873300Liste = GetRisiko873300Liste & str
            End If
        Next iLfdNr

    End Function

    ''' <summary>
    ''' Raises BeitragCalculated for listeners of the panel and ignores sender and event data.
    ''' </summary>
    Private Sub curBeitragUHVOpt01_EditValueChanged(sender As System.Object, e As System.EventArgs)

        RaiseEvent BeitragCalculated()
    End Sub

#End Region

#Region "Risiko021200"

    ''' <summary>
    ''' Uses the same toggle-then-recalculate pattern as the other two lists.
    ''' </summary>
    Private Sub chkRisiko021000_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko021000.CheckedChanged
        EnableRisiko021000(chkRisiko021000.Checked)
        CalcRisiko021000()
    End Sub

    Private Sub cmdAddRisiko021000_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddRisiko021000.Click
        AddRisiko021000()
    End Sub

    Private Sub objDetailRisiko021000_BeitragChanged() Handles objDetailRisiko021000.BeitragChanged
        CalcRisiko021000()
    End Sub

    Private Sub objDetailRisiko021000_DoDelete(ByVal ObjektNummer As Short) Handles objDetailRisiko021000.DoDelete
        DelRisiko021000(ObjektNummer)
    End Sub

#Region "Verwaltung von Objekten"

    Private Property AnzRisiko021000 As Short
    ''' <summary>
    ''' Unlike the other Init methods, this also initialises the designer control with the key
    ''' 021000, as AddRisiko021000 does for each new control.
    ''' </summary>
    Private Sub InitRisiko021000()
        AnzRisiko021000 = 1
        ReDim Preserve marrRisiko021000(0 To AnzRisiko021000)
        marrRisiko021000(AnzRisiko021000).Objekt = objDetailRisiko021000
        marrRisiko021000(AnzRisiko021000).Objekt.LfdNummer = 1

        objDetailRisiko021000.InitTankanlage("021000")

    End Sub
    ''' <summary>
    ''' New entries go into grpGewaesserschaden rather than grpUHV01_04, with the same contribution
    ''' and tariff settings as the 873300 list.
    ''' </summary>
    Private Sub AddRisiko021000()
        AnzRisiko021000 = AnzRisiko021000() + 1

        Dim oTanklage As New ucDetailTankanlagen
        oTanklage.Left = marrRisiko021000(1).Objekt.Left
        oTanklage.AllowEdit = False
        oTanklage.ShowCaptionLine = False
        oTanklage.Top = marrRisiko021000(AnzRisiko021000() - 1).Objekt.Top + marrRisiko021000(AnzRisiko021000() - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
        oTanklage.LfdNummer = AnzRisiko021000
        oTanklage.InitTankanlage("021000")
        oTanklage.curBS.IsReadOnly = Not ManuelleBeitragssätze
        oTanklage.Tarif = m_eTarif
        oTanklage.SonderNachlassSatz = m_nSN
        grpGewaesserschaden.Controls.Add(oTanklage)

        AddHandler oTanklage.DoDelete, AddressOf DelRisiko021000
        AddHandler oTanklage.BeitragChanged, AddressOf CalcRisiko021000

        ReDim Preserve marrRisiko021000(0 To AnzRisiko021000)
        marrRisiko021000(AnzRisiko021000).Objekt = oTanklage

        ' After SetPositionRisiko021000 runs, the add button goes 8 px below the last entry and
        ' the group grows to the button's bottom plus 15 px.
        SetPositionRisiko021000()
        cmdAddRisiko021000.Top = marrRisiko021000(AnzRisiko021000()).Objekt.Top + marrRisiko021000(AnzRisiko021000()).Objekt.Height + 8
        grpGewaesserschaden.Height = cmdAddRisiko021000.Top + cmdAddRisiko021000.Height + 15


        SetGroupOrder()
    End Sub
#End Region
#End Region

End Class
