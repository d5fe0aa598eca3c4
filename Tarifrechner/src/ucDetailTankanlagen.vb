''' <summary>
''' Eine Tankanlage (Wagnisse 873300 und 021000). Der Beitrag folgt aus dem gewählten Fassungsvermögen,
''' dem Tarif sowie Sondernachlass und Risikozuschlag, außer er wurde von Hand eingegeben (ManuellerBS).
''' </summary>
Public Class ucDetailTankanlagen
    Inherits ucDetailZeile

    ''' <summary>
    ''' One Staffel per entry of cmbFassungsvermoegen, matched by position, so SelectedIndex
    ''' addresses this list directly.
    ''' </summary>
    Private m_lstStaffeln As New List(Of clsRisiko)
    ''' <summary>
    ''' Set while CalcBeiträge runs, so a call that arrives during that time returns at once.
    ''' </summary>
    Private m_bRechnet As Boolean

    ''' <summary>
    ''' Holds Tarif, SonderNachlassSatz and RisikoZuschlagSatz. Each setter writes here and
    ''' recalculates with bRecalc True, which replaces a hand-entered Beitrag.
    ''' </summary>
    Public Property Risiko As New clsRisiko
    Public Property ManuellerBS As Boolean
    Public Property Tarif As clsRisiko.TarifEnum
        Get
            Return Risiko.Tarif
        End Get
        Set(ByVal value As clsRisiko.TarifEnum)
            Risiko.Tarif = value
            CalcBeiträge(True)
        End Set
    End Property
    Public Property SonderNachlassSatz As Decimal
        Get
            Return Risiko.SonderNachlassSatz
        End Get
        Set(ByVal value As Decimal)
            Risiko.SonderNachlassSatz = value
            CalcBeiträge(True)
        End Set
    End Property
    Public Property RisikoZuschlagSatz As Decimal
        Get
            Return Risiko.RisikoZuschlagSatz
        End Get
        Set(ByVal value As Decimal)
            Risiko.RisikoZuschlagSatz = value
            CalcBeiträge(True)
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        txtWagnisNr.Properties.ReadOnly = True
        cmbTankanlage.Properties.Items.AddRange(New String() {"oberirdisch", "unterirdisch"})
        cmbSchutzvorkehrung.Properties.Items.AddRange(New String() {"Auffangraum", "doppelwandig mit Leckanzeige", "keine"})
    End Sub

    ''' <summary>Lädt die Staffeln des Wagnisses und zeigt die Wagnisnummer.</summary>
    Public Sub InitTankanlage(ByVal sWNR As String)
        txtWagnisNr.Text = sWNR
        ' CalcBeiträge indexes the returned list by the combo's SelectedIndex.
        m_lstStaffeln = LadeStaffeln(sWNR, cmbFassungsvermoegen)
    End Sub

    ''' <summary>
    ''' Setzt den Beitrag aus der Staffel; ein von Hand eingegebener Beitrag bleibt, außer bRecalc.
    ''' </summary>
    Public Sub CalcBeiträge(ByVal bRecalc As Boolean)
        If m_bRechnet Then Exit Sub
        m_bRechnet = True
        Dim i As Integer = cmbFassungsvermoegen.SelectedIndex
        If i >= 0 And i < m_lstStaffeln.Count Then
            ' Copies the Staffel's rates for tariff values 0 to 3 into Risiko. Risiko keeps its
            ' own Tarif, discount and surcharge, and Beitragssatz combines them.
            For t As Integer = 0 To 3
                Risiko.BeitragssatzTarif(CType(t, clsRisiko.TarifEnum)) = m_lstStaffeln(i).BeitragssatzTarif(CType(t, clsRisiko.TarifEnum))
            Next
            Risiko.Gewählt = True
            ' For example, with ManuellerBS True, curBS 120 and bRecalc False, the 120 stays; with
            ' curBS 0 it is filled from the Staffel.
            If Not ManuellerBS Or bRecalc Or curBS.DecimalValue = 0 Then curBS.DecimalValue = Risiko.Beitragssatz
        ElseIf Not ManuellerBS Then
            ' With no valid selection, a calculated Beitrag is cleared, while a hand-entered one
            ' stays.
            curBS.DecimalValue = 0
        End If
        m_bRechnet = False
    End Sub

    Private Sub cmbFassungsvermoegen_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFassungsvermoegen.SelectedIndexChanged
        ' A new Fassungsvermögen always recalculates, overwriting a hand-entered Beitrag as well.
        CalcBeiträge(True)
    End Sub

    ''' <summary>Eine begonnene Zeile braucht Tankanlage, Fassungsvermögen und Schutzvorkehrung.</summary>
    Public Function ValidateObjekt() As Boolean
        ' Three empty combos mean the row was never started, which counts as valid.
        If cmbTankanlage.Text = "" And cmbFassungsvermoegen.Text = "" And cmbSchutzvorkehrung.Text = "" Then Return True
        Return PruefeFelder(False, cmbTankanlage, cmbFassungsvermoegen, cmbSchutzvorkehrung)
    End Function

    Public Overrides Sub ResetValues()
        ' The base reset would clear the Wagnisnummer, so it is saved before and restored after.
        Dim sWNR As String = txtWagnisNr.Text
        MyBase.ResetValues()
        txtWagnisNr.Text = sWNR
    End Sub

End Class
