' Computes a product line's yearly and per-instalment premium from a stored net premium. The
' amount set through SetNettoPramie passes through discounts in a fixed order:
' BuendelnachlassBetrag, ExistenzgruendernachlassBetrag, DauernachlassBetrag, then
' SondernachlassBetrag. Each discount is taken from the remainder left by the earlier ones, while
' Spartenmindestbeitrag limits discounts and raises low results. Discount rates come from
' m_Haupttarif and count only while ProduktAktiv is set, and NettoPraemie also needs
' ProduktTarifierbar. Tax is added to the annual amount and, separately, to the instalment, which
' is the annual net adjusted by the payment-frequency rate and divided by the number of
' instalments. Every amount is recomputed on each property read.
Imports System.Math

Public Class clsPraemien

    Public Enum enumZahlweise
        jährlich = 1
        halbjährlich = 2
        quartalsweise = 4
        monatlich = 12
    End Enum

#Region "Member Variables"
    Friend Const MSG_NICHT_NEGATIV As String = "Negative Eingaben sind nicht zulässig!"
    Friend Const MSG_PLUSMINUS1 As String = "Eingaben sind nur im Bereich +/-100% zulässig!"

    'Member Variables
    Public Property Spartenmindestbeitrag() As Decimal
    ''' <summary>
    ''' The line minimum reduced by the long-term discount rate. For example, a minimum of 200 at
    ''' 0.1 gives 180. This matches the result NettojahresBeitrag returns when the minimum was
    ''' applied.
    ''' </summary>
    Public ReadOnly Property SpartenMBnachDNL() As Decimal
        Get
            If Dauernachlass Then
                Return Round((1 - DauernachlassSatz) * Spartenmindestbeitrag, 2)
            Else
                Return Spartenmindestbeitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' Each instance owns its own clsTarif, which supplies the tax, discount and instalment rates
    ''' read below.
    ''' </summary>
    Friend m_Haupttarif As New clsTarif
    Friend m_NettoPraemie As Decimal
    Friend m_SondernachlassSatz As Decimal
    Private m_Dauernachlass As Boolean
    Private m_Existenzgruendernachlass As Boolean
    Private m_Buendelnachlass As Boolean
    Private m_Zahlweise As enumZahlweise
    Private m_Ratenzuschlag As Boolean
    Private m_ProduktAktiv As Boolean
    ''' <summary>
    ''' ProduktTarifierbar starts True, while ProduktAktiv starts False. A new instance therefore
    ''' reports zero premiums until ProduktAktiv is set.
    ''' </summary>
    Private m_ProduktTarifierbar As Boolean = True
    Public Property VertragsmindestbeitragAngewendet() As Boolean
    Public Property Zahlungsbonus() As Boolean
    ''' <summary>
    ''' New instances start with annual payment, no bonus and no instalment surcharge.
    ''' </summary>
    Public Sub New()
        Zahlungsbonus = False
        Ratenzuschlag = False
        Zahlweise = enumZahlweise.jährlich
    End Sub
#End Region


#Region "Aktive /nicht aktive Produkte"
    Public Property ProduktAktiv() As Boolean
        Get
            Return m_ProduktAktiv
        End Get
        Set(ByVal value As Boolean)
            m_ProduktAktiv = value
        End Set
    End Property


    Public Property ProduktTarifierbar() As Boolean
        Get
            Return m_ProduktTarifierbar
        End Get
        Set(ByVal value As Boolean)
            m_ProduktTarifierbar = value
        End Set
    End Property
#End Region


    Public Overridable ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_Haupttarif.VersicherungssteuerSatz
        End Get
    End Property


