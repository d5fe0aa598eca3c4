''' <summary>
''' Calculates premiums for a business-interruption insurance product on top of the base insurance
''' class. The tariff rate is reduced by an indemnity-period discount. Each tariff-side value has a
''' counterpart scaled by Tariffaktor. Premiums are the rate per thousand of VSU, raised to a floor
''' taken from a staggered minimum and the surcharge percentage. Many getters return 0 while
''' ProduktAktiv is False.
''' </summary>
Public Class clsGewerbeBU
    Inherits clsVersicherung

    Dim m_perZuschlagBU As Decimal

#Region "Eigenschaften"

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gewerbeversicherung Betriebsunterbrechung"
        End Get
    End Property
    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "BU"
        End Get
    End Property

    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            ' BUNachlassHaftzeit acts as a fraction, so a base rate of 2.5 with 0.2 gives 2.0. The
            ' tiny addend lifts values lying exactly on a rounding boundary before rounding to
            ' Genauigkeit places.
            If ProduktAktiv = False Then Return 0 Else Return clsPraemien.Round((MyBase.BSTarif) * (1 - BUNachlassHaftzeit) + 0.000001, Genauigkeit)
        End Get
    End Property
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If ProduktAktiv = False Then Return 0 Else Return clsPraemien.Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property
    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            If BSTarif <> 0 Then
                ' Relative deviation of the scaled rate from the tariff rate, for example 1.1 /
                ' 1.0 - 1 = 0.1. A zero tariff rate returns 0 instead of dividing by zero.
                Return BS / BSTarif - 1
            Else
                Return 0
            End If
        End Get
    End Property
    Public Property BUNachlassHaftzeit() As Decimal
    ''' <summary>
    ''' Stored as a percentage, since the premium getters divide it by 100. It reads 0 while the
    ''' product is inactive, which also sets the minimum-premium floor to zero.
    ''' </summary>
    Public Property BUZuschlagsatz() As Decimal
        Get
            If ProduktAktiv = False Then Return 0 Else Return m_perZuschlagBU
        End Get
        Set(ByVal value As Decimal)
            m_perZuschlagBU = value
        End Set
    End Property

    Public Property PauschaldeklarationBeruecksichtigen As Boolean
    Public Property ErhoehungEntschaedigungsgrenzenTarif As Decimal
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen As Decimal
        Get
            If ProduktAktiv = False Or PauschaldeklarationBeruecksichtigen = False Then Return 0
            ' Rounded to cents and counted only when the flat-declaration flag is set.
            Return clsPraemien.Round(ErhoehungEntschaedigungsgrenzenTarif * Tariffaktor, 2)
        End Get
    End Property
    Public Property StaffelMindestBeitragTarif As Decimal
    Public ReadOnly Property StaffelMindestBeitrag As Decimal
        Get
            Return clsPraemien.Round(StaffelMindestBeitragTarif * Tariffaktor, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If ProduktAktiv = False Then Return 0
            ' For example, VSU 100000 and rate 0.5 give 50.00. With a staggered minimum of 400 and
            ' a surcharge of 20, the floor is 80, so 80.00 is returned. A zero premium stays zero.
            Dim DefaultWert = clsPraemien.Round(VSU * BSTarif / 1000, 2)
            If DefaultWert < StaffelMindestBeitragTarif * (BUZuschlagsatz / 100) And DefaultWert > 0 Then
                Return clsPraemien.Round(StaffelMindestBeitragTarif * (BUZuschlagsatz / 100), 2)
            Else
                Return DefaultWert
            End If
        End Get
    End Property
    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If ProduktAktiv = False Then Return 0
            Dim DefaultWert = clsPraemien.Round(VSU * BS / 1000, 2)
            ' Same floor rule as the tariff version, using the scaled rate and the scaled
            ' staggered minimum.
            If DefaultWert < StaffelMindestBeitrag * (BUZuschlagsatz / 100) And DefaultWert > 0 Then
                Return clsPraemien.Round(StaffelMindestBeitrag * (BUZuschlagsatz / 100), 2)
            Else
                Return DefaultWert
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property GesamtbeitragTarif As Decimal
        Get
            If ProduktAktiv = False Then Return 0
            Return GrundbeitragTarif + If(PauschaldeklarationBeruecksichtigen, ErhoehungEntschaedigungsgrenzenTarif, 0D)
        End Get
    End Property
    Public Overrides ReadOnly Property Gesamtbeitrag As Decimal
        Get
            If ProduktAktiv = False Then Return 0
            Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor As Decimal
    Public Overrides ReadOnly Property NettojahresBeitrag As Decimal
        Get
            ' Only factors above 1 apply, so 0 or 1 leaves the base value unchanged. For example,
            ' 1000 × 1.25 gives 1250.00.
            If VertragsmindestbeitragFaktor > 1 Then
                Return clsPraemien.Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

#End Region

#Region "Initialisierung"

    Public Sub New()

        ' Five decimals are used when rounding the rates in BSTarif and BS.
        Genauigkeit = 5

    End Sub

#End Region

End Class
