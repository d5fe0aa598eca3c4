Option Explicit On

''' <summary>
''' Eine Zeile der Organe und Mitglieder eines Sportvereins: Funktion, Sportart (Abteilung) mit
''' ihrer Risikoklasse aus den Unfall-Betriebsarten und Anzahl der Mitglieder. Bei "sonstige
''' Sportart" wird die Sportart frei erfasst und die Risikoklasse von Hand eingetragen.
''' </summary>
Public Class ucDetailSportverein

    ''' <summary>
    ''' This exact text is appended as the last Abteilung entry and is compared in Gruppenname and
    ''' cmbAbteilung_EditValueChanged, so all three places must use the identical string.
    ''' </summary>
    Private Const SONSTIGE_SPORTART As String = "sonstige Sportart"

#Region "Events"
    Public Event DoDelete(ByVal iLfdNr As Short)
    Public Event GruppennameChanged(ByVal sender As ucDetailSportverein)
    Public Event RisikoChanged(ByVal sender As ucDetailSportverein)
    Public Event AnzahlPersonenChanged()
    Public Event DataRowChanged()
#End Region

    Private m_bShowCaptionLine As Boolean = True

    Public Sub New()
        InitializeComponent()
        ' If gUnfallBetriebsarten is Nothing, the combo offers only the "sonstige Sportart" entry.
        If Not gUnfallBetriebsarten Is Nothing Then
            ' Only rows with Typ 'Sportverein' become selectable Sportarten, in the order Select
            ' returns them.
            For Each oRow As DataRow In gUnfallBetriebsarten.GetTabele.Select("Typ = 'Sportverein'")
                cmbAbteilung.Properties.Items.Add(oRow("Betriebsart"))
            Next
        End If
        cmbAbteilung.Properties.Items.Add(SONSTIGE_SPORTART)
    End Sub

#Region "Eigenschaften"
    Public Property LfdNummer As Short
    Public Property Hauptnummer As Short
    Public Property IstSportverein As Boolean = True
    ''' <summary>
    ''' When False, a row with none of Funktion, Sportart or Mitglieder filled passes
    ''' ValidateVersicherungsumfang without any check.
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
            Return cmbAbteilung.Visible
        End Get
        Set(ByVal Value As Boolean)
            ' The getter reads only cmbAbteilung's visibility. cmdDelete is not in this list;
            ' AllowDelete controls it.
            For Each oControl As Control In New Control() {txtLfdNr, cmbStatus, cmbAbteilung, txtSparte, txtGefahrengruppe, txtAnzahlPersonen}
                oControl.Visible = Value
            Next
        End Set
    End Property

    Public ReadOnly Property Gruppenname As String
        Get
            ' For example, Sportart "sonstige Sportart" with txtSparte "Boule" gives the group
            ' name "Boule", and "Fußball" gives "Fußball".
            If cmbAbteilung.Text = SONSTIGE_SPORTART Then Return txtSparte.Text
            Return cmbAbteilung.Text
        End Get
    End Property

    ' Mitglieder werden ohne Altersgrenzen versichert.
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
            ' Only Funktion, Sportart and Mitglieder count as a started row. A text in txtSparte
            ' or in the Risikoklasse alone does not.
            Return cmbStatus.Text <> "" Or cmbAbteilung.Text <> "" Or txtAnzahlPersonen.Text <> ""
        End Get
    End Property

    Public ReadOnly Property ZeileOK As Boolean
        Get
            ' And and AndAlso bind left to right with equal precedence, so CInt runs only when
            ' both fields are numeric. "abc" stops before CInt, "0" fails the > 0 test, and "3"
            ' passes.
            Return cmbStatus.Text <> "" And Gruppenname <> "" And IsNumeric(txtGefahrengruppe.Text) And IsNumeric(txtAnzahlPersonen.Text) AndAlso CInt(txtAnzahlPersonen.Text) > 0
        End Get
    End Property
#End Region

