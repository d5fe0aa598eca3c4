Option Explicit On

''' <summary>
''' Namenslisten der Gruppen (Slots 1 bis 40: Vereinsgruppen und Gruppen im Modell Betrieb ab 1,
''' Mitarbeitergruppen der Vereinsmodelle ab 21), Ereignisse zu Zahlweise und Laufzeit.
''' </summary>
Partial Public Class panelGUVAllgemeineFragen
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub ZahlweiseLaufzeitChangedEventHandler()
    Public Delegate Sub ZahlweiseEventHandler(ByVal iZahlweise As Short)
    Public Delegate Sub LaufzeitEventHandler(ByVal bLaufzeitrabatt As Boolean)
    Public Delegate Sub RisikoPLZChangedEventHandler(ByVal sPLZ As String)

    Private m_bEinmalbeitrag As Boolean = False
    Private m_bRisikoAnschrift As Boolean = False

#Region "Gruppen"
    ''' <summary>
    ''' Die Namensliste der Gruppe iGruppe (1-basiert); Nothing, solange die Gruppe nicht angelegt
    ''' ist.
    ''' </summary>
    Private Function GetGruppe(ByVal iGruppe As Short) As panelGUVPersonen
        ' Slot iGruppe sits at index iGruppe - 1, so groups 1 to 40 use indices 0 to 39. Nothing
        ' is returned while the slot has no layout group, or when its first item holds a control
        ' that is not a panelGUVPersonen.
        If m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall Is Nothing Then Return Nothing
        Dim oItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Item(0)
        Return TryCast(oItem.Control, panelGUVPersonen)
    End Function

    Public WriteOnly Property ShowGruppe(ByVal iGruppe As Short) As Boolean
        Set(ByVal Value As Boolean)
            ' Without a names panel in the slot, the call changes nothing, so a hidden or shown
            ' state is never set on an empty slot.
            If GetGruppe(iGruppe) Is Nothing Then Exit Property
            m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Visibility = IIf(Value, DevExpress.XtraLayout.Utils.LayoutVisibility.Always, DevExpress.XtraLayout.Utils.LayoutVisibility.Never)
        End Set
    End Property

    Public WriteOnly Property PersonenInGruppe(ByVal iGruppe As Short) As Short
        Set(ByVal Value As Short)
            Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
            If Not oGruppe Is Nothing Then oGruppe.AnzahlPersonenInGruppe = Value
        End Set
    End Property

    Public WriteOnly Property Gruppenname(ByVal iGruppe As Short) As String
        Set(ByVal Value As String)
            ' The caption belongs to the layout group itself, so it needs only GruppenUnfall and
            ' not the names panel.
            If Not m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall Is Nothing Then m_arrTarifierungBetrieb(iGruppe - 1).GruppenUnfall.Text = Value
        End Set
    End Property

    Public WriteOnly Property ShowGesundheitsfragen(ByVal iGruppe As Short) As Boolean
        Set(ByVal Value As Boolean)
            Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
            If Not oGruppe Is Nothing Then oGruppe.ShowGesundheitsfragen = Value
        End Set
    End Property

    Public WriteOnly Property MinAlterGruppe(ByVal iGruppe As Short) As Short
        Set(ByVal Value As Short)
            Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
            If Not oGruppe Is Nothing Then oGruppe.MinAlter = Value
        End Set
    End Property

    Public WriteOnly Property MaxAlterGruppe(ByVal iGruppe As Short) As Short
        Set(ByVal Value As Short)
            Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
            If Not oGruppe Is Nothing Then oGruppe.MaxAlter = Value
        End Set
    End Property

    Public WriteOnly Property DirektanspruchTodesfallleistung(ByVal iGruppe As Short) As Boolean
        Set(ByVal Value As Boolean)
            Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
            If Not oGruppe Is Nothing Then oGruppe.DirektanspruchTodesfallleistung = Value
        End Set
    End Property

    ''' <summary>
    ''' Namensverzeichnis der Gruppe iGruppe (1-basiert), eine Person je Zeile.
    ''' </summary>
    Public Function GetListePersonen(ByVal iGruppe As Short) As String
        Dim oGruppe As panelGUVPersonen = GetGruppe(iGruppe)
        If oGruppe Is Nothing Then Return ""
        ' A group that has not been created yields an empty list rather than Nothing.
        Return oGruppe.GetListePersonen()
    End Function

    ''' <summary>
    ''' Größte Personenzahl aller Gruppen; bis dahin werden die Personen der Gruppen abgefragt.
    ''' </summary>
    Public ReadOnly Property Personenzahl As Short
        Get
            ' The loop compares against the property's own return variable, which starts at 0. For
            ' example, groups with 3 and 7 persons give 7, and no created groups give 0.
            For i As Short = 1 To MAX_ANZ_GRUPPEN * 2
                Dim oGruppe As panelGUVPersonen = GetGruppe(i)
                If Not oGruppe Is Nothing AndAlso oGruppe.AnzahlPersonenInGruppe > Personenzahl Then Personenzahl = oGruppe.AnzahlPersonenInGruppe
            Next
        End Get
    End Property

    ''' <summary>
    ''' Stichtag der Altersberechnung ist der Vertragsbeginn.
    ''' </summary>
    Public Sub SetDatumAltersberechnung()
        For i As Short = 1 To MAX_ANZ_GRUPPEN * 2
            Dim oGruppe As panelGUVPersonen = GetGruppe(i)
            ' Only groups that exist at this moment receive the start date as their reference day.
            ' Call this again after creating groups or after changing dtmVertragsbeginn.
            If Not oGruppe Is Nothing Then oGruppe.StichtagAlter = dtmVertragsbeginn.DateTime
        Next
    End Sub

    Private Sub panelGUVPersonen_Resized(ByVal sender As panelGUVPersonen)
        ' A panel with a group number below 1 is not tied to any slot, so it has no layout item to
        ' resize.
        If sender.Gruppennummer < 1 Then Exit Sub
        Dim oItem As DevExpress.XtraLayout.LayoutControlItem = m_arrTarifierungBetrieb(sender.Gruppennummer - 1).GruppenUnfall.Item(0)
        ' The item is resized only if it still holds this very panel, with 10 pixels of margin.
        ' For example, a panel height of 200 gives an item height of 210.
        If oItem.Control Is sender Then oItem.Height = sender.Height + 10
    End Sub
#End Region

    ''' <summary>
    ''' Neuer Vorgang: Vorgabewerte, leere Angaben, von den Namenslisten nur die Gruppen 1 und 21
    ''' mit je einer leeren Person.
    ''' </summary>
    Public Sub ResetValues()
        ' SetDefault runs first, so the dates, the duration choice and the payment mode are back
        ' to their defaults before the inputs are cleared.
        SetDefault()
        optVertrag.SelectedIndex = -1
        ' Resetting the background to white also clears any highlighted colour left from an
        ' earlier entry.
        For Each oText As genTextEdit In New genTextEdit() {txtVertrag, txtAbwBetriebsart, txtVereinbarung1, txtVereinbarung2, txtVereinbarung3, txtVereinbarung4, txtStrasse, txtPLZ, txtOrt}
            oText.Text = ""
            oText.BackColor = Color.White
        Next
        memoVereinbarungen.Text = ""
        ' Every existing names list is removed first, so the two lists created below start empty
        ' and no list from the previous case remains.
        For i As Short = 1 To MAX_ANZ_GRUPPEN * 2
            If Not GetGruppe(i) Is Nothing Then RemoveGruppePersonenliste(i)
        Next
        CreateGruppePersonenliste(1)
        CreateGruppePersonenliste(21)
    End Sub

    ''' <summary>
    ''' Das Mausrad über den Gruppenfeldern blättert die umgebende Seite.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp00LaufzeitZahlweise.MouseWheel, grp01WeitereAngaben.MouseWheel, grp01bVereinbarungenGSO.MouseWheel, grpRisikoanschrift.MouseWheel
        ' The page is scrolled only when the parent control can scroll; otherwise the wheel is
        ' ignored.
        Dim oSeite As ScrollableControl = TryCast(Me.Parent, ScrollableControl)
        If oSeite Is Nothing Then Exit Sub
        ' A positive Delta lowers the value and scrolls up, and the result is clamped to the
        ' scroll range. For example, a value of 300 with a Delta of 120 becomes 180, and a value
        ' of 50 with the same Delta stops at the minimum.
        oSeite.VerticalScroll.Value = Math.Max(oSeite.VerticalScroll.Minimum, Math.Min(oSeite.VerticalScroll.Maximum, oSeite.VerticalScroll.Value - e.Delta))
    End Sub

End Class
