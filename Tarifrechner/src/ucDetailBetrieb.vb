Option Explicit On

Imports System.Xml

''' <summary>
''' Eine Zeile der Mitarbeitergruppen (Modell Betrieb, auch Mitarbeiter der Vereine): Tätigkeit
''' (Hauptwagnis) aus den Unfall-Betriebsarten mit ihrer Gefahrengruppe, Altersgruppe und
''' Anzahl der Personen. Jede Änderung meldet die Zeile mit RisikoChanged an das Panel.
''' </summary>
Public Class ucDetailBetrieb

#Region "Events"
    ''' <summary>
    ''' RisikoChanged and GruppennameChanged pass the row. DoDelete passes only LfdNummer.
    ''' AnzahlPersonenChanged carries no data.
    ''' </summary>
    Public Event DoDelete(ByVal iLfdNr As Short)
    Public Event GruppennameChanged(ByVal sender As ucDetailBetrieb)
    Public Event RisikoChanged(ByVal sender As ucDetailBetrieb)
    Public Event AnzahlPersonenChanged()
#End Region

    Private m_bShowCaptionLine As Boolean = True
    ''' <summary>
    ''' While m_bLaden is True, the field handlers do not raise RisikoChanged. This lets ResetValues
    ''' clear every field and report once at the end instead of once per field.
    ''' </summary>
    Private m_bLaden As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' The constructor fills the Tätigkeit list once. If gUnfallBetriebsarten is Nothing at
        ' this point, the list stays empty.
        InitHauptwagnis()
    End Sub

#Region "Eigenschaften"
    Public Property LfdNummer As Short
    Public Property Freizeitschutz As Boolean
    Public Property Tagegeld As Boolean
    Public Property Berufsunfall As Boolean
    Public Property Gliedertaxe As Boolean
    Public Property Risikoklasse As Object
    ''' <summary>
    ''' Because this defaults to True, even an untouched row fails validation unless the owner
    ''' clears the flag.
    ''' </summary>
    Public Property ValidationRequiered As Boolean = True

    Public Property AllowEdit As Boolean
        Get
            ' AllowEdit is the inverse of cmbHauptwagnis.OnlyListentries.
            Return Not cmbHauptwagnis.OnlyListentries
        End Get
        Set(ByVal Value As Boolean)
            cmbHauptwagnis.OnlyListentries = Not Value
        End Set
    End Property

    Public Property AllowDelete As Boolean
        Get
            Return cmdDelete.Visible
        End Get
        Set(ByVal Value As Boolean)
            cmdDelete.Visible = Value
        End Set
    End Property

    ''' <summary>
    ''' Mit Überschriften ist die Zeile 45 Pixel hoch, ohne nur die 28 Pixel der Datenzeile.
    ''' </summary>
    Public Property ShowCaptionLine As Boolean
        Get
            Return m_bShowCaptionLine
        End Get
        Set(ByVal Value As Boolean)
            m_bShowCaptionLine = Value
            ' The shared helper moves every child control, not only the captions, and sets the row
            ' height.
            SetZeilenlayout(Me, Value)
        End Set
    End Property

    Public Property ShowDataRow As Boolean
        Get
            ' The getter reads cmbHauptwagnis, which is one of the five controls the setter
            ' toggles. cmdDelete is not affected.
            Return cmbHauptwagnis.Visible
        End Get
        Set(ByVal Value As Boolean)
            For Each oControl As Control In New Control() {txtLfdNr, cmbHauptwagnis, txtGefahrengruppe, cmbAltersgruppe, txtAnzahlPersonen}
                oControl.Visible = Value
            Next
        End Set
    End Property

    Public ReadOnly Property Gruppenname As String
        Get
            Return cmbHauptwagnis.Text
        End Get
    End Property

    Public ReadOnly Property Altersgruppe6570 As Boolean
        Get
            ' Only index 1 selects the 66–70 group, so MinAlter/MaxAlter are 66/70. Every other
            ' index, including -1, gives 0/65.
            Return cmbAltersgruppe.SelectedIndex = 1
        End Get
    End Property

    Public ReadOnly Property MinAlter As Short
        Get
            If Altersgruppe6570 Then Return 66
            Return 0
        End Get
    End Property

    Public ReadOnly Property MaxAlter As Short
        Get
            If Altersgruppe6570 Then Return 70
            Return 65
        End Get
    End Property

    Public ReadOnly Property ZeileAngefangen As Boolean
        Get
            ' Only fields the user fills count. Gefahrengruppe is left out because the Tätigkeit
            ' handler fills it.
            Return cmbHauptwagnis.Text <> "" Or cmbAltersgruppe.Text <> "" Or txtAnzahlPersonen.Text <> ""
        End Get
    End Property

    ''' <summary>
    ''' Vollständig: Tätigkeit mit Gefahrengruppe, Altersgruppe und mindestens eine Person.
    ''' </summary>
    Public ReadOnly Property ZeileOK As Boolean
        Get
            ' The age group must be a list selection (index ≥ 0), not just text. A person count of
            ' "0" or a non-numeric entry makes AnzahlPersonen 0 and fails the check.
            Return cmbHauptwagnis.Text <> "" And txtGefahrengruppe.Text <> "" And cmbAltersgruppe.SelectedIndex >= 0 And AnzahlPersonen > 0
        End Get
    End Property

    Private ReadOnly Property AnzahlPersonen As Integer
        Get
            ' Non-numeric text counts as 0. CInt rounds a fractional entry to a whole number.
            If IsNumeric(txtAnzahlPersonen.Text) Then Return CInt(txtAnzahlPersonen.Text)
            Return 0
        End Get
    End Property
#End Region

#Region "Methoden"
    ''' <summary>
    ''' Tätigkeiten der Betriebe aus den Unfall-Betriebsarten (Typ "Betrieb").
    ''' </summary>
    Private Sub InitHauptwagnis()
        If gUnfallBetriebsarten Is Nothing Then Exit Sub
        ' The DataTable filter lists only rows whose Typ is 'Betrieb', in table order.
        For Each oRow As DataRow In gUnfallBetriebsarten.GetTabele.Select("Typ = 'Betrieb'")
            cmbHauptwagnis.Properties.Items.Add(oRow("Betriebsart"))
        Next
    End Sub

    Public Sub RaiseRefresh()
        ' RaiseRefresh lets the owner trigger a recalculation without changing any value.
        RaiseEvent RisikoChanged(Me)
    End Sub

    Public Sub ResetValues()
        m_bLaden = True
        cmbHauptwagnis.EditValue = Nothing
        ' This line runs after cmbHauptwagnis is cleared. The Tätigkeit handler keeps the old
        ' Gefahrengruppe for an empty name, so only this line clears it.
        txtGefahrengruppe.EditValue = Nothing
        cmbAltersgruppe.EditValue = Nothing
        txtAnzahlPersonen.EditValue = Nothing
        ' The fields that validation checks get their white background back.
        For Each oControl As Control In New Control() {cmbHauptwagnis, cmbAltersgruppe, txtAnzahlPersonen}
            oControl.BackColor = Color.White
        Next
        m_bLaden = False
        RaiseEvent RisikoChanged(Me)
    End Sub

    ''' <summary>
    ''' Eine Zeile ohne Eingaben ist nur dann zu prüfen, wenn ValidationRequiered gesetzt ist.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        ' An untouched row passes without any check only when ValidationRequiered is False.
        If Not ValidationRequiered And Not ZeileAngefangen Then Return True
        Dim bOK As Boolean = True
        ' VB's And does not short-circuit, so every Validate call runs even after an earlier one
        ' fails. ZeileOK additionally requires Gefahrengruppe and a count above 0.
        bOK = bOK And ValidateCombo(cmbHauptwagnis)
        bOK = bOK And ValidateCombo(cmbAltersgruppe)
        bOK = bOK And ValidateText(txtAnzahlPersonen)
        Return bOK And ZeileOK
    End Function

    Public Function GetSaveXML() As String
        Dim sXML As String = ""
        ' The result is a sequence of sibling elements with no enclosing element. The caller has
        ' to wrap it.
        sXML &= String.Format("<{0}>{1}</{0}>", "Tätigkeit", ParseAttributeValue(cmbHauptwagnis.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Gefahrengruppe", ParseAttributeValue(txtGefahrengruppe.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Altersgruppe", ParseAttributeValue(cmbAltersgruppe.Text))
        sXML &= String.Format("<{0}>{1}</{0}>", "Personen", ParseAttributeValue(txtAnzahlPersonen.Text))
        Return sXML
    End Function
#End Region

#Region "Ereignisse der Steuerelemente"
    Private Sub cmbHauptwagnis_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHauptwagnis.EditValueChanged
        ' The Gefahrengruppe is looked up again on every change. Free text not found in the table,
        ' or an empty name, keeps the current Gefahrengruppe.
        txtGefahrengruppe.EditValue = GetBetriebsartWert("Betrieb", cmbHauptwagnis.Text, "Gefahrengruppe", txtGefahrengruppe.Text)
        If cmbHauptwagnis.Text <> "" Then cmbHauptwagnis.BackColor = Color.White
        RaiseEvent GruppennameChanged(Me)
        ' GruppennameChanged is raised even while loading. Only RisikoChanged is held back.
        If Not m_bLaden Then RaiseEvent RisikoChanged(Me)
    End Sub

    Private Sub cmbAltersgruppe_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAltersgruppe.EditValueChanged
        If cmbAltersgruppe.Text <> "" Then cmbAltersgruppe.BackColor = Color.White
        If Not m_bLaden Then RaiseEvent RisikoChanged(Me)
    End Sub

    Private Sub txtAnzahlPersonen_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzahlPersonen.EditValueChanged
        If txtAnzahlPersonen.Text <> "" Then txtAnzahlPersonen.BackColor = Color.White
        ' While loading, neither RisikoChanged nor AnzahlPersonenChanged is raised.
        If m_bLaden Then Exit Sub
        ' Erst RisikoChanged: der Hinweis zu AnzahlPersonenChanged gibt den Leistungsumfang nach der so gemeldeten Personenzahl frei.
        RaiseEvent RisikoChanged(Me)
        RaiseEvent AnzahlPersonenChanged()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' A confirmation is asked only when globalLayout.DIALOG_DELETE_DETAIL is set. Any answer
        ' other than OK cancels the delete.
        If globalLayout.DIALOG_DELETE_DETAIL Then
            If RentadorMsgBox(String.Format("Wollen Sie die Gruppe {0} wirklich löschen?", LfdNummer), MsgBoxStyle.Question, "Gruppe löschen") <> MsgBoxResult.Ok Then Exit Sub
        End If
        RaiseEvent DoDelete(LfdNummer)
    End Sub
#End Region

#Region "Gemeinsam genutzt von den Zeilen der Gruppenunfallversicherung"
    ''' <summary>
    ''' Liest aus den Unfall-Betriebsarten den Wert sSpalte der Betriebsart sName vom Typ sTyp.
    ''' Eine unbekannte Betriebsart (freie Eingabe) behält sVorgabe.
    ''' </summary>
    Friend Shared Function GetBetriebsartWert(ByVal sTyp As String, ByVal sName As String, ByVal sSpalte As String, ByVal sVorgabe As String) As String
        ' All rows are scanned in order, and the first row matching both Typ and Betriebsart
        ' supplies the column value as text.
        If gUnfallBetriebsarten Is Nothing Or sName = "" Then Return sVorgabe
        For Each oRow As DataRow In gUnfallBetriebsarten.GetTabele.Rows
            If oRow("Typ").ToString = sTyp And oRow("Betriebsart").ToString = sName Then Return oRow(sSpalte).ToString
        Next
        Return sVorgabe
    End Function

    ''' <summary>
    ''' Die Überschriften stehen in der obersten Zeile (17 Pixel); die Datenzeile folgt darunter
    ''' oder steht ohne Überschriften oben.
    ''' </summary>
    Friend Shared Sub SetZeilenlayout(ByVal oZeile As UserControl, ByVal bUeberschrift As Boolean)
        For Each oControl As Control In oZeile.Controls
            ' genLabel controls are the captions and are only shown or hidden. Every other control
            ' moves to 17 or 0.
            If TypeOf oControl Is genLabel Then
                oControl.Visible = bUeberschrift
            Else
                oControl.Top = IIf(bUeberschrift, 17, 0)
            End If
        Next
        ' These heights match the ShowCaptionLine summary: 45 pixels with captions, 28 without.
        oZeile.Height = IIf(bUeberschrift, 45, 28)
    End Sub
#End Region

End Class