#Region "Methoden"
    ''' <summary>
    ''' Lets the owner request a recalculation through RisikoChanged without any edit in the row.
    ''' </summary>
    Public Sub RaiseRefresh()
        RaiseEvent RisikoChanged(Me)
    End Sub

    Public Sub ResetValues()
        cmbStatus.EditValue = Nothing
        cmbAbteilung.EditValue = Nothing
        txtSparte.EditValue = Nothing
        txtGefahrengruppe.EditValue = Nothing
        txtAnzahlPersonen.EditValue = Nothing
        ' Restores the normal background on the fields that validation may have marked.
        For Each oControl As Control In New Control() {cmbStatus, cmbAbteilung, txtSparte, txtAnzahlPersonen}
            oControl.BackColor = Color.White
        Next
    End Sub

    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        ' A row that is not required and not started is accepted at once.
        If Not ValidationRequiered And Not ZeileAngefangen Then Return True
        Dim bOK As Boolean = True
        ' And, unlike AndAlso, evaluates every call, so each invalid field gets its marking even
        ' after an earlier field has failed.
        bOK = bOK And ValidateCombo(cmbStatus)
        bOK = bOK And ValidateCombo(cmbAbteilung)
        ' txtSparte is enabled only for "sonstige Sportart", so the free text is required only
        ' then.
        If txtSparte.Enabled Then bOK = bOK And ValidateText(txtSparte)
        ' The Risikoklasse is editable, and therefore checked, only for "sonstige Sportart".
        ' Otherwise it comes from the table.
        If Not txtGefahrengruppe.IsReadOnly Then bOK = bOK And ValidateText(txtGefahrengruppe)
        bOK = bOK And ValidateText(txtAnzahlPersonen)
        ' The field checks alone do not make the row valid; ZeileOK also demands a numeric
        ' Risikoklasse and a positive member count.
        Return bOK And ZeileOK
    End Function

    ''' <summary>
    ''' Returns five sibling elements in fixed order with no root element. SonstigeSportart is
    ''' written even when a listed Sportart is chosen.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        sXML &= String.Format("<{0}>{1}</{0}>", "Status", ParseAttributeValue(cmbStatus.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Sportart", ParseAttributeValue(cmbAbteilung.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "SonstigeSportart", ParseAttributeValue(txtSparte.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Risikoklasse", ParseAttributeValue(txtGefahrengruppe.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Mitglieder", ParseAttributeValue(txtAnzahlPersonen.Text))
        Return sXML
    End Function
#End Region

#Region "Ereignisse der Steuerelemente"
    ''' <summary>
    ''' Die Risikoklasse folgt der Sportart; nur eine sonstige Sportart lässt sie frei erfassen.
    ''' </summary>
    Private Sub cmbAbteilung_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAbteilung.EditValueChanged
        ' The Sportart decides whether the free text is enabled and whether the Risikoklasse is
        ' looked up or typed in.
        Dim bSonstige As Boolean = (cmbAbteilung.Text = SONSTIGE_SPORTART)
        txtSparte.Enabled = bSonstige
        txtGefahrengruppe.IsReadOnly = Not bSonstige
        ' A Sportart missing from the table yields "". Switching to "sonstige Sportart" leaves the
        ' last looked-up class in the field for the user to overwrite.
        If Not bSonstige Then txtGefahrengruppe.EditValue = ucDetailBetrieb.GetBetriebsartWert("Sportverein", cmbAbteilung.Text, "Risikoklasse", "")
        ' Passing cmbAbteilung as sender clears its marking once it has text, then reports
        ' DataRowChanged and RisikoChanged.
        Eingabe_EditValueChanged(sender, e)
        ' The group name also depends on the Sportart, so listeners are told after the row and
        ' risk events.
        RaiseEvent GruppennameChanged(Me)
    End Sub

    Private Sub txtSparte_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSparte.EditValueChanged
        Eingabe_EditValueChanged(sender, e)
        ' Gruppenname returns this text for "sonstige Sportart", so every edit renames the group.
        RaiseEvent GruppennameChanged(Me)
    End Sub

    Private Sub txtAnzahlPersonen_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzahlPersonen.EditValueChanged
        ' Here AnzahlPersonenChanged is raised before DataRowChanged and RisikoChanged.
        RaiseEvent AnzahlPersonenChanged()
        Eingabe_EditValueChanged(sender, e)
    End Sub

    Private Sub Eingabe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStatus.EditValueChanged, txtGefahrengruppe.EditValueChanged
        ' sender is accessed late-bound. A field is unmarked as soon as it holds text, and an
        ' emptied field keeps its current colour.
        If sender.Text <> "" Then sender.BackColor = Color.White
        RaiseEvent DataRowChanged()
        RaiseEvent RisikoChanged(Me)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The confirmation appears only when the global layout flag asks for it, and any answer
        ' other than OK cancels.
        If globalLayout.DIALOG_DELETE_DETAIL Then
            If RentadorMsgBox(String.Format("Wollen Sie die Gruppe {0} wirklich löschen?", LfdNummer), MsgBoxStyle.Question, "Gruppe löschen") <> MsgBoxResult.Ok Then Exit Sub
        End If
        ' The row does not remove itself; the owner handles DoDelete with the LfdNummer.
        RaiseEvent DoDelete(LfdNummer)
    End Sub
#End Region

End Class