#Region "Nachlässe"
    ''' <summary>
    ''' The discount rates return 0 unless both the flag and ProduktAktiv are set. Clearing
    ''' ProduktAktiv therefore zeroes every rate without touching the flags.
    ''' </summary>
    Public ReadOnly Property DauernachlassSatz() As Decimal
        Get
            If Dauernachlass And ProduktAktiv Then
                Return m_Haupttarif.DauernachlassSatz
            Else
                Return 0.0
            End If
        End Get
    End Property

    Public ReadOnly Property BuendelnachlassSatz() As Decimal
        Get
            If Buendelnachlass And ProduktAktiv Then
                Return m_Haupttarif.BuendelnachlassSatz
            Else
                Return 0.0
            End If
        End Get
    End Property

    Public ReadOnly Property ExistenzgruendernachlassSatz() As Decimal
        Get
            If Existenzgruendernachlass And ProduktAktiv Then
                Return m_Haupttarif.ExistenzgruendernachlassSatz
            Else
                Return 0.0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Values above 1 raise an error with MSG_PLUSMINUS1, and other values are stored. A negative
    ''' rate turns SondernachlassBetrag into a surcharge.
    ''' </summary>
    Public Property SondernachlassSatz() As Decimal
        Get
            Return m_SondernachlassSatz
        End Get
        Set(ByVal value As Decimal)
            If value > 1 Then
                Err.Raise(vbObjectError, , MSG_PLUSMINUS1)
            Else
                m_SondernachlassSatz = value
            End If
        End Set
    End Property

    Public Property Dauernachlass() As Boolean
        Get
            Return m_Dauernachlass
        End Get
        Set(ByVal value As Boolean)
            m_Dauernachlass = value
        End Set
    End Property

    Public Property Existenzgruendernachlass() As Boolean
        Get
            Return m_Existenzgruendernachlass
        End Get
        Set(ByVal value As Boolean)
            m_Existenzgruendernachlass = value
        End Set
    End Property

    Public Property Buendelnachlass() As Boolean
        Get
            Return m_Buendelnachlass
        End Get
        Set(ByVal value As Boolean)
            m_Buendelnachlass = value
        End Set
    End Property

    ''' <summary>
    ''' Any nonzero rate, including a negative one, counts as an active special discount.
    ''' </summary>
    Public ReadOnly Property Sondernachlass() As Boolean
        Get
            Return m_SondernachlassSatz <> 0
        End Get
    End Property

#End Region

#Region "Prämie"

    ''' <summary>
    ''' Negative input raises MSG_NICHT_NEGATIV, and the stored value stays unchanged.
    ''' </summary>
    Friend Sub SetNettoPramie(ByVal value As Decimal)
        If value < 0 Then
            Err.Raise(vbObjectError, , MSG_NICHT_NEGATIV)
        Else
            m_NettoPraemie = value
        End If
    End Sub

    ''' <summary>
    ''' All downstream amounts derive from this value, so an inactive or non-tarifierbar product
    ''' yields zero for them.
    ''' </summary>
    Public Overridable ReadOnly Property NettoPraemie() As Decimal
        Get
            If ProduktAktiv And ProduktTarifierbar Then
                Return m_NettoPraemie
            Else
                Return 0.0
            End If
        End Get
    End Property
#End Region


