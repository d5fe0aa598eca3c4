''' <summary>
''' Computes the premium of one insurable risk from per-tariff base rates and minimum premiums.
''' Tariff values come back from the indexed properties with any seasonal reduction already applied.
''' CalcBeitragsabsenkung then applies the deductible discount, the special discount and the risk
''' surcharge, in that order. Beitragssatz and Mindestbeitrag return a stored override if there is
''' one, otherwise the tariff-derived value. Beitrag multiplies the rounded-up scaled quantity by
''' that rate and uses the minimum premium instead when the minimum is higher.
''' </summary>
Public Class clsRisiko
    Private Const NL_SAISONBETRIEB As Double = 0.4      'Maximal mögl. Nachlass für Saisonbetrieb - kann in den Unternehmereinstellungen verändert werden

    Public Property SonderNachlassSatz() As Decimal
    Public Property RisikoZuschlagSatz() As Decimal
    Public Property SelbstbehaltNachlassSatz() As Decimal

    Public Property IstSaisonbetrieb() As Boolean
    Public ReadOnly Property SaisonnachlassSatz() As Decimal
        Get
            If IstSaisonbetrieb Then
                Return NL_SAISONBETRIEB
            Else
                Return 0
            End If
        End Get
    End Property

    'Tatsächliche Beitragsabsenkung
    Private ReadOnly Property Beitragsabsenkung() As Decimal
        Get
            Return (1 - SonderNachlassSatz) * (1 - SelbstbehaltNachlassSatz) * (1 + RisikoZuschlagSatz)
        End Get
    End Property

    ''' <summary>
    ''' Rounds to iStellen after each factor rather than once at the end. Example with yBetrag
    ''' 10.00, deductible 0.1, special 0.05, surcharge 0.2 and 2 places: 9.00, then 8.55, then
    ''' 10.26.
    ''' </summary>
    Private Function CalcBeitragsabsenkung(ByVal yBetrag As Decimal, ByVal iStellen As Short) As Decimal
        CalcBeitragsabsenkung = yBetrag
        CalcBeitragsabsenkung = Math.Round(CalcBeitragsabsenkung * (1 - SelbstbehaltNachlassSatz), iStellen)
        CalcBeitragsabsenkung = Math.Round(CalcBeitragsabsenkung * (1 - SonderNachlassSatz), iStellen)
        CalcBeitragsabsenkung = Math.Round(CalcBeitragsabsenkung * (1 + RisikoZuschlagSatz), iStellen)
    End Function

    Public Enum TarifEnum
        kein = -1
        P2SV1 = 0
        PSV2 = 1
        PSV3 = 2
        PSV5 = 3
    End Enum

    Public Property Tarif() As TarifEnum = TarifEnum.kein

    Private m_yBeitragssatzTarif As Decimal() = New Decimal(4) {} ''dimension muß auf anzahl tarife angepaßt sein

    ''' <summary>
    ''' This is the default property, so an instance can be indexed directly by tariff. The setter
    ''' stores the raw rate and the seasonal factor 0.6 is applied on every read, so it never
    ''' compounds; for example, 1.25 reads back as 0.75. For kein the getter returns 0 and the
    ''' setter does nothing.
    ''' </summary>
    Default Public Property BeitragssatzTarif(ByVal eTarif As TarifEnum) As Object
        Get
            If eTarif = TarifEnum.kein Then Return 0

            If IstSaisonbetrieb Then
                Return Math.Round(CDbl(m_yBeitragssatzTarif(eTarif)) * (1 - NL_SAISONBETRIEB), 2)
            Else
                Return m_yBeitragssatzTarif(eTarif)
            End If
        End Get
        Set(ByVal value As Object)
            If eTarif <> TarifEnum.kein Then m_yBeitragssatzTarif(eTarif) = value
        End Set
    End Property

    Private m_yMindestbeitragTarif As Decimal() = New Decimal(4) {} ''dimension muß auf anzahl tarife angepaßt sein

    ''' <summary>
    ''' Same seasonal handling as BeitragssatzTarif, applied on read only. The assigned Object is
    ''' converted to Decimal when it is stored.
    ''' </summary>
    Public Property MindestbeitragTarif(ByVal eTarif As TarifEnum) As Object
        Get
            If eTarif = TarifEnum.kein Then Return 0

            If IstSaisonbetrieb Then
                Return Math.Round(CDbl(m_yMindestbeitragTarif(eTarif)) * (1 - NL_SAISONBETRIEB), 2)
            Else
                Return m_yMindestbeitragTarif(eTarif)
            End If
        End Get
        Set(ByVal value As Object)
            If eTarif <> TarifEnum.kein Then m_yMindestbeitragTarif(eTarif) = value
        End Set
    End Property

    Public Property Dezimalstellen() As Short = 2
    Public Property Skalierungsfaktor() As Decimal = 1

    Public Property Wählbar() As Boolean = True
    Public Property Gewählt() As Boolean = False

    Public Property ZeigeBeitragssatzAuchWennNichtGewählt() As Boolean = False

    Public Property Menge() As Decimal

    Private m_yBeitragssatz As Decimal

    Private m_yMindestbeitrag As Decimal

    Public Property Beitragssatz() As Decimal
        Get

            ' VB Or and And evaluate both operands. The display flag shows the rate even for an
            ' unselected risk, while Mindestbeitrag and Beitrag ignore it.
            If ZeigeBeitragssatzAuchWennNichtGewählt Or (Wählbar And Gewählt) Then

                ' A stored 0 means no override, so an override of exactly 0 is not possible and
                ' the tariff-derived rate is returned instead.
                If m_yBeitragssatz = 0 Then
                    If Skalierungsfaktor = 1 And Dezimalstellen = 2 Then
                        Return CalcBeitragsabsenkung(BeitragssatzTarif(Tarif), 2)
                    Else
                        Return CalcBeitragsabsenkung(BeitragssatzTarif(Tarif), Dezimalstellen)
                    End If
                Else
                    Return m_yBeitragssatz
                End If

            Else

                Return 0

            End If

        End Get

        Set(ByVal value As Decimal)
            ' A value equal to the current tariff-derived rate is not stored and clears any
            ' override, so the rate keeps following the tariff.
            If Not value = CalcBeitragsabsenkung(BeitragssatzTarif(Tarif), Dezimalstellen) Then
                m_yBeitragssatz = value
            Else
                m_yBeitragssatz = 0
            End If
        End Set
    End Property

    Public Property Mindestbeitrag() As Decimal
        Get
            If Wählbar And Gewählt Then
                ' As with the rate, 0 means no override. The derived minimum is always rounded to
                ' 2 places, whatever Dezimalstellen is.
                If m_yMindestbeitrag = 0 Then
                    Return CalcBeitragsabsenkung(MindestbeitragTarif(Tarif), 2)
                Else
                    Return m_yMindestbeitrag
                End If
            Else
                Return 0
            End If
        End Get

        Set(ByVal value As Decimal)
            m_yMindestbeitrag = value
        End Set
    End Property

    Public ReadOnly Property GibtTarifMB() As Boolean
        Get
            Return MindestbeitragTarif(Tarif) <> 0
            'Wohnung hat keinen Mindestbeitrag, außer auf Objektebene
        End Get
    End Property

    Public ReadOnly Property GibtTarifBS() As Boolean
        Get
            Return BeitragssatzTarif(Tarif) <> 0
            'Wohnung hat keinen Mindestbeitrag, außer auf Objektebene
        End Get
    End Property

    ''' <summary>
    ''' Example: Menge 250 with Skalierungsfaktor 0.01 gives 2.5, rounded up to 3, and at a rate of
    ''' 10.26 that is 30.78. When the risk is not selected the getter ends without a Return, so it
    ''' yields the Decimal default 0.
    ''' </summary>
    Public ReadOnly Property Beitrag() As Decimal
        Get
            If Wählbar And Gewählt Then
                If IstMindestbeitrag Then
                    Return Mindestbeitrag
                Else
                    Return Math.Round(Math.Ceiling(Menge * Skalierungsfaktor) * Beitragssatz, Dezimalstellen)
                End If
            Else
                'Risiko ist nicht gewählt, kein Beitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' Repeats the Beitrag formula for the comparison: a minimum of 50 beats 30.78. A zero Menge or
    ''' a zero minimum gives False, so an empty quantity produces a premium of 0, not the minimum.
    ''' </summary>
    Public ReadOnly Property IstMindestbeitrag() As Boolean
        Get
            If Menge <> 0 And (Mindestbeitrag <> 0 And Mindestbeitrag > Math.Round(Math.Ceiling(Menge * Skalierungsfaktor) * Beitragssatz, Dezimalstellen)) Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

End Class
