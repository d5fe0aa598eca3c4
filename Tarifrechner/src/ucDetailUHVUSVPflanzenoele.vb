''' <summary>
''' Eine Anlage für Pflanzenöle (Wagnis 873100). Der Beitrag folgt aus dem gewählten Fassungsvermögen,
''' dem Tarif sowie Sondernachlass und Risikozuschlag, außer er wurde von Hand eingegeben (ManuellerBS).
''' </summary>
Public Class ucDetailUHVUSVPflanzenoele
    Inherits ucDetailZeile

    Private m_lstStaffeln As New List(Of clsRisiko)
    ''' <summary>
    ''' The tariff settings live in these fields and are written into the selected Staffel object on
    ''' every calculation.
    ''' </summary>
    Private m_eTarif As clsRisiko.TarifEnum = clsRisiko.TarifEnum.kein
    Private m_nSonderNachlassSatz As Decimal
    Private m_nRisikoZuschlagSatz As Decimal

    Public Property ManuellerBS As Boolean
    Public Property Tarif As clsRisiko.TarifEnum
        Get
            Return m_eTarif
        End Get
        Set(ByVal value As clsRisiko.TarifEnum)
            m_eTarif = value
            CalcBS()
        End Set
    End Property
    Public Property SonderNachlassSatz As Decimal
        Get
            Return m_nSonderNachlassSatz
        End Get
        Set(ByVal value As Decimal)
            m_nSonderNachlassSatz = value
            CalcBS()
        End Set
    End Property
    Public Property RisikoZuschlagSatz As Decimal
        Get
            Return m_nRisikoZuschlagSatz
        End Get
        Set(ByVal value As Decimal)
            m_nRisikoZuschlagSatz = value
            CalcBS()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub Init873100()
        m_lstStaffeln = LadeStaffeln("873100", cmbFassungsvermoegen)
    End Sub

    ''' <summary>Beitrag aus der Staffel des gewählten Fassungsvermögens; ein von Hand eingegebener bleibt.</summary>
    Private Sub CalcBS()
        Dim i As Integer = cmbFassungsvermoegen.SelectedIndex
        ' A hand-entered, non-zero Beitrag is never overwritten, not even by choosing another
        ' Fassungsvermögen.
        If ManuellerBS And curBS.DecimalValue <> 0 Then Exit Sub
        ' Covers no selection (index -1) and a list that is empty because Init873100 has not run
        ' yet.
        If i < 0 Or i >= m_lstStaffeln.Count Then
            curBS.DecimalValue = 0
            Exit Sub
        End If
        ' The entry in m_lstStaffeln is changed in place, and its Beitragssatz then reflects this
        ' row's tariff, discount and surcharge.
        With m_lstStaffeln(i)
            .Tarif = m_eTarif
            .SonderNachlassSatz = m_nSonderNachlassSatz
            .RisikoZuschlagSatz = m_nRisikoZuschlagSatz
            .Gewählt = True
            curBS.DecimalValue = .Beitragssatz
        End With
    End Sub

    Private Sub cmbFassungsvermoegen_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFassungsvermoegen.SelectedIndexChanged
        CalcBS()
    End Sub

    ''' <summary>Eine begonnene Zeile braucht das Fassungsvermögen.</summary>
    Public Function ValidateObjekt() As Boolean
        ' A row without any input counts as valid.
        If Not EingabeGemacht Then Return True
        Return PruefeFelder(False, cmbFassungsvermoegen)
    End Function

End Class