#Region "Beitrag"

    Public Overridable ReadOnly Property BuendelnachlassBetrag() As Decimal
        Get
            If Buendelnachlass Then
                ' The discount is capped only when it is itself below a positive minimum. For
                ' example, with net 1000, rate 0.1 and minimum 950, the discount is 100; since 950
                ' is not above 1000, Min(50, 100) gives 50, and the remainder stays at 950. With a
                ' minimum of 1200 the result is 0.
                If Round(NettoPraemie * BuendelnachlassSatz, 2) < Spartenmindestbeitrag And Spartenmindestbeitrag > 0 Then
                    If Spartenmindestbeitrag > NettoPraemie Then
                        Return 0.0
                    Else
                        Return Min(NettoPraemie - Spartenmindestbeitrag, Round(NettoPraemie * BuendelnachlassSatz, 2))
                    End If
                Else
                    Return Round(NettoPraemie * BuendelnachlassSatz, 2)
                End If
            Else
                Return 0.0
            End If
        End Get
    End Property

    Public Overridable ReadOnly Property ExistenzgruendernachlassBetrag() As Decimal
        Get
            If Existenzgruendernachlass Then
                ' Same capping as the bundle discount, applied to the remainder after the bundle
                ' discount. For example, with net 1000, bundle 50, rate 0.1 and minimum 950, the
                ' base is 950 and the discount is 95; Min(1000-950-50, 95) gives 0.
                If Round((NettoPraemie - BuendelnachlassBetrag) * ExistenzgruendernachlassSatz, 2) < Spartenmindestbeitrag And Spartenmindestbeitrag > 0 Then
                    If Spartenmindestbeitrag > NettoPraemie - BuendelnachlassBetrag Then
                        Return 0.0
                    Else
                        Return Min(NettoPraemie - Spartenmindestbeitrag - BuendelnachlassBetrag, (Round((NettoPraemie - BuendelnachlassBetrag) * ExistenzgruendernachlassSatz, 2)))
                    End If
                Else
                    Return Round((NettoPraemie - BuendelnachlassBetrag) * ExistenzgruendernachlassSatz, 2)
                End If
            Else
                Return 0.0
            End If
        End Get
    End Property

    Public Overridable ReadOnly Property DauernachlassBetrag() As Decimal
        Get
            If Dauernachlass Then
                ' If the remainder after bundle and start-up discounts is above zero but below the
                ' line minimum, the discount is taken from the minimum instead. For example, minimum
                ' 200 at 10 % gives 20, matching SpartenMBnachDNL.
                Dim nRest As Decimal = Round(NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag, 2)
                If nRest < Spartenmindestbeitrag And Spartenmindestbeitrag > 0 And nRest > 0 Then
                    Return Round(Spartenmindestbeitrag * DauernachlassSatz, 2)
                Else
                    Return Round((NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag) * DauernachlassSatz, 2)
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' On a tie, x is returned. A private version is used because Math.Min would be hidden by name.
    ''' </summary>
    Private Function Min(ByVal x As Decimal, ByVal y As Decimal) As Decimal
        If x <= y Then
            Return x
        Else
            Return y
        End If
    End Function

    Public ReadOnly Property SondernachlassBetrag() As Decimal
        Get
            If Sondernachlass Then
                ' The special discount works on the remainder after the other three discounts,
                ' including the long-term one.
                Return Round((NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag - DauernachlassBetrag) * SondernachlassSatz, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public Overridable ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            Dim netto As Decimal
            If ProduktAktiv And ProduktTarifierbar Then
                ' The long-term discount is left out here so the minimum is checked first. For
                ' example, with net 150 after discounts, a minimum of 200 and a long-term rate of
                ' 0.1, the net is raised to 200, the discount is 20, and the result is 180.
                netto = NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag - SondernachlassBetrag
                ' A remainder of zero or less is not raised to the minimum, so a fully discounted
                ' or inactive product stays at zero.
                If Spartenmindestbeitrag > 0 And netto > 0 And netto < Spartenmindestbeitrag Then
                    netto = Spartenmindestbeitrag
                End If
                Return netto - DauernachlassBetrag
            Else
                Return 0.0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Repeats NettojahresBeitrag's test, so it is True exactly when that property raised the net
    ''' to Spartenmindestbeitrag.
    ''' </summary>
    Public ReadOnly Property SpartenmindestbeitragAngewendet() As Boolean
        Get
            Dim netto As Decimal
            If ProduktAktiv And ProduktTarifierbar Then
                netto = NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag - SondernachlassBetrag
                If Spartenmindestbeitrag > 0 And netto > 0 And netto < Spartenmindestbeitrag Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Get
    End Property

    Public Overridable ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            Return Round(NettojahresBeitrag * VersicherungssteuerSatz, 2)
        End Get
    End Property

    Public Overridable ReadOnly Property BruttojahresBeitrag() As Decimal
        Get
            Return NettojahresBeitrag + VersicherungssteuerBetrag
        End Get
    End Property

#End Region

#Region "Zahlweise"
    Public Property Zahlweise() As enumZahlweise
        Get
            Return m_Zahlweise
        End Get
        Set(ByVal value As enumZahlweise)
            m_Zahlweise = value
        End Set
    End Property

    Public Property Ratenzuschlag() As Boolean
        Get
            Return m_Ratenzuschlag
        End Get
        Set(ByVal value As Boolean)
            m_Ratenzuschlag = value
        End Set
    End Property

    Friend ReadOnly Property RatenzuschlagsatzMTL() As Decimal
        Get
            Return m_Haupttarif.RatenzuschlagsatzMTL
        End Get

    End Property

    Friend ReadOnly Property RatenzuschlagsatzQWS() As Decimal
        Get
            Return m_Haupttarif.RatenzuschlagsatzQWS
        End Get
    End Property

    Friend ReadOnly Property RatenzuschlagsatzHBJ() As Decimal
        Get
            Return m_Haupttarif.RatenzuschlagsatzHBJ
        End Get
    End Property

    Friend ReadOnly Property RatenzuschlagsatzJHRL() As Decimal
        Get
            Return m_Haupttarif.RatenzuschlagsatzJHRL
        End Get
    End Property

    ''' <summary>
    ''' The payment bonus takes precedence over the instalment surcharge when both are set. With the
    ''' bonus, annual payment gets -5 %, half-yearly -2 %, and the other frequencies 0.
    ''' </summary>
    Public ReadOnly Property ZahlweiseZuschlagSatz() As Decimal
        Get
            If Zahlungsbonus Then
                Select Case (Zahlweise)
                    Case enumZahlweise.jährlich
                        Return -0.05D
                    Case enumZahlweise.halbjährlich
                        Return -0.02D
                    Case enumZahlweise.quartalsweise
                        Return 0.0
                    Case enumZahlweise.monatlich
                        Return 0.0
                    Case Else
                        Return 0
                End Select
            ElseIf Ratenzuschlag Then
                Select Case (Zahlweise)
                    Case enumZahlweise.jährlich
                        Return RatenzuschlagsatzJHRL
                    Case enumZahlweise.halbjährlich
                        Return RatenzuschlagsatzHBJ
                    Case enumZahlweise.quartalsweise
                        Return RatenzuschlagsatzQWS
                    Case enumZahlweise.monatlich
                        Return RatenzuschlagsatzMTL
                    Case Else
                        Return 0.0
                End Select
            Else
                Return 0.0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Case Else returns 1, so Nettozahlbeitrag never divides by zero for an undefined enum value.
    ''' </summary>
    Public ReadOnly Property ZahlweiseIntervall() As Short
        Get
            Select Case (Zahlweise)
                Case enumZahlweise.jährlich
                    Return 1
                Case enumZahlweise.halbjährlich
                    Return 2
                Case enumZahlweise.quartalsweise
                    Return 4
                Case enumZahlweise.monatlich
                    Return 12
                Case Else
                    Return 1
            End Select
        End Get
    End Property
    Public ReadOnly Property ZahlweiseIntervallText() As String
        Get
            Select Case (Zahlweise)
                Case enumZahlweise.jährlich
                    Return "jährlich"
                Case enumZahlweise.halbjährlich
                    Return "halbjährlich"
                Case enumZahlweise.quartalsweise
                    Return "quartalsweise"
                Case enumZahlweise.monatlich
                    Return "monatlich"
                Case Else
                    Return "unbekannt"
            End Select
        End Get
    End Property

    Public Overridable ReadOnly Property Nettozahlbeitrag() As Decimal
        Get
            ' The annual amount is adjusted and rounded first, then divided and rounded again. For
            ' example, an annual net of 1000 paid half-yearly with the bonus gives 980.00 / 2 =
            ' 490.00.
            Return Round(Round(NettojahresBeitrag * (1 + ZahlweiseZuschlagSatz), 2) / ZahlweiseIntervall, 2)
        End Get
    End Property

    Public ReadOnly Property Versicherungssteuerzahlbeitrag() As Decimal
        Get
            ' Tax is rounded per instalment, so the instalments can differ from
            ' VersicherungssteuerBetrag. For example, an annual net of 100 paid monthly gives 8.33
            ' per instalment; at a rate of 0.19 that is 1.58 tax, or 18.96 a year against 19.00.
            Return Round(Nettozahlbeitrag * VersicherungssteuerSatz, 2)
        End Get
    End Property

    Public ReadOnly Property Bruttozahlbeitrag() As Decimal
        Get
            Return Nettozahlbeitrag + Versicherungssteuerzahlbeitrag
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The rounding is away from zero, so 0.125 becomes 0.13 rather than the default 0.12. The call
    ''' is fully qualified because an unqualified Round inside this class would resolve to this
    ''' method itself.
    ''' </summary>
    Friend Shared Function Round(ByVal dValue As Decimal, Optional ByVal iPrecession As Integer = 2) As Decimal
        Return System.Math.Round(dValue, iPrecession, MidpointRounding.AwayFromZero)
    End Function

End Class
