Option Explicit On

''' <summary>
''' Eine Zeile der Organe und Mitglieder eines Vereins (Modell Verein). Die Funktionen hängen vom
''' Vereinszweck ab (Zweck); die Risikoklasse kommt aus den Unfall-Betriebsarten (Typ "Verein").
''' Das Panel leitet aus Zweck und Funktion die versicherte Tätigkeit der Sondertarife ab.
''' </summary>
Public Class ucDetailVerein

#Region "Events"
    Public Event DoDelete(ByVal iLfdNr As Short)
    Public Event GruppennameChanged(ByVal sender As ucDetailVerein)
    Public Event RisikoChanged(ByVal sender As ucDetailVerein)
    Public Event AnzahlPersonenChanged()
    Public Event DataRowChanged()
#End Region

    Private m_bShowCaptionLine As Boolean = True
    ''' <summary>
    ''' "" means no Vereinszweck, for which Risikoklasse returns "" rather than the default "1".
    ''' </summary>
    Private m_sZweck As String = ""

    Public Sub New()
        InitializeComponent()
        ' Runs the Zweck setter, so cmbStatus starts with the two default Funktionen and
        ' RisikoChanged is raised during construction.
        Zweck = ""
    End Sub

#Region "Eigenschaften"
    Public Property LfdNummer As Short
    Public Property Hauptnummer As Short
    ''' <summary>
    ''' When False, a row with neither Funktion nor Mitglieder is accepted without checks.
    ''' </summary>
    Public Property ValidationRequiered As Boolean = True
    Public Property AllowEdit As Boolean

    Public Property AllowDelete As Boolean
        Get
            Return cmdDelete.Visible
        End Get
        Set(ByVal Value As Boolean)
            cmdDelete.Visible = Value
        End Set
    End Property

    Public Property ShowCaptionLine As Boolean
        Get
            Return m_bShowCaptionLine
        End Get
        Set(ByVal Value As Boolean)
            m_bShowCaptionLine = Value
            ucDetailBetrieb.SetZeilenlayout(Me, Value)
        End Set
    End Property

    Public Property ShowDataRow As Boolean
        Get
            Return cmbStatus.Visible
        End Get
        Set(ByVal Value As Boolean)
            ' The getter reads only cmbStatus's visibility, and cmdDelete is governed by
            ' AllowDelete.
            For Each oControl As Control In New Control() {txtLfdNr, cmbStatus, txtGefahrengruppe, txtAnzahlPersonen}
                oControl.Visible = Value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Der Vereinszweck legt die wählbaren Funktionen fest. Eine gewählte Funktion bleibt stehen,
    ''' solange der neue Zweck sie ebenfalls anbietet.
    ''' </summary>
    Public Property Zweck As String
        Get
            Return m_sZweck
        End Get
        Set(ByVal Value As String)
            m_sZweck = Value
            ' The current Funktion is saved before Clear so that it can be kept if the new list
            ' still offers it.
            Dim sFunktion As String = cmbStatus.Text
            With cmbStatus.Properties.Items
                .Clear()
                ' For example, "IHK" offers five Funktionen, and a Zweck not listed here, such as
                ' "Tennisverein", gets only Aktives and Passives Mitglied.
                Select Case Value
                    Case "Stadtverwaltung", "Gemeindeverwaltung"
                        .AddRange(New Object() {"Neben- oder ehrenamtliches Organ", "Nebenamtliche Desinfektoren", "Nebenamtliche Leichenträger", "Schülerlotsen"})
                    Case "Kirchengemeinde"
                        .AddRange(New Object() {"Ehrenamtliches Organ", "Hilfspersonen und Ministranten", "Böllerschützen"})
                    Case "Berufsgenossenschaft", "Fachverband", "IHK", "Innung", "Wirtschaftsverband", "Sonstige Vereinigung"
                        .AddRange(New Object() {"Ehrenamtliches Organ", "Vorstandsmitglied", "Vorsitzende", "Prüflinge", "Alle Übrigen"})
                    Case "Hundesportverein"
                        .AddRange(New Object() {"Aktives Mitglied", "Passives Mitglied", "Figurant(en)"})
                    Case Else
                        .AddRange(New Object() {"Aktives Mitglied", "Passives Mitglied"})
                End Select
                ' Switching from "Hundesportverein" with "Figurant(en)" to "Kirchengemeinde"
                ' clears the Funktion, whereas "Aktives Mitglied" survives a switch to any Zweck
                ' using the default list.
                If Not .Contains(sFunktion) Then cmbStatus.EditValue = Nothing
            End With
            ' The Gefahrengruppe depends only on the Zweck and is rewritten on every change of it,
            ' whichever Funktion is selected.
            txtGefahrengruppe.EditValue = Risikoklasse
            RaiseEvent RisikoChanged(Me)
        End Set
    End Property

    ''' <summary>
    ''' Risikoklasse des Vereinszwecks; ein Zweck, den die Betriebsarten nicht führen, wird in der
    ''' allgemeinen Klasse 1 tarifiert.
    ''' </summary>
    Private ReadOnly Property Risikoklasse As String
        Get
            If m_sZweck = "" Then Return ""
            ' A Zweck the table does not list is rated in class "1".
            Return ucDetailBetrieb.GetBetriebsartWert("Verein", m_sZweck, "Risikoklasse", "1")
        End Get
    End Property

    Public ReadOnly Property Gruppenname As String
        Get
            ' The Funktion serves as the group name, so GruppennameChanged is raised on every
            ' Funktion edit.
            Return cmbStatus.Text
        End Get
    End Property

    Public ReadOnly Property MinAlter As Short
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property MaxAlter As Short
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property ZeileAngefangen As Boolean
        Get
            ' The Gefahrengruppe is filled from the Zweck and does not count as user input.
            Return cmbStatus.Text <> "" Or txtAnzahlPersonen.Text <> ""
        End Get
    End Property

    Public ReadOnly Property ZeileOK As Boolean
        Get
            ' The Gefahrengruppe must be non-empty but need not be numeric. With Zweck "" it is
            ' "", so no row can pass.
            Return cmbStatus.Text <> "" And txtGefahrengruppe.Text <> "" And IsNumeric(txtAnzahlPersonen.Text) AndAlso CInt(txtAnzahlPersonen.Text) > 0
        End Get
    End Property
#End Region

#Region "Methoden"
    Public Sub RaiseRefresh()
        RaiseEvent RisikoChanged(Me)
    End Sub

    ''' <summary>
    ''' The Zweck and its Gefahrengruppe are kept; only the user's inputs are cleared.
    ''' </summary>
    Public Sub ResetValues()
        cmbStatus.EditValue = Nothing
        txtAnzahlPersonen.EditValue = Nothing
        cmbStatus.BackColor = Color.White
        txtAnzahlPersonen.BackColor = Color.White
    End Sub

    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        If Not ValidationRequiered And Not ZeileAngefangen Then Return True
        Dim bOK As Boolean = True
        ' And runs both checks, so both fields are marked when they are invalid.
        bOK = bOK And ValidateCombo(cmbStatus)
        bOK = bOK And ValidateText(txtAnzahlPersonen)
        Return bOK And ZeileOK
    End Function

    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        ' The element names differ from the Sportverein row (Tätigkeit and Gefahrengruppe instead
        ' of Status and Risikoklasse), so readers must tell the two formats apart.
        sXML &= String.Format("<{0}>{1}</{0}>", "Tätigkeit", ParseAttributeValue(cmbStatus.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Gefahrengruppe", ParseAttributeValue(txtGefahrengruppe.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Mitglieder", ParseAttributeValue(txtAnzahlPersonen.Text))
        Return sXML
    End Function
#End Region

#Region "Ereignisse der Steuerelemente"
    Private Sub cmbStatus_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStatus.EditValueChanged
        ' The group name is reported before DataRowChanged and RisikoChanged.
        RaiseEvent GruppennameChanged(Me)
        Eingabe_EditValueChanged(sender, e)
    End Sub

    Private Sub txtAnzahlPersonen_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzahlPersonen.EditValueChanged
        ' Erst RisikoChanged: der Hinweis zu AnzahlPersonenChanged gibt den Leistungsumfang nach der so gemeldeten Personenzahl frei.
        Eingabe_EditValueChanged(sender, e)
        RaiseEvent AnzahlPersonenChanged()
    End Sub

    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGefahrengruppe.EditValueChanged
        ' sender is late-bound. A field that holds text is unmarked, and then the row change and
        ' the risk change are reported.
        If sender.Text <> "" Then sender.BackColor = Color.White
        RaiseEvent DataRowChanged()
        RaiseEvent RisikoChanged(Me)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The confirmation depends on the global layout flag, and any answer other than OK
        ' cancels.
        If globalLayout.DIALOG_DELETE_DETAIL Then
            If RentadorMsgBox(String.Format("Wollen Sie die Gruppe {0} wirklich löschen?", LfdNummer), MsgBoxStyle.Question, "Gruppe löschen") <> MsgBoxResult.Ok Then Exit Sub
        End If
        ' The owner removes the row on DoDelete, identified by LfdNummer.
        RaiseEvent DoDelete(LfdNummer)
    End Sub
#End Region

End Class
