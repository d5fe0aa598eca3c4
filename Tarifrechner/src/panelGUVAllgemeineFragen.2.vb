' Manages the general-questions panel of a group accident quote. It writes the contract settings,
' special agreements, optional risk address and each visible group's person list to an XML
' fragment, and loads them back from an XML document. Saving numbers groups from 1 in the Gruppe
' attribute, while the layout array m_arrTarifierungBetrieb is indexed from 0, so loading
' subtracts one when it looks up a group's panelGUVPersonen control. Contract begin, duration and
' payment mode drive CalcVertragsende, which derives the end date and then raises Laufzeit and
' ZahlweiseLaufzeitChanged so listeners can recompute. The begin date is checked in Validating
' before Validated recomputes the end, and loading moves a past begin to today, matching that
' check.
Partial Public Class panelGUVAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

#Region " Save XML - String "
    Public Function GetSaveXML() As String
        ' Builds a flat run of sibling elements with no root element of its own. Element order
        ' does not matter for loading, because LoadFromXML looks up each element by its path.
        Dim sXMLstring As String = ""
        sXMLstring &= ExportValue("Vertragsdauer", optVertragsdauer)
        sXMLstring &= ExportValue("Vertragsbeginn", dtmVertragsbeginn)
        ' The end date is formatted directly from CStr of the editor value and passed through
        ' ParseAttributeValue instead of going through ExportValue. An end that comes back empty
        ' on load triggers CalcVertragsende.
        sXMLstring &= String.Format("<{0}>{1}</{0}>", "Vertragsende", ParseAttributeValue(CStr(dtmVertragsende.EditValue)))

        sXMLstring &= ExportValue("Zahlweise", optZahlweise)
        sXMLstring &= ExportValue("Bestandsvertrag", optVertrag)
        sXMLstring &= ExportValue("Vertragsnummer", txtVertrag)
        sXMLstring &= ExportValue("Vereinbarungen", memoVereinbarungen)
        sXMLstring &= ExportValue("VereinbarungBeitrag", txtVereinbarung1)
        sXMLstring &= ExportValue("VereinbarungTagegeld", txtVereinbarung2)
        sXMLstring &= ExportValue("VereinbarungVSU", txtVereinbarung3)
        sXMLstring &= ExportValue("VereinbarungAnnahme", txtVereinbarung4)

        ' Risk address elements are written only when RisikoAnschrift is set. LoadFromXML reads
        ' them unconditionally, so a fragment without them still assigns whatever GetXMLValue
        ' returns for the missing nodes.
        If Me.RisikoAnschrift Then
            sXMLstring &= ExportValue("RisikoStrasse", txtStrasse)
            sXMLstring &= ExportValue("RisikoPLZ", txtPLZ)
            sXMLstring &= ExportValue("RisikoOrt", txtOrt)
        End If

        Dim sGruppeAntrag As String = ""
        ' Walks every group slot from 0 to MAX_ANZ_GRUPPEN*2-1, skipping hidden groups and items
        ' without a control, so the Gruppe numbers can have gaps. For example, visible slots 0 and
        ' 2 give Gruppe=1 and Gruppe=3.
        For iGruppe As Short = 0 To MAX_ANZ_GRUPPEN * 2 - 1
            Dim itemGruppenUnfall As DevExpress.XtraLayout.LayoutControlItem = DirectCast(DirectCast(m_arrTarifierungBetrieb(iGruppe).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Items(0), DevExpress.XtraLayout.LayoutControlItem)
            If Not itemGruppenUnfall Is Nothing Then
                If DirectCast(m_arrTarifierungBetrieb(iGruppe).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                    Dim ctlGruppeAntrag As panelGUVPersonen = itemGruppenUnfall.Control
                    If Not itemGruppenUnfall.Control Is Nothing Then
                        ' Each entry holds the escaped group caption in Gruppenname, followed by
                        ' the person panel's own XML. LoadXMLGruppen later reads
                        ' AnzahlPersonenInGruppe and Personen from beneath this element. Entries
                        ' are separated by CRLF.
                        sGruppeAntrag &= String.Format("<Personenliste Gruppe=""{0}""><{2}>{3}</{2}>{1}</Personenliste>", iGruppe + 1, ctlGruppeAntrag.GetSaveXML(), "Gruppenname", ParseAttributeValue(DirectCast(m_arrTarifierungBetrieb(iGruppe).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Text)) & vbCrLf
                    End If
                End If
            End If
        Next
        sXMLstring &= sGruppeAntrag
        Return sXMLstring
    End Function

    ''' <summary>
    ''' Default indexer where iGruppe is the 0-based slot in m_arrTarifierungBetrieb, one less than
    ''' the saved Gruppe attribute, and iPerson indexes marrListenelemente directly. It returns
    ''' Nothing when the group is hidden, has no control, or iPerson exceeds AnzahlPersonenInGruppe.
    ''' </summary>
    Default Public ReadOnly Property Person(ByVal iGruppe As Short, ByVal iPerson As Short) As ucDetailPersonen
        Get
            Dim itemGruppe As DevExpress.XtraLayout.LayoutControlItem = DirectCast(DirectCast(m_arrTarifierungBetrieb(iGruppe).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Items(0), DevExpress.XtraLayout.LayoutControlItem)
            If Not itemGruppe Is Nothing Then
                If DirectCast(m_arrTarifierungBetrieb(iGruppe).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                    Dim ctlGruppe As panelGUVPersonen = itemGruppe.Control
                    If Not itemGruppe.Control Is Nothing AndAlso iPerson <= ctlGruppe.AnzahlPersonenInGruppe Then
                        Return ctlGruppe.marrListenelemente(iPerson).Objekt
                    End If
                End If
            End If
            Return Nothing
        End Get
    End Property

#End Region

#Region " Load XML "
    Public Sub LoadFromXML(ByRef oXMLDoc As System.Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        ' With Resume Next, a failing statement is written to the debug output and loading
        ' continues with the following statement. One bad or missing value therefore does not stop
        ' the rest of the form from being filled.
        On Error GoTo LoadFromXML_Error
        Dim sTemp As String
        ' The caller's base node is relative to /RENTADOR/Antrag/ and, when not empty, must end
        ' with a slash because element names are appended directly.
        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        optVertragsdauer.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsdauer"))
        dtmVertragsbeginn.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsbeginn"))
        dtmVertragsende.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsende"))

        ' An end that is missing or empty in the document is derived from the loaded begin and
        ' duration instead.
        If dtmVertragsende.EditValue Is Nothing Then
            CalcVertragsende()
        End If
        If dtmVertragsende.EditValue = "" Then
            CalcVertragsende()
        End If
        ' A stored begin in the past is moved to today and the end is recomputed, matching the
        ' Validating rule that forbids backdating.
        If dtmVertragsbeginn.EditValue < Today Then
            dtmVertragsbeginn.EditValue = Today
            CalcVertragsende()
        End If

        optZahlweise.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Zahlweise"))
        optVertrag.SelectedIndex = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bestandsvertrag"))
        txtVertrag.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsnummer"))

        sTemp = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungBeitrag"))
        ' Each agreement field is enabled and filled only when the document holds text for it. An
        ' empty value leaves both the text and the enabled state as they were.
        If sTemp <> "" Then
            txtVereinbarung1.Enabled = True
            txtVereinbarung1.Text = sTemp
        End If

        sTemp = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungTagegeld"))
        If sTemp <> "" Then
            txtVereinbarung2.Enabled = True
            txtVereinbarung2.Text = sTemp
        End If

        sTemp = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungVSU"))
        If sTemp <> "" Then
            txtVereinbarung3.Enabled = True
            txtVereinbarung3.Text = sTemp
        End If

        sTemp = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungAnnahme"))
        If sTemp <> "" Then
            txtVereinbarung4.Enabled = True
            txtVereinbarung4.Text = sTemp
        End If

        ' Group numbers run from 1, matching the Gruppe attributes written by GetSaveXML. Each
        ' group is loaded by its own call with its own error handler, so a failure in one group
        ' does not stop the others.
        For i As Short = 1 To MAX_ANZ_GRUPPEN * 2
            LoadXMLGruppen(oXMLDoc, i, sBasenode)
        Next

        txtStrasse.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoStrasse"))
        txtPLZ.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoPLZ"))
        txtOrt.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoOrt"))

        ' Raised after all values are in place, so listeners see the final payment mode and term
        ' together.
        RaiseEvent ZahlweiseLaufzeitChanged()


        Exit Sub
LoadFromXML_Error:
        Debug.Print(Err.Description)

        Resume Next
    End Sub

    Private Sub LoadXMLGruppen(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iGruppe As Short, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        ' Unlike LoadFromXML, an error here ends this group's load at once. Every step after the
        ' failing one is skipped for this group only, including ShowGruppe and the person data.
        On Error GoTo LoadXMLGruppen_Error

        Dim iPersonAnzahl As Short
        iPersonAnzahl = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & String.Format("Personenliste[@Gruppe='{0}']/AnzahlPersonenInGruppe", iGruppe)))
        ' The person count is set before the persons are filled. LoadXMLFilialen then writes into
        ' marrListenelemente from index 1 upward, one slot per child element.
        PersonenInGruppe(iGruppe) = iPersonAnzahl
        Gruppenname(iGruppe) = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & String.Format("Personenliste[@Gruppe='{0}']/Gruppenname", iGruppe)))

        ShowGruppe(iGruppe) = True
        LoadXMLFilialen(oXMLDoc, iGruppe, sBasenode & String.Format("Personenliste[@Gruppe='{0}']/Personen", iGruppe))
LoadXMLGruppen_Exit:
        Exit Sub
LoadXMLGruppen_Error:
        Debug.Print(Err.Description)
        Resume LoadXMLGruppen_Exit
    End Sub

    Private Sub LoadXMLFilialen(ByRef oXMLDoc As System.Xml.XmlDocument, ByVal iGruppe As Short, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        ' Turns the 1-based group number from the XML back into the 0-based layout slot.
        Dim oGruppenEdge As DevExpress.XtraLayout.LayoutControlItem = DirectCast(DirectCast(m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall, DevExpress.XtraLayout.LayoutGroup).Items(0), DevExpress.XtraLayout.LayoutControlItem)
        Dim oGruppe As panelGUVPersonen = oGruppenEdge.Control
        ' Here sBasenode is the full XPath of the group's Personen element. If it selects nothing,
        ' reading ChildNodes throws, and the caller's handler ends this group's load.
        Dim oXmlElement As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim iPerson As Short = 0
        ' Each child element is one person, taken in document order. iPerson is incremented first,
        ' so the first person goes to slot 1. A child that is not an element, such as a comment,
        ' fails the cast.
        For Each node As System.Xml.XmlElement In oXmlElement.ChildNodes
            iPerson += 1
            With oGruppe.marrListenelemente(iPerson).Objekt
                ' Every named child must exist. The XmlElement indexer returns Nothing for a
                ' missing name, and reading InnerText then throws, which stops this person's
                ' remaining fields and all later persons of the group.
                .Frage1 = node("Frage1").InnerText
                .Krankheiten = node("Krankheiten").InnerText
                .Frage2 = node("Frage2").InnerText
                .AnzahlUnfälle = node("AnzahlUnfälle").InnerText
                .JahrUnfall = node("JahrUnfall").InnerText
                .Unfall = node("Unfall").InnerText
                .Frage3 = node("Frage3").InnerText
                .Sehstärke = node("Sehstärke").InnerText
                .Bezugsberechtigter = node("Bezugsberechtigter").InnerText
                .BezugsberechtigterVorname = node("BezugsberechtigterVorname").InnerText
                .BezugsberechtigterName = node("BezugsberechtigterName").InnerText
            End With
            ' Name and birth date are written straight to the detail control's editors as raw
            ' text, not through properties of the detail object.
            oGruppe.marrListenelemente(iPerson).Objekt.txtVorname.EditValue = node("Vorname").InnerText
            oGruppe.marrListenelemente(iPerson).Objekt.txtNachname.EditValue = node("Nachname").InnerText
            oGruppe.marrListenelemente(iPerson).Objekt.dtmGeburtsdatum.EditValue = node("Geburtsdatum").InnerText
        Next
    End Sub
#End Region

#Region " Events & Properties "
    Public Event Zahlweise As ZahlweiseEventHandler
    Public Event Laufzeit As LaufzeitEventHandler
    Public Event RisikoPLZChanged As RisikoPLZChangedEventHandler

    ''' <summary>
    ''' Returns 1 when no payment mode is selected. Otherwise it returns the absolute value of the
    ''' editor value as an integer; for example, an edit value of -12 gives 12.
    ''' </summary>
    Public ReadOnly Property AnzahlZahlungen() As Short
        Get
            If optZahlweise.SelectedIndex = -1 Then
                Return 1
            Else
                Return System.Math.Abs(CInt(optZahlweise.EditValue))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index 0 counts as annual and any higher index as sub-annual. With no selection (-1), both
    ''' ZahlweiseJährlich and ZahlweiseUnterjährlich are False.
    ''' </summary>
    Public ReadOnly Property ZahlweiseJährlich() As Boolean
        Get
            Return optZahlweise.SelectedIndex = 0
        End Get
    End Property

    Public ReadOnly Property ZahlweiseUnterjährlich() As Boolean
        Get
            Return optZahlweise.SelectedIndex > 0
        End Get
    End Property

    Private Sub optZahlweise_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optZahlweise.SelectedIndexChanged
        ' Passes the raw selected index, which is -1 when the selection is cleared.
        RaiseEvent Zahlweise(optZahlweise.SelectedIndex)
        RaiseEvent ZahlweiseLaufzeitChanged()
    End Sub

    Private Sub optVertragsdauer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optVertragsdauer.SelectedIndexChanged
        ' The end date can be edited by hand only for the third duration option. The other two
        ' options get a fixed end from CalcVertragsende.
        dtmVertragsende.Enabled = optVertragsdauer.SelectedIndex = 2
        CalcVertragsende()
    End Sub

    ''' <summary>
    ''' WinForms raises Validated only when Validating was not cancelled, so the end is recomputed
    ''' only from a begin that passed those checks.
    ''' </summary>
    Private Sub dtmVertragsbeginn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsbeginn.Validated
        CalcVertragsende()
        SetDatumAltersberechnung()
    End Sub

    Private Sub dtmVertragsende_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtmVertragsende.Validated
        ' A hand-edited end is only reported here, not recomputed, so listeners can update the
        ' term discount and payment data.
        RaiseEvent Laufzeit(Laufzeitrabatt)
        RaiseEvent ZahlweiseLaufzeitChanged()
    End Sub

    Public Sub CalcVertragsende()
        Dim dVBeginn As Date

        ' A begin that is not a date clears the end. Control still reaches ObjektEvent, so
        ' listeners are told of the change.
        If Not IsDate(dtmVertragsbeginn.EditValue) Then
            dtmVertragsende.EditValue = Nothing
            GoTo ObjektEvent
        End If

        ' For single premiums the term comes from the Dauer text instead of the duration options,
        ' and an unmatched text falls back to one year. AddMonths clamps to the month's last day,
        ' so the 31st plus "1 Monat" ends on the 30th when the next month has 30 days.
        If Einmalbeitrag Then
            dVBeginn = CDate(dtmVertragsbeginn.EditValue)
            Select Case Me.Dauer
                Case "3 Tage"
                    dtmVertragsende.EditValue = dVBeginn.AddDays(3)
                Case "1 Woche"
                    dtmVertragsende.EditValue = dVBeginn.AddDays(7)
                Case "2 Wochen"
                    dtmVertragsende.EditValue = dVBeginn.AddDays(14)
                Case "1 Monat"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(1)
                Case "2 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(2)
                Case "3 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(3)
                Case "4 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(4)
                Case "5 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(5)
                Case "6 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(6)
                Case "7 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(7)
                Case "8 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(8)
                Case "9 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(9)
                Case "10 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(10)
                Case "11 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(11)
                Case "12 Monate"
                    dtmVertragsende.EditValue = dVBeginn.AddMonths(12)
                Case "1 Jahr"
                    dtmVertragsende.EditValue = dVBeginn.AddYears(1)
                Case "2 Jahre"
                    dtmVertragsende.EditValue = dVBeginn.AddYears(2)
                Case Else
                    dtmVertragsende.EditValue = dVBeginn.AddYears(1)
            End Select
            GoTo ObjektEvent
        End If

        Try
            dVBeginn = CDate(dtmVertragsbeginn.EditValue)
            Try
                ' Option 0 sets a one-year term and option 1 a three-year term. Any other option
                ' keeps the hand-entered end and, unless DarfLängerAls1Jahr364Tage is set, caps it
                ' at begin plus two years minus one day. For example, a begin on the 10th allows
                ' an end no later than the 9th of the same month two years on.
                If optVertragsdauer.SelectedIndex = 0 Then
                    dtmVertragsende.EditValue = dVBeginn.AddYears(1)
                ElseIf optVertragsdauer.SelectedIndex = 1 Then
                    dtmVertragsende.EditValue = dVBeginn.AddYears(3)
                ElseIf Not Me.DarfLängerAls1Jahr364Tage Then
                    Dim dVBeginn1 As Date
                    dVBeginn1 = CDate(dtmVertragsbeginn.EditValue)
                    Dim dVEnd1 As Date
                    ' CDate throws for an empty or unparseable end. The surrounding Catch then
                    ' skips the cap and leaves the end as entered.
                    dVEnd1 = CDate(dtmVertragsende.EditValue)
                    If dVBeginn1.AddYears(2).AddDays(-1) < dVEnd1 Then
                        dtmVertragsende.EditValue = dVBeginn1.AddYears(2).AddDays(-1)
                    End If
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try

' Every path ends here, including a cleared end, so Laufzeit receives the current Laufzeitrabatt
' and the combined change event follows.
ObjektEvent:
        RaiseEvent Laufzeit(Laufzeitrabatt)
        RaiseEvent ZahlweiseLaufzeitChanged()
    End Sub

    Private Sub dtmVertragsbeginn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtmVertragsbeginn.Validating
        ' A value that is not a date passes without any check, and CalcVertragsende then clears
        ' the end in Validated.
        If IsDate(dtmVertragsbeginn.EditValue) Then
            Dim dVBeginn As Date
            dVBeginn = CDate(dtmVertragsbeginn.EditValue)

            ' For the two fixed durations the end is updated before the checks, so it already
            ' matches the new begin when DatumValid and LaufzeitValid run.
            If optVertragsdauer.SelectedIndex = 0 Then
                dtmVertragsende.EditValue = dVBeginn.AddYears(1)
            ElseIf optVertragsdauer.SelectedIndex = 1 Then
                dtmVertragsende.EditValue = dVBeginn.AddYears(3)
            End If

            Dim oControl As DevExpress.XtraEditors.DateEdit = sender
            Dim sError As String = ""

            ' Checks run in order and only the first failure is reported. The begin must lie
            ' between today and one year from today, and then DatumValid and LaufzeitValid must
            ' hold.
            If dVBeginn < Today Then
                sError = "Vertragsbeginn kann nicht zurückdatiert werden!"
            ElseIf dVBeginn > Today.AddYears(1) Then
                sError = "Spätest möglicher Vertragsbeginn ist heute in einem Jahr!"
            ElseIf Not DatumValid() Then
                sError = "Ein Vertragsbeginn nach dem Vertragsende ist nicht zulässig!"
            ElseIf Not LaufzeitValid() Then
                sError = "Die maximal zulässige Laufzeit von 3 Jahren und 364 Tagen wird überschritten!"
            End If

            ' On error the editor is widened from 100 to 120 and sufVertragsbeginn moves from 574
            ' to 594, the same 20 pixels, so it stays beside the wider field. Setting e.Cancel
            ' keeps focus in the editor and suppresses Validated.
            If sError <> "" Then
                RentadorMsgBox(sError, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Bei der Prüfung der Eingabe wurde ein Fehler festgestellt!")
                oControl.ErrorText = sError
                oControl.Width = 120
                oControl.ErrorText = sError
                e.Cancel = True
                sufVertragsbeginn.Left = 594
            Else
                oControl.Width = 100
                oControl.ErrorText = ""
                sufVertragsbeginn.Left = 574
            End If
        End If
    End Sub
#End Region

End Class
