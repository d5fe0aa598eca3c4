''' <summary>
''' Computes the premium of the commercial insurance product from an insured sum VSU and a per-mille
''' rate on two tracks: the tariff track (BSTarif, MindestbeitragTarif) and the actual track, which
''' multiplies by the discount factor 1 − Tarifnachlass. The base contribution VSU·rate/1000 feeds
''' Gesamtbeitrag. NettoPraemie and NettoPraemieTarif then raise it to the product's own minimum or
''' to the line minimum SpartenMBnachDNL. TarifnachlassBetrag and TarifnachlassSatz express the gap
''' between the two tracks. The setters reject negative values through Err.Raise.
''' </summary>
Public Class clsVersicherung
    Inherits clsPraemien
    ''' <summary>
    ''' Number of decimal places for BS only; the contribution amounts always round to 2.
    ''' </summary>
    Property Genauigkeit As Short = 3

#Region "Produkte"
    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gewerbliche Versicherung"
        End Get
    End Property
    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "GV"
        End Get
    End Property
#End Region

#Region "VSU"
    Private m_VSU As Decimal

    Public Overridable Property VSU() As Decimal
        Get
            Return m_VSU
        End Get
        Set(ByVal value As Decimal)
            ' Err.Raise throws, so a negative value is never stored and the previous VSU stays.
            If value < 0 Then Err.Raise(vbObjectError, , MSG_NICHT_NEGATIV) Else m_VSU = value
        End Set
    End Property
#End Region

#Region "Tarifnachlass"
    Private m_Tarifnachlass As Decimal
    Property Tarifnachlass() As Decimal
        Get
            Return m_Tarifnachlass
        End Get
        Set(ByVal value As Decimal)
            ' Accepts −1 to 1 inclusive. A negative value acts as a surcharge: −0.2 gives
            ' Tariffaktor 1.2.
            If value < -1 Or value > 1 Then Err.Raise(vbObjectError, , MSG_PLUSMINUS1) Else m_Tarifnachlass = value
        End Set
    End Property
    Friend ReadOnly Property Tariffaktor() As Decimal
        Get
            Return (1 - Tarifnachlass)
        End Get
    End Property
#End Region

#Region "BS_Tarif & BS"
    Private m_BS_Tarif As Decimal

    Public Overridable ReadOnly Property BSTarif() As Decimal
        Get
            Return m_BS_Tarif
        End Get
    End Property
    Public Sub SetBSTarif(ByVal value As Decimal)
        If value < 0 Then Err.Raise(vbObjectError, , MSG_NICHT_NEGATIV) Else m_BS_Tarif = value
    End Sub
    Public Overridable ReadOnly Property BS() As Decimal
        Get
            ' With BSTarif 1.2345 and Tarifnachlass 0.1, this gives 1.2345·0.9 = 1.11105, rounded
            ' to 1.111.
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property
#End Region

#Region "Mindestbeitrag"
    Private m_Mindestbeitrag_Tarif As Decimal
    Public Overridable ReadOnly Property MindestbeitragTarif() As Decimal
        Get
            Return m_Mindestbeitrag_Tarif
        End Get
    End Property
    Public Sub SetMindestbeitragTarif(ByVal value As Decimal)
        If value < 0 Then Err.Raise(vbObjectError, , MSG_NICHT_NEGATIV) Else m_Mindestbeitrag_Tarif = value
    End Sub
    Private m_MindestbeitragAbsenkbar As Boolean
    Public Property MindestbeitragAbsenkbar() As Boolean
        Get
            Return m_MindestbeitragAbsenkbar
        End Get
        Set(ByVal value As Boolean)
            m_MindestbeitragAbsenkbar = value
        End Set
    End Property
    Public ReadOnly Property Mindestbeitrag() As Decimal
        Get
            ' The discount lowers the minimum only when MindestbeitragAbsenkbar is set. For
            ' example, 200 with Tarifnachlass 0.1 becomes 180.00.
            If MindestbeitragAbsenkbar Then
                Return Round(MindestbeitragTarif * Tariffaktor, 2)
            Else
                Return MindestbeitragTarif
            End If
        End Get
    End Property
#End Region

#Region "Grundbeitrag"
    Public Overridable ReadOnly Property Grundbeitrag() As Decimal
        Get
            ' VSU 1000000 with BS 1.111 gives 1111.00. The same sum with BSTarif 1.2345 gives a
            ' GrundbeitragTarif of 1234.50.
            Return Round((VSU * BS) / 1000, 2)
        End Get
    End Property
    Public Overridable ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            Return Round((VSU * BSTarif) / 1000, 2)
        End Get
    End Property

#End Region

#Region "Gesamtbeitrag"
    ''' <summary>
    ''' Equal to Grundbeitrag here. Derived classes can replace it, and the minimum checks and
    ''' NettoPraemie read through it.
    ''' </summary>
    Public Overridable ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            Return Grundbeitrag
        End Get
    End Property
    Public Overridable ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            Return GrundbeitragTarif
        End Get
    End Property
#End Region

#Region "NettoPraemie"
    Public ReadOnly Property MindestbeitragAngewendet() As Boolean
        Get
            ' The minimum applies only when it is set and the contribution is positive but below
            ' it. A contribution of 0 stays 0.
            If Mindestbeitrag <> 0 And Gesamtbeitrag < Mindestbeitrag And Gesamtbeitrag > 0 Then
                Return (True)
            Else
                Return (False)
            End If
        End Get
    End Property
    '#TFS Bug #920 Korrektur des Berechnungsergebnisses, bei Berechnungen mit Beitrag = 0 bzw. nahe 0.
    '               Sonderfall wenn Beitrag = 0 muss auch Mindestbeitrag und SpartenMBnachDNL beachtet werden.
    Public Overrides ReadOnly Property NettoPraemie() As Decimal
        Get
            ' A nonzero m_NettoPraemie takes precedence, and only SpartenMBnachDNL can raise it:
            ' 80 with a line minimum of 100 returns 100.
            If m_NettoPraemie <> 0 Then  'Bis 2.5.2 wenn 0 Then Mindestbeitrag abfragen
                If m_NettoPraemie < SpartenMBnachDNL And SpartenMBnachDNL > 0 Then  'MB der Sparte > 0
                    Return (SpartenMBnachDNL)
                Else
                    Return (m_NettoPraemie)
                End If
            Else    'NettoPraemie = 0 dann Standardberechnung Mindestbeitrag, bzw. Mindestbeitrag der Sparte prüfen.
                ' The own minimum is returned as it is, without the comparison against
                ' SpartenMBnachDNL that NettoPraemieTarif makes.
                If MindestbeitragAngewendet Then
                    Return (Mindestbeitrag) 'Übersteuerter Mindestbeitrag
                Else
                    ' Gesamtbeitrag 50 with a line minimum of 120 returns 120. A Gesamtbeitrag of
                    ' 0 is never raised.
                    If Gesamtbeitrag < SpartenMBnachDNL And SpartenMBnachDNL > 0 And Gesamtbeitrag > 0 Then  'MB der Sparte > 0
                        Return (SpartenMBnachDNL)
                    Else
                        Return (Gesamtbeitrag)
                    End If
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same choice as NettoPraemie, but without the line minimum, so that the later discounts are
    ''' subtracted from the premium before that lift.
    ''' </summary>
    Private ReadOnly Property NettoPraemieVorSpartenmindestbeitrag() As Decimal
        Get
            If m_NettoPraemie <> 0 Then
                Return (m_NettoPraemie)
            ElseIf MindestbeitragAngewendet Then
                Return (Mindestbeitrag)
            Else
                Return (Gesamtbeitrag)
            End If
        End Get
    End Property
    Public ReadOnly Property BeitragVorSpartenmindestbeitrag() As Decimal
        Get
            ' An inactive or non-tariffable product contributes 0. Otherwise the four discount
            ' amounts are subtracted in turn.
            If ProduktAktiv And ProduktTarifierbar Then
                Return (NettoPraemieVorSpartenmindestbeitrag - BuendelnachlassBetrag - _
                        ExistenzgruendernachlassBetrag - DauernachlassBetrag - SondernachlassBetrag)
            Else
                Return (0)
            End If
        End Get
    End Property
#End Region

#Region "NettoPraemie_Tarif"
    Public ReadOnly Property MindestbeitragAngewendetTarif() As Boolean
        Get
            If MindestbeitragTarif <> 0 And GesamtbeitragTarif < MindestbeitragTarif And GesamtbeitragTarif > 0 Then
                Return (True)
            Else
                Return (False)
            End If
        End Get
    End Property
    Public Overridable ReadOnly Property NettoPraemieTarif() As Decimal
        Get
            ' On the tariff track, the line minimum can also replace an applied own minimum:
            ' MindestbeitragTarif 100 with SpartenMBnachDNL 150 returns 150.
            If MindestbeitragAngewendetTarif Then
                If MindestbeitragTarif < SpartenMBnachDNL And SpartenMBnachDNL > 0 Then
                    Return (SpartenMBnachDNL)
                Else
                    Return (MindestbeitragTarif)
                End If
            Else
                If GesamtbeitragTarif < SpartenMBnachDNL And SpartenMBnachDNL > 0 And GesamtbeitragTarif > 0 Then  'MB der Sparte > 0
                    Return (SpartenMBnachDNL)
                Else
                    Return (GesamtbeitragTarif)
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property TarifnachlassBetrag() As Decimal
        Get
            ' With the figures above, 1234.50 − 1111.00 = 123.50. The value is negative when
            ' Tarifnachlass is a surcharge.
            Return (NettoPraemieTarif - NettoPraemie)
        End Get
    End Property
    Public ReadOnly Property TarifnachlassSatz() As Decimal
        Get
            ' Avoids dividing by zero. In the example, 123.50 / 1234.50 gives about 0.1, matching
            ' the discount.
            If NettoPraemieTarif = 0 Then
                Return (0)
            Else
                Return (TarifnachlassBetrag / NettoPraemieTarif)
            End If

        End Get
    End Property

#End Region
End Class
