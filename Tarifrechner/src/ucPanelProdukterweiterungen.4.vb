' Saves and restores the panel's selected additional risks as a string of Wagnis XML elements and
' stacks its group boxes vertically. GetSaveXML walks the active genGroupBox children and writes
' one element per shown ucHaftZusatzwagnis, then appends elements for the individually placed risk
' controls. LoadFromXML reads these back by their WNR attribute, so element and child names must
' stay identical on both sides. When a risk control's height changes, risiko_HeightChanged
' restacks the controls inside its group and resizes the group, then calls SetGroupOrder to
' restack all groups, which OrderGroups guards against nested runs.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Imports Tarifrechner.mdlGlobalConst
Imports Tarifrechner.mdlPublicVariables
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Partial Public Class ucPanelProdukterweiterungen
    Inherits UserControl

    ''' <summary>
    ''' The function name doubles as the accumulator, so the result is a flat sequence of Wagnis
    ''' elements, each followed by vbCrLf, with no enclosing root element; the caller has to wrap it
    ''' before it forms a well-formed document.
    ''' </summary>
    Public Function GetSaveXML() As String
        GetSaveXML = ""
        Dim sXML As String = ""

        ' Allgemeine Abarbeitung
        For Each oControl In Me.Controls
            ' TypeName compares the runtime class name as a string, so only controls whose class
            ' is exactly genGroupBox are scanned here.
            If TypeName(oControl) = "genGroupBox" Then
                With CType(oControl, genGroupBox)
                    ' Groups that are inactive or empty contribute nothing, so their risk controls
                    ' are not saved at all.
                    If .HasChildren And .AktivesPanel Then
                        ' An exception inside one group silently stops the scan of that group's
                        ' remaining children, while elements already appended stay in the result.
                        Try
                            For Each oChild In .Controls
                                If TypeName(oChild) = "ucHaftZusatzwagnis" Then
                                    With CType(oChild, ucHaftZusatzwagnis)
                                        ' sXML is reset per child so that each Wagnis element
                                        ' carries only the values of its own control.
                                        sXML = ""
                                        ' Only controls with ShowControl set are written, which
                                        ' matches LoadFromXML setting ShowControl to True for
                                        ' every element it restores through the generic branch.
                                        If .ShowControl Then
                                            sXML &= ExportValue("Gewählt", .chkRisiko)
                                            sXML &= ExportValue("Menge", .intMenge)
                                            sXML &= ExportValue("Beitragssatz", .curBeitragssatz)
                                            sXML &= ExportValue("Mindestbeitrag", .curMindestbeitrag)
                                            ' These two risks carry an extra Versicherungsnehmer
                                            ' value taken from a text box that belongs to this
                                            ' panel, not to the risk control; LoadFromXML restores
                                            ' it under the same control names.
                                            If .Name = "risiko900100" Then
                                                sXML &= ExportValue("Versicherungsnehmer", txt900100_VN)
                                            ElseIf .Name = "risiko901003" Then
                                                sXML &= ExportValue("Versicherungsnehmer", txt901003_VN)
                                            End If
                                            ' Gruppe and Control store the parent group's Name and
                                            ' the control's Name; the generic branch of
                                            ' LoadFromXML looks the control up by exactly these
                                            ' names, so renaming either control makes saved data
                                            ' for it unloadable.
                                            sXML &= String.Format("<{0}>{1}</{0}>", "Gruppe", .Parent.Name)
                                            sXML &= String.Format("<{0}>{1}</{0}>", "Control", .Name)
                                            ' Placeholder {1} is the tag, {2} the attribute text
                                            ' and {0} the content, so a control whose Wagnis is
                                            ' 123 yields <Wagnis WNR="123">…</Wagnis>; neither the
                                            ' content nor the attribute value is escaped.
                                            GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""" & .Wagnis & """") & vbCrLf
                                        End If
                                    End With
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End With
            End If
        Next

        ' These three elements are written on every call, regardless of any group being active,
        ' with their content built by the helper functions.
        GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", GetXMLRisiko021000(), "Wagnis", " WNR=""021000""") & vbCrLf
        GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", GetXMLRisiko873300(), "Wagnis", " WNR=""873300""") & vbCrLf
        GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", GetXMLRisiko877000(), "Wagnis", " WNR=""877000""") & vbCrLf

        ' Controls placed directly on the panel are saved only while their group is active; no
        ' Control element is written, so the loader must handle this WNR in its own branch instead
        ' of the generic lookup.
        If grpBHV09.AktivesPanel Then
            sXML = ""
            sXML &= ExportValue("Gewählt", chkRisiko197000)
            sXML &= ExportValue("Menge", curVSU197000)
            sXML &= ExportValue("Beitragssatz", bs197000)
            sXML &= ExportValue("Mindestbeitrag", curMB197000)
            sXML &= String.Format("<{0}>{1}</{0}>", "Gruppe", grpBHV09.Name)
            GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""197000""") & vbCrLf
        End If

        ' Same layout as 197000 with an additional Staffel value taken from the combo box.
        If grpBHV07.AktivesPanel Then
            sXML = ""
            sXML &= ExportValue("Gewählt", chkRisiko423200)
            sXML &= ExportValue("Staffel", cmbStaffel423200)
            sXML &= ExportValue("Menge", intMenge423200)
            sXML &= ExportValue("Beitragssatz", curBS423200)
            sXML &= ExportValue("Mindestbeitrag", curMB423200)
            sXML &= String.Format("<{0}>{1}</{0}>", "Gruppe", grpBHV07.Name)
            GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""423200""") & vbCrLf
        End If

        ' The WNR here is a fixed label rather than a risk number, and no Gruppe element is
        ' written; LoadFromXML matches on the same label.
        If grpBHVLW01_17.AktivesPanel Then
            sXML = ""
            sXML &= ExportValue("EinschlussGewahrsamsschäden", chkLWEinschluss)
            sXML &= ExportValue("AusschlussGewahrsamsschäden", chkLWAusschlussGewahrsamsschaeden)
            sXML &= ExportValue("AusschlussFlurschäden", chkLWAusschlussFlurschaeden)
            GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""Landwirtschaft""") & vbCrLf
        End If
        If grpBHV01_02.AktivesPanel Then
            sXML = ""
            sXML &= ExportValue("ErweiterteProdukthaftpflicht", chkErweiterteProdukthaftpflicht)
            GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""ErweiterteProdukthaftpflicht""") & vbCrLf
        End If
        ' Risk 873200 is written only when its group is active and Risiko873200Verfuegbar is also
        ' true.
        If grpUHV01_04.AktivesPanel Then
            If Risiko873200Verfuegbar Then
                sXML = ""
                sXML &= ExportValue("WHGAnlagendeckung", chkRisiko873200)
                sXML &= ExportValue("Deckung", optRisiko873200)
                GetSaveXML &= String.Format("<{1}{2}>{0}</{1}>", sXML, "Wagnis", " WNR=""873200""") & vbCrLf
            End If
        End If
        Return GetSaveXML
    End Function

    ''' <summary>
    ''' Each child of the node at sBasenode is treated as a Wagnis element and dispatched on its WNR
    ''' attribute. The error handler prints the error and resumes at the next statement, so a
    ''' missing child element or an unknown control skips only the failing statement and loading
    ''' carries on.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/Produkterweiterungen")

        On Error GoTo chderror

        Dim XMLNode As System.Xml.XmlElement
        ' SelectSingleNode returns an XmlNode; Option Strict Off lets it be assigned to the
        ' XmlElement variable without an explicit cast.
        XMLNode = oXMLDoc.SelectSingleNode(sBasenode)

        ' The control is fetched through the group's and the control's Name only to print its
        ' checked state before and after loading; Debug.Print output appears only in debug builds.
        Dim ctrIn As ucHaftZusatzwagnis = Me.Controls.Item("grpBHV03_06").Controls.Item("risiko630803")

        Debug.Print(CStr(ctrIn.chkRisiko.Checked))

        For Each oEinzelrisiko As System.Xml.XmlElement In XMLNode.ChildNodes
            Dim oEinzelrisikoNumber As String = ""
            oEinzelrisikoNumber = oEinzelrisiko.GetAttribute("WNR")

            Debug.Print("Wagnis = " & oEinzelrisikoNumber)

            ' Loading 197000 forces its group active, mirroring the save side, which writes this
            ' element only for an active group.
            If oEinzelrisikoNumber = "197000" Then
                Me.grpBHV09.AktivesPanel = True
                ' Quantity and rates are read only when the risk is checked; Beitragssatz and
                ' Mindestbeitrag are optional and leave the editors unchanged when absent, whereas
                ' a missing Menge raises an error that the handler reports.
                Me.chkRisiko197000.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("Gewählt").InnerText)
                If chkRisiko197000.Checked = True Then
                    Me.curVSU197000.EditValue = GetXMLValue(oEinzelrisiko.Item("Menge").InnerText)

                    If Not oEinzelrisiko.Item("Beitragssatz") Is Nothing Then
                        Me.bs197000.EditValue = GetXMLValue(oEinzelrisiko.Item("Beitragssatz").InnerText)
                    End If

                    If Not oEinzelrisiko.Item("Mindestbeitrag") Is Nothing Then
                        Me.curMB197000.EditValue = GetXMLValue(oEinzelrisiko.Item("Mindestbeitrag").InnerText)
                    End If
                End If
            ElseIf oEinzelrisikoNumber = "423200" Then
                Me.grpBHV07.AktivesPanel = True
                Me.chkRisiko423200.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("Gewählt").InnerText)
                If chkRisiko423200.Checked = True Then
                    Me.cmbStaffel423200.EditValue = GetXMLValue(oEinzelrisiko.Item("Staffel").InnerText)
                    Me.intMenge423200.EditValue = GetXMLValue(oEinzelrisiko.Item("Menge").InnerText)

                    If Not oEinzelrisiko.Item("Beitragssatz") Is Nothing Then
                        Me.curBS423200.EditValue = GetXMLValue(oEinzelrisiko.Item("Beitragssatz").InnerText)
                    End If

                    If Not oEinzelrisiko.Item("Mindestbeitrag") Is Nothing Then
                        Me.curMB423200.EditValue = GetXMLValue(oEinzelrisiko.Item("Mindestbeitrag").InnerText)
                    End If

                End If

            ElseIf oEinzelrisikoNumber = "021000" Then
                ' The specialised loaders get the whole document and an XPath that selects the
                ' element with this WNR below sBasenode, rather than the current element itself.
                LoadXMLRisiko021000(oXMLDoc, sBasenode & "/Wagnis[@WNR='021000']")
            ElseIf oEinzelrisikoNumber = "873300" Then
                LoadXMLRisiko873300(oXMLDoc, sBasenode & "/Wagnis[@WNR='873300']")
            ElseIf oEinzelrisikoNumber = "877000" Then
                LoadXMLRisiko877000(oXMLDoc, sBasenode & "/Wagnis[@WNR='877000']")
            ElseIf oEinzelrisikoNumber = "ErweiterteProdukthaftpflicht" Then
                ' Unlike 197000 and 423200, this branch and the Landwirtschaft and 873200 branches
                ' do not set their group's AktivesPanel.
                Me.chkErweiterteProdukthaftpflicht.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("ErweiterteProdukthaftpflicht").InnerText)

            ElseIf oEinzelrisikoNumber = "Landwirtschaft" Then
                Me.chkLWEinschluss.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("EinschlussGewahrsamsschäden").InnerText)
                Me.chkLWAusschlussGewahrsamsschaeden.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("AusschlussGewahrsamsschäden").InnerText)
                Me.chkLWAusschlussFlurschaeden.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("AusschlussFlurschäden").InnerText)

            ElseIf oEinzelrisikoNumber = "873200" Then
                Me.chkRisiko873200.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("WHGAnlagendeckung").InnerText)
                ' The stored Deckung text is converted by GetXMLOptionValue and applied as the
                ' radio group's selected index.
                Me.optRisiko873200.SelectedIndex = GetXMLOptionValue(oEinzelrisiko.Item("Deckung").InnerText)
            Else
                ' Any WNR not matched above is treated as a ucHaftZusatzwagnis element, located
                ' through the saved Gruppe and Control names; if either name is not found, each
                ' statement that uses oControl fails and is skipped through the error handler.
                Dim sGruppe As String = oEinzelrisiko.Item("Gruppe").InnerText
                Dim sControl As String = oEinzelrisiko.Item("Control").InnerText
                Dim oControl As ucHaftZusatzwagnis
                oControl = Me.Controls.Item(sGruppe).Controls.Item(sControl)
                With oControl
                    ' The control is made visible before its values are restored, matching the
                    ' save side, which writes only controls with ShowControl set.
                    .ShowControl = True
                    .chkRisiko.Checked = GetXMLBooleanValue(oEinzelrisiko.Item("Gewählt").InnerText)
                    If .chkRisiko.Checked = True Then
                        .intMenge.EditValue = GetXMLValue(oEinzelrisiko.Item("Menge").InnerText)
                        If Not oEinzelrisiko.Item("Beitragssatz") Is Nothing Then
                            .curBeitragssatz.EditValue = GetXMLValue(oEinzelrisiko.Item("Beitragssatz").InnerText)
                        End If
                        If Not oEinzelrisiko.Item("Mindestbeitrag") Is Nothing Then
                            .curMindestbeitrag.EditValue = GetXMLValue(oEinzelrisiko.Item("Mindestbeitrag").InnerText)
                        End If

                        ' The rates are written a second time into the control's Risiko object so
                        ' that CalcBeiträge below works from the loaded values and not only from
                        ' the editors.
                        If Not oEinzelrisiko.Item("Beitragssatz") Is Nothing Then
                            .Risiko.Beitragssatz = GetXMLValue(oEinzelrisiko.Item("Beitragssatz").InnerText)
                        End If
                        If Not oEinzelrisiko.Item("Mindestbeitrag") Is Nothing Then
                            .Risiko.Mindestbeitrag = GetXMLValue(oEinzelrisiko.Item("Mindestbeitrag").InnerText)
                        End If

                        ' The Versicherungsnehmer text is restored only for the two controls that
                        ' save it, and only when the risk is checked.
                        If oControl.Name = "risiko900100" Then
                            Me.txt900100_VN.Text = GetXMLValue(oEinzelrisiko.Item("Versicherungsnehmer").InnerText)
                        ElseIf oControl.Name = "risiko901003" Then
                            Me.txt901003_VN.Text = GetXMLValue(oEinzelrisiko.Item("Versicherungsnehmer").InnerText)
                        End If

                    End If
                    ' Premiums are recalculated for every restored control, including unchecked
                    ' ones.
                    .CalcBeiträge()
                End With
            End If
        Next

        Debug.Print(CStr(ctrIn.chkRisiko.Checked))
        Exit Sub
