Option Strict Off
Option Explicit On

''' <summary>
''' Ein Gebäude eines Versicherungsortes: Hauptnutzung (Betriebsart aus gGebaeudeBetriebsarten),
''' Gebäudetyp, Baujahr und Bauweise. Die Tarifmerkmale (BANR, Verbot/Anfrage je Gefahr, Selbstbehalt,
''' Annahmehinweis) kommen aus der gewählten Betriebsart.
''' </summary>
Public Class ucDetailRisikoGebaeude

    ''' <summary>
    ''' When a listed Hauptnutzung is matched, HauptwagnisGewählt is raised instead of
    ''' GebäudeChanged. A listener for every change must handle both events.
    ''' </summary>
    Public Event HauptwagnisGewählt(ByVal sender As ucDetailRisikoGebaeude)
    Public Event GebäudeChanged(ByVal sender As ucDetailRisikoGebaeude)
    Public Event DoDelete(ByVal LfdNrGebäude As Short)

    ''' <summary>
    ''' IsOffen compares these exact texts with cmbBauweise.Text.
    ''' </summary>
    Public Const BAUWEISE_OFFEN_HOLZ As String = "Gebäude mit offenen Seiten (Holz u./o. Weichdach)"
    Public Const BAUWEISE_OFFEN_MASSIV As String = "Gebäude mit offenen Seiten (massiv/hart)"

    ''' <summary>
    ''' mBetriebsart holds the matched row of gGebaeudeBetriebsarten, or Nothing. Every tariff
    ''' property reads from it through Merkmal.
    ''' </summary>
    Private mBetriebsart As DataRow

