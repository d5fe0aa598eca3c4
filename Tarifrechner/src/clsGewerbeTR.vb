' Works out the base premium for a coverage-tiered product built on clsVersicherung, picking a
' per-mille rate and a minimum premium by the chosen Deckungsumfang. New loads one rate and
' minimum per coverage level from m_Haupttarif; BSTarif and MindestbeitragTarif select from those
' tables, and the two Grundbeitrag properties apply the rate to VSU with the minimum as a floor.
Option Explicit On
Option Strict On


Public Class clsGewerbeTR
    Inherits clsVersicherung

#Region "Properties"
    ''' <summary>
    ''' Indexed by the DeckungsumfangTransport value; New fills slots 0 to 3.
    ''' </summary>
    Private ReadOnly BS_DECKUNG(4) As Decimal
    Private ReadOnly MIN_DECKUNG(4) As Decimal
    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Werkverkehrversicherung"
        End Get
    End Property
    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "WV"
        End Get
    End Property
#End Region

    Public Enum DeckungsumfangTransport
        KomfortdeckungDomizilNachzeit
        KomfortdeckungDomizil
        KomfortdeckungNachtzeit
        Komfortdeckung
    End Enum

    Private m_eDeckungsumfang As DeckungsumfangTransport
    Public Property Deckungsumfang() As DeckungsumfangTransport
        Get
            Return m_eDeckungsumfang
        End Get
        Set(ByVal eDeckungsumfang As DeckungsumfangTransport)
            m_eDeckungsumfang = eDeckungsumfang
        End Set
    End Property

    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            If VSU = 0 Then Return 0
            ' Values cast outside the four enum members, like a zero VSU, yield 0 rather than an
            ' index error.
            If m_eDeckungsumfang >= 0 And m_eDeckungsumfang <= 3 Then
                Return BS_DECKUNG(m_eDeckungsumfang)
            Else
                Return 0
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property MindestbeitragTarif() As Decimal
        Get
            If VSU = 0 Then Return 0
            If m_eDeckungsumfang >= 0 And m_eDeckungsumfang <= 3 Then
                Return MIN_DECKUNG(m_eDeckungsumfang)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Uses the base-class BS and scales the minimum by Tariffaktor, unlike GrundbeitragTarif.
    ''' Example: VSU 50000 at BS 2.4 gives 120.00; a scaled minimum of 150.00 then wins.
    ''' </summary>
    Public Overrides ReadOnly Property Grundbeitrag As Decimal
        Get
            Dim dBeitrag As Decimal = Round(VSU * BS / 1000, 2)
            Dim dMindestbeitrag As Decimal = Round(MindestbeitragTarif * Tariffaktor, 2)

            If dMindestbeitrag > dBeitrag Then
                dBeitrag = dMindestbeitrag
            End If
            Return dBeitrag
        End Get
    End Property

    Public Overrides ReadOnly Property GrundbeitragTarif As Decimal
        Get
            Dim dBeitrag As Decimal = Round(VSU * BSTarif / 1000, 2)
            Dim dMindestbeitrag As Decimal = MindestbeitragTarif

            If dMindestbeitrag > dBeitrag Then
                dBeitrag = dMindestbeitrag
            End If
            Return dBeitrag
        End Get
    End Property

    Public Sub New()
        Dim i As Int16
        For i = 0 To 3
            ' Tariff rows are keyed "1" to "4", so enum value i reads row i + 1; "BS" holds the
            ' rate and "MB" the minimum.
            BS_DECKUNG(i) = m_Haupttarif.ElementValue("Transportversicherung", "Deckung", CStr(i + 1), "BS")
            MIN_DECKUNG(i) = m_Haupttarif.ElementValue("Transportversicherung", "Deckung", CStr(i + 1), "MB")
        Next
        Spartenmindestbeitrag = 150
    End Sub
End Class