' Reached on any runtime error in the method; Resume Next returns to the statement after the
' failing one.
chderror:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' OrderGroups is set for the whole run so that a nested call, for example through
    ''' risiko_HeightChanged while groups are moved, returns at once. Groups are stacked in this
    ''' fixed order, each active group taking the TabIndex given here; the panel height becomes the
    ''' final offset plus 10.
    ''' </summary>
    Public Sub SetGroupOrder()
        If OrderGroups Then Exit Sub
        OrderGroups = True

        ' Top is a Short while SetSingleGroup returns Integer, so with Option Strict Off the
        ' stacked height must stay below 32768 or the implicit conversion overflows.
        Dim Top As Short = 0
        ' Die einzelnen Gruppen updaten... 
        Top = SetSingleGroup(Me.grpBHV01_02, Top, 0)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHVLW01_17, Top, 1)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV03_06, Top, 2)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV13_14, Top, 3)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV04_06, Top, 4)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV07, Top, 5)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV08, Top, 6)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV09, Top, 7)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV10_11, Top, 8)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV12, Top, 9)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV15_21, Top, 10)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV22, Top, 11)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV23_24, Top, 12)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV25_28, Top, 13)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV29_45, Top, 14)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV46, Top, 15)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV47_48, Top, 16)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV49, Top, 17)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV50_51, Top, 18)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV52_53, Top, 19)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpBHV54_58, Top, 20)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpUHV01_04, Top, 21)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpGewaesserschaden, Top, 22)

        '*******************************************************************
        Top = SetSingleGroup(Me.grpPHV01_03, Top, 23)

        '*******************************************************************
        Me.Height = Top + 10
        ' Cleared only after the panel height is set, so nested calls stay blocked throughout the
        ' whole layout pass.
        OrderGroups = False
    End Sub

    ''' <summary>
    ''' An inactive group keeps its position and TabIndex and returns iTop unchanged, so it takes no
    ''' space; an active group is placed at iTop and the next offset is iTop plus its height plus
    ''' 10, for example 0 with height 120 gives 130.
    ''' </summary>
    Private Function SetSingleGroup(ByRef oGroup As genGroupBox, ByVal iTop As Integer, ByVal iTabIndex As Short) As Integer
        If oGroup.AktivesPanel Then
            oGroup.TabIndex = iTabIndex
            Debug.Print("Set Group " & oGroup.Name & " auf " & iTop)
            oGroup.Top = iTop
            iTop += oGroup.Height + 10

            ' Wenn ein Control in der eigentlichen Gruppe nicht sichtbar ist, versteckt der Fehler.
            ' Deshalb separat versuchen.
            Try
                ' Es kann vorkommen, dass die gruppen deaktiviert reinkommen, was nicht
                ' dem geforderten entspricht.
                ' Betrifft die Gruppe BHV13-14
                oGroup.Visible = True
            Catch ex As Exception

            End Try
            DummyVisible = oGroup.Visible
        Else
        End If

        Return iTop
    End Function

    Private Sub Gruppen_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With CType(sender, genGroupBox)
            If Not .AktivesPanel Then
                If .HasChildren Then
                    Try
                        For Each oRisiko In .Controls
                            If TypeName(oRisiko) = "ucHaftZusatzwagnis" Then
                            End If
                        Next
                    Catch ex As Exception

                    End Try

                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Restacks the risk controls of the sender's group in their Controls order, starting 30 below
    ''' the group's top edge. Each shown control gets a 6 px gap after it, so a start of 30 and a
    ''' control height of 40 place the next one at 76. The group height becomes the final offset
    ''' plus 19.
    ''' </summary>
    Private Sub risiko_HeightChanged(ByVal sender As ucHaftZusatzwagnis)
        With CType(sender.Parent, genGroupBox)
            If .HasChildren Then
                Try
                    Dim iTop As Short = 30
                    ' In the Landwirtschaft group the stack starts lower while its Flurschäden
                    ' checkbox is visible, at 134 when ApplicationLevel is 1 and at 94 otherwise.
                    If .Name = "grpBHVLW01_17" And chkLWAusschlussFlurschaeden.Visible Then
                        If ApplicationLevel = 1 Then
                            iTop = 134
                        Else
                            iTop = 94
                        End If
                    End If

                    For Each oRisiko In .Controls
                        Dim oLcRisiko As ucHaftZusatzwagnis
                        If TypeName(oRisiko) = "ucHaftZusatzwagnis" Then
                            oLcRisiko = CType(oRisiko, ucHaftZusatzwagnis)
                            If oLcRisiko.ShowControl = True Then
                                oLcRisiko.Visible = True
                                oLcRisiko.Top = iTop
                                iTop += oLcRisiko.Height + 6

                                ' Arbeitgeberhaftpflicht
                                If oLcRisiko.Name = "risiko900100" Then
                                    ' The Versicherungsnehmer label and text box are placed
                                    ' directly under their risk control, with the label 4 px lower
                                    ' than the text box so both line up, and they take up their
                                    ' own row in the stack.
                                    lbl900100_VN.Visible = True
                                    txt900100_VN.Visible = True
                                    lbl900100_VN.Top = iTop + 4
                                    txt900100_VN.Top = iTop
                                    iTop += txt900100_VN.Height + 6

                                ElseIf oLcRisiko.Name = "risiko901003" Then
                                    lbl901003_VN.Visible = True
                                    txt901003_VN.Visible = True
                                    lbl901003_VN.Top = iTop + 4
                                    txt901003_VN.Top = iTop
                                    iTop += txt901003_VN.Height + 6

                                End If
                            Else
                                ' Hidden risk controls take no space, and their
                                ' Versicherungsnehmer fields are hidden with them.
                                oLcRisiko.Visible = False
                                If oLcRisiko.Name = "risiko900100" Then
                                    lbl900100_VN.Visible = False
                                    txt900100_VN.Visible = False
                                ElseIf oLcRisiko.Name = "risiko901003" Then
                                    lbl901003_VN.Visible = False
                                    txt901003_VN.Visible = False
                                End If
                            End If
                        End If
                    Next
                    ' In this group the extended product liability checkbox follows the last risk
                    ' control with no extra gap added after it.
                    If .Name = "grpBHV01_02" Then
                        chkErweiterteProdukthaftpflicht.Top = iTop
                        iTop += chkErweiterteProdukthaftpflicht.Height
                    End If
                    ' Any exception above is swallowed, which leaves the group only partly laid
                    ' out while the group order below is still updated.
                    .Height = iTop + 19
                Catch ex As Exception

                End Try
            End If
        End With

        ' Group restacking is skipped while Reseting is set.
        If Not Reseting Then SetGroupOrder()
    End Sub

    ''' <summary>
    ''' Passes a child control's premium calculation on to the panel's own subscribers as its
    ''' BeitragCalculated event.
    ''' </summary>
    Private Sub risiko_BeitragCaluclated()
        RaiseEvent BeitragCalculated()
    End Sub
End Class