#Region "Eigenschaften"
    ''' <summary>
    ''' This number starts at 1 and is what DoDelete reports.
    ''' </summary>
    Public Property LfdNrGebäude() As Short = 1
    Public Property ObjektIndex() As Short

    Private Function Merkmal(ByVal sSpalte As String) As String
        ' Without a matched row every tariff property is empty or False.
        If mBetriebsart Is Nothing Then Return ""
        Return CStr(mBetriebsart(sSpalte))
    End Function

    Public ReadOnly Property BANR() As String
        Get
            Return Merkmal("BANR")
        End Get
    End Property
    Public ReadOnly Property RKZ() As String
        Get
            Return Merkmal("RKZ")
        End Get
    End Property
    Public ReadOnly Property Navigator() As String
        Get
            Return Merkmal("Navigator")
        End Get
    End Property
    Public ReadOnly Property Annahmehinweis() As String
        Get
            Return Merkmal("Annahmehinweis")
        End Get
    End Property
    Public ReadOnly Property Feuerrisiko() As String
        Get
            Return Merkmal("Feuerrisiko")
        End Get
    End Property
    ''' <summary>Selbstbehalt gemäß Tarif als Text, z. B. "500 EUR"; leer ohne tariflichen Selbstbehalt.</summary>
    Public ReadOnly Property Selbstbehalt() As String
        Get
            Dim s As String = Merkmal("Selbstbehalt")
            If s = "" Then Return ""
            ' A numeric value is formatted with the culture's thousands separator, so "1500"
            ' becomes "1.500 EUR" under German settings. Non-numeric text is returned unchanged.
            Return If(IsNumeric(s), Format(CDec(s), "#,##0") & " EUR", s)
        End Get
    End Property
    Public ReadOnly Property HatSBgemäßTarif() As Boolean
        Get
            ' Any non-empty value counts, numeric or not.
            Return Merkmal("Selbstbehalt") <> ""
        End Get
    End Property

    Public ReadOnly Property Verbot_FE() As Boolean
        Get
            ' The Verbot/Anfrage properties compare the FE, LW and ST columns case-sensitively
            ' with exactly "Verbot" or "Anfrage". Verbot and Anfragepflicht combine the three.
            Return Merkmal("FE") = "Verbot"
        End Get
    End Property
    Public ReadOnly Property Verbot_LW() As Boolean
        Get
            Return Merkmal("LW") = "Verbot"
        End Get
    End Property
    Public ReadOnly Property Verbot_ST() As Boolean
        Get
            Return Merkmal("ST") = "Verbot"
        End Get
    End Property
    Public ReadOnly Property Anfrage_FE() As Boolean
        Get
            Return Merkmal("FE") = "Anfrage"
        End Get
    End Property
    Public ReadOnly Property Anfrage_LW() As Boolean
        Get
            Return Merkmal("LW") = "Anfrage"
        End Get
    End Property
    Public ReadOnly Property Anfrage_ST() As Boolean
        Get
            Return Merkmal("ST") = "Anfrage"
        End Get
    End Property
    Public ReadOnly Property Anfragepflicht() As Boolean
        Get
            Return Anfrage_FE Or Anfrage_LW Or Anfrage_ST
        End Get
    End Property
    Public ReadOnly Property Verbot() As Boolean
        Get
            Return Verbot_FE Or Verbot_LW Or Verbot_ST
        End Get
    End Property

    ''' <summary>Eine Hauptnutzung aus der Liste ist gewählt.</summary>
    Public ReadOnly Property EingabeGemacht() As Boolean
        Get
            ' Free text that matches no list entry leaves this False.
            Return Not mBetriebsart Is Nothing
        End Get
    End Property

    ''' <summary>Vierstelliges Baujahr, sonst 0.</summary>
    Public ReadOnly Property BaujahrZahl() As Short
        Get
            Dim s As String = Trim(txtGebaeudeBaujahr.Text)
            ' Only exactly four digits count, so "98" or "1998a" give 0.
            If s Like "####" Then Return CShort(s)
            Return 0
        End Get
    End Property
    Private ReadOnly Property Alter() As Integer
        Get
            If BaujahrZahl = 0 Then Return 0
            ' Age is the difference of calendar years. Without a valid year it is 0, so all three
            ' age flags are False.
            Return Year(Today) - BaujahrZahl
        End Get
    End Property
    Public ReadOnly Property GebäudeAlterÜber20Jahre() As Boolean
        Get
            Return Alter > 20
        End Get
    End Property
    Public ReadOnly Property GebäudeAlterÜber50Jahre() As Boolean
        Get
            Return Alter > 50
        End Get
    End Property
    Public ReadOnly Property GebäudeAlterÜber60Jahre() As Boolean
        Get
            Return Alter > 60
        End Get
    End Property

    Public ReadOnly Property IsKommunaleEinrichtung() As Boolean
        Get
            Dim s As String = cmbHauptwagnis.Text
            ' These checks are case-insensitive substring searches in the Hauptnutzung text.
            Return InStr(s, "kommunal", CompareMethod.Text) > 0 Or InStr(s, "karitativ", CompareMethod.Text) > 0 Or InStr(s, "Kirche", CompareMethod.Text) > 0
        End Get
    End Property
    Public ReadOnly Property IsVerwaltungsgebäude() As Boolean
        Get
            Dim s As String = cmbHauptwagnis.Text
            Return InStr(s, "Büro", CompareMethod.Text) > 0 Or InStr(s, "Verwaltung", CompareMethod.Text) > 0
        End Get
    End Property
    Public ReadOnly Property IsOffen() As Boolean
        Get
            Return cmbBauweise.Text = BAUWEISE_OFFEN_HOLZ Or cmbBauweise.Text = BAUWEISE_OFFEN_MASSIV
        End Get
    End Property
    Public ReadOnly Property IsSilo() As Boolean
        Get
            Return InStr(cmbHauptwagnis.Text, "Silo", CompareMethod.Text) > 0
        End Get
    End Property

    Public Property AllowDelete() As Boolean
        Get
            Return cmdLöschen.Visible
        End Get
        Set(ByVal value As Boolean)
            cmdLöschen.Visible = value
        End Set
    End Property
#End Region

#Region "Methoden"
    ''' <summary>Füllt die Auswahl der Hauptnutzung einmalig aus den Gebäude-Betriebsarten.</summary>
    Public Sub AddBetriebsarten()
        ' The list is filled only once and only when the table exists. Later calls leave it
        ' unchanged.
        If cmbHauptwagnis.Properties.Items.Count > 0 Or gGebaeudeBetriebsarten Is Nothing Then Exit Sub
        For Each oRow As DataRow In gGebaeudeBetriebsarten.GetTabele.Rows
            cmbHauptwagnis.Properties.Items.Add(oRow("Betriebsart"))
        Next
    End Sub

    Public Sub ResetValues()
        ' mBetriebsart is cleared directly. If EditValue actually changes, the handler also raises
        ' GebäudeChanged. The type is set back to the placeholder text that validation rejects.
        mBetriebsart = Nothing
        cmbHauptwagnis.EditValue = Nothing
        cmbGebaeudeTyp.EditValue = "Bitte wählen Sie..."
        txtGebaeudeBaujahr.Text = ""
        cmbBauweise.EditValue = "keine besondere Bauweise"
    End Sub

    ''' <summary>Prüft Hauptnutzung, Gebäudetyp, Baujahr und Bauweise (gesperrte Felder zählen nicht) und markiert Fehler.</summary>
    Public Function ValidateGebäude(ByVal bMarkieren As Boolean) As Boolean
        ' A disabled field counts as valid. Bauweise has no such exception.
        Dim bHW As Boolean = EingabeGemacht Or Not cmbHauptwagnis.Enabled
        Dim bTyp As Boolean = Not cmbGebaeudeTyp.Enabled Or (cmbGebaeudeTyp.Text <> "" And cmbGebaeudeTyp.Text <> "Bitte wählen Sie...")
        ' Accepted years run from 1001 to five years after the current year.
        Dim bBJ As Boolean = Not txtGebaeudeBaujahr.Enabled Or (BaujahrZahl > 1000 And BaujahrZahl <= Year(Today) + 5)
        Dim bBW As Boolean = cmbBauweise.Text <> "" And cmbBauweise.Text <> "Bitte wählen Sie..."
        ' With bMarkieren False the check runs silently and leaves the colours unchanged.
        If bMarkieren Then
            cmbHauptwagnis.BackColor = If(bHW, Color.White, ERROR_BACKCOLOR)
            cmbGebaeudeTyp.BackColor = If(bTyp, Color.White, ERROR_BACKCOLOR)
            txtGebaeudeBaujahr.BackColor = If(bBJ, Color.White, ERROR_BACKCOLOR)
            cmbBauweise.BackColor = If(bBW, Color.White, ERROR_BACKCOLOR)
        End If
        Return bHW And bTyp And bBJ And bBW
    End Function
#End Region

#Region "Ereignisse"
    Private Sub cmbHauptwagnis_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbHauptwagnis.EditValueChanged
        mBetriebsart = Nothing
        ' The row is matched by the exact text of EditValue, and the first match ends the search.
        If Not gGebaeudeBetriebsarten Is Nothing And Not IsNothing(cmbHauptwagnis.EditValue) Then
            For Each oRow As DataRow In gGebaeudeBetriebsarten.GetTabele.Rows
                If CStr(oRow("Betriebsart")) = CStr(cmbHauptwagnis.EditValue) Then mBetriebsart = oRow : Exit For
            Next
        End If
        If mBetriebsart Is Nothing Then
            RaiseEvent GebäudeChanged(Me)
        Else
            RaiseEvent HauptwagnisGewählt(Me)
        End If
    End Sub

    ''' <summary>
    ''' The year reports through Validated, so it fires when the field is left, not on every
    ''' keystroke.
    ''' </summary>
    Private Sub Daten_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbGebaeudeTyp.EditValueChanged, cmbBauweise.EditValueChanged, txtGebaeudeBaujahr.Validated
        RaiseEvent GebäudeChanged(Me)
    End Sub

    ''' <summary>Sucht die erste Hauptnutzung, deren Name oder Betriebsartennummer den eingegebenen Text enthält.</summary>
    Private Sub cmdSuchen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSuchen.Click
        Dim sSuche As String = Trim(cmbHauptwagnis.Text)
        If sSuche = "" Or gGebaeudeBetriebsarten Is Nothing Then Exit Sub
        For Each oRow As DataRow In gGebaeudeBetriebsarten.GetTabele.Rows
            ' The name match is a case-insensitive substring search; BANR must match exactly.
            ' Setting EditValue triggers the handler, which then assigns mBetriebsart.
            If InStr(CStr(oRow("Betriebsart")), sSuche, CompareMethod.Text) > 0 Or CStr(oRow("BANR")) = sSuche Then
                cmbHauptwagnis.EditValue = oRow("Betriebsart")
                Exit Sub
            End If
        Next
        RentadorMsgBox(String.Format("Zu '{0}' wurde keine Hauptnutzung gefunden.", sSuche), MsgBoxStyle.Information, "Dialog Gewerbe Tarifrechner")
    End Sub

    Private Sub cmdLöschen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdLöschen.Click
        ' The delete asks for no confirmation and reports only LfdNrGebäude.
        RaiseEvent DoDelete(Me.LfdNrGebäude)
    End Sub
#End Region

End Class
