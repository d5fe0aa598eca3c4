' Prices one insurance line: from insured sums, the tariff rate per thousand, surcharges,
' discounts and add-on covers it works out a basic and a total premium, and adds a
' minimum-contract scaling on top of the inherited net annual premium. The constructor reads the
' deductible discounts, zone rates and surcharge rates through ReadNode and fixes the fraction
' discounts and the two static inclusion rates. Each amount exists twice: a "Tarif" variant built
' from the plain tariff rate, and a variant that also applies Tariffaktor and the individual,
' surcharge and discount settings. VSU feeds every premium, and BSTarif feeds every rate. Most
' getters return 0 when ProduktAktiv is false.
Imports VB = Microsoft.VisualBasic

Public Class clsGewerbeST
    Inherits clsVersicherung

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gewerbeversicherung Risiko Sturm/Hagel"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "ST"
        End Get
    End Property

    ''' <summary>
    ''' Surcharge rates read once in the constructor and passed on unchanged by BUZuschlagsatz and
    ''' BUZuschlagsatzElem.
    ''' </summary>
    Private ReadOnly m_perZuschlagBU, m_perZuschlagElemBU As Decimal

    Public Property ZoneST() As Short = 0

    ''' <summary>
    ''' Calls MyBase.New before the ReadNode lookups and the array fills, so those steps run on an
    ''' initialised base. The fields it sets are ReadOnly and can only be assigned here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        m_perZuschlagBU = MyDec(ReadNode("/Haupttarif/BU/Zuschlag_ST"))
        m_perZuschlagElemBU = MyDec(ReadNode("/Haupttarif/BU/Zuschlag_ELEM"))

        ' Fraction discounts in percent, indexed by the cases of BruchteilRabattSatz; index 0
        ' means no discount. ReadOnly covers only the array reference, so the elements can still
        ' be filled here.
        BRUCHTEILRABATTE(0) = 0.0
        BRUCHTEILRABATTE(1) = 10
        BRUCHTEILRABATTE(2) = 12
        BRUCHTEILRABATTE(3) = 15
        BRUCHTEILRABATTE(4) = 17
        BRUCHTEILRABATTE(5) = 20
        BRUCHTEILRABATTE(6) = 30

        m_bsEinschluss1 = 0.18
        m_bsEinschluss2 = 2.77

        SELBSTBEHALTRABATTE(0) = 0.0
        ' The configuration holds each deductible discount as a fraction; multiplying by 100
        ' stores a percentage, which BSSelbstbehaltRabattTarif divides by 100 again.
        SELBSTBEHALTRABATTE(1) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='500']/ST")) * 100
        SELBSTBEHALTRABATTE(2) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='1000']/ST")) * 100
        SELBSTBEHALTRABATTE(3) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='2500']/ST")) * 100

        ' One rate per zone for the further elemental cover, selected in BSElementarTarif.
        m_bsElementar1 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden/BS_ST[@Zone='1']"))
        m_bsElementar2 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden/BS_ST[@Zone='2']"))
        m_bsElementar3 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden/BS_ST[@Zone='3']"))

        ' Genauigkeit is the number of decimal places used when rounding rates; premium amounts
        ' are rounded to 2 places.
        Genauigkeit = 5
        Spartenmindestbeitrag = 25.0
    End Sub

#Region "Versicherungssumme"
    '''<summary>
    ''' Betriebseinrichtung einschließlich Vorräte und Nebenräumen
    '''</summary>
    Public Property VSU_Betriebseinrichtung() As Decimal

    '''<summary>
    ''' Vorräte für 3 Monate
    '''</summary>
    Public Property VSU_Vorraete() As Decimal

    Public Property VSU_Vorsorge() As Decimal

    Public Property VSU_InEinerPosition() As Decimal

    '''<summary>
    ''' Stichtagsversicherung?
    '''</summary>
    Public Property Stichtagsversicherung() As Boolean

    Public Property SummarischeVersicherung() As Boolean

    '''<summary>
    ''' Betriebsart Nummer
    '''</summary>
    Public Property BANR() As String

    ''' <summary>
    ''' Ergibt die Summe der Einzelwerte multipliziert mit dem Stichtagsfaktor, auf ganze Euro gerundet
    ''' </summary>
    Public Overrides Property VSU() As Decimal
        Get
            ' Reading VSU has a side effect: it sets SummarischeVersicherung. A single combined
            ' sum overrides the itemised sums. Without it, only a non-reference-date policy sets
            ' the flag to True; a reference-date policy leaves it as it was.
            If VSU_InEinerPosition <> 0 Then
                SummarischeVersicherung = Not Stichtagsversicherung
                Return VSU_InEinerPosition
            Else
                If Not Stichtagsversicherung Then
                    SummarischeVersicherung = True
                End If
                If Stichtagsversicherung Then
                    ' On a reference-date policy only half of the stock counts, for example 100000
                    ' + Round(0.5 * 30000, 0) + 5000 = 120000.
                    Return VSU_Betriebseinrichtung + Round(0.5 * VSU_Vorraete, 0) + VSU_Vorsorge
                Else
                    Return VSU_Betriebseinrichtung + VSU_Vorraete + VSU_Vorsorge
                End If
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' The total is derived from its parts only, so assigning it raises error vbObjectError
            ' + 3.
            Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

    Public Property HatAnfrage() As Boolean
#End Region

#Region "Beitragssatz"
    ''' <summary>
    ''' Ermitteln der Beitragssätze nach Betriebsart oder individuell vorgegeben
    ''' </summary>
    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            ' The checks run in order, and fixing the rate by business type wins over a request.
            ' An existing request or a missing base rate switches to BSindividuell. Otherwise the
            ' base rate is used.
            If Not ProduktAktiv Then Return 0
            ' In VB an unset String compares equal to "", so a missing BANR skips the
            ' business-type lookup.
            If BANR <> "" And Not HatAnfrage And Not BeitragssatzDurchBetriebsartFixiert Then
                gTarifwerk.Load_InhST(BANR)
                ' Load_InhST must run before BS_InhST, which picks the rate for the current VSU
                ' from the loaded business type.
                Return gTarifwerk.BS_InhST(VSU)
            ElseIf BeitragssatzDurchBetriebsartFixiert Then
                Return MyBase.BSTarif
            ElseIf MyBase.BSTarif = 0.0 Or HatAnfrage Then
                Return BSindividuell
            Else
                Return MyBase.BSTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' Wenn True, wird nur manuell über SetBaseBS (Anfrage/Info-Screen) bzw. MyBase.BSTarif (Neue Anlage) ein BS gesetzt,
    ''' ansonsten wird der BS aus BSTarif ermittelt.
    ''' </summary>
    Public Property BeitragssatzDurchBetriebsartFixiert() As Boolean

    ''' <summary>
    ''' Stores a manual base rate, used when BeitragssatzDurchBetriebsartFixiert makes BSTarif
    ''' return MyBase.BSTarif.
    ''' </summary>
    Public Sub SetBaseBS(ByVal nBS As Decimal)
        SetBSTarif(nBS)
        Debug.Print(MyBase.BSTarif())
    End Sub

    '''<summary>
    ''' Der vorgegebene Beitragssatz
    '''</summary>
    Public Property BSindividuell() As Decimal

    '''<summary>
    ''' Nachlaß aufgrund Selbstbeteiligung von 500, 1000, 2500 Euro, selbstgewählt
    '''</summary>
    Public Property BSNachlass() As Decimal

    '''<summary>
    ''' Zuschlag aufgrund besonderer Gefahren
    '''</summary>
    Public Property BSZuschlag() As Decimal

    ''' <summary>
    ''' The tariff rate scaled by Tariffaktor, before any individual rate, surcharge or discount;
    ''' BSAbweichung uses it as its reference.
    ''' </summary>
    Public ReadOnly Property BSBasis() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Starts from the scaled tariff rate and replaces it with a non-zero individual rate.
    ''' BSZuschlag and BSNachlass are fractions, and their difference is applied to the scaled
    ''' tariff rate, never to the individual one.
    ''' </summary>
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Dim nBS As Decimal = Round(BSTarif * Tariffaktor, Genauigkeit)
            If BSindividuell <> 0.0 Then
                nBS = Round(BSindividuell * Tariffaktor, Genauigkeit)
            End If
            If BSNachlass <> 0 Or BSZuschlag <> 0 Then
                ' Example: BSTarif 1.2, Tariffaktor 1, no individual rate, BSZuschlag 0.1,
                ' BSNachlass 0.2 gives 1.2 + 1.2 * (0.1 - 0.2) = 1.08.
                nBS += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
            End If
            Return nBS
        End Get
    End Property

    ''' <summary>
    ''' Relative deviation of BS from BSBasis; with the numbers above, 1.08 / 1.2 - 1 = -0.1.
    ''' Returns 0 when there is no base rate, which avoids division by zero.
    ''' </summary>
    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            If BSBasis <> 0 Then
                Return BS / BSBasis - 1
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same steps as BS but without Tariffaktor. It then adds the hazard surcharge and subtracts
    ''' the deductible discount, both in their tariff variants.
    ''' </summary>
    Public ReadOnly Property BSBasisFuerBU() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Dim nBS As Decimal = BSTarif
            If BSindividuell <> 0.0 Then
                nBS = BSindividuell
            End If
            If BSNachlass <> 0 Or BSZuschlag <> 0 Then
                nBS += Round(BSTarif * (BSZuschlag - BSNachlass), Genauigkeit)
            End If
            Return nBS + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif
        End Get
    End Property
#End Region

#Region "besondere Gefahren"
    '''<summary>
    ''' Sturm
    '''</summary>
    Public Property Zuschlag2() As Boolean
    '''<summary>
    ''' Hagel
    '''</summary>
    Public Property Zuschlag3() As Boolean
    '''<summary>
    ''' Leitungswasser
    '''</summary>
    Public Property Zuschlag6() As Boolean
    Public Property Zuschlagssatz2() As Decimal
    Public Property Zuschlagssatz3() As Decimal
    Public Property Zuschlagssatz6() As Decimal

    ''' <summary>
    ''' Adds up the percentage rates of the selected hazards only; a rate stays out while its flag
    ''' is off.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            Dim total As Decimal
            If Zuschlag2 Then
                total += Zuschlagssatz2
            End If
            If Zuschlag3 Then
                total += Zuschlagssatz3
            End If
            If Zuschlag6 Then
                total += Zuschlagssatz6
            End If

            Return total
        End Get
    End Property

    ''' <summary>
    ''' Zuschlagssatz is in percent, so BSTarif 1.2 with 10 gives 0.12.
    ''' </summary>
    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            Return Round(BSTarif * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round(BS * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            ' In VB, And binds tighter than Or, so each flag is paired with its own rate. The
            ' calculation is invalid when a selected hazard has a zero rate.
            Return (ProduktAktiv And (Zuschlag2 And Zuschlagssatz2 = 0 Or Zuschlag3 And Zuschlagssatz3 = 0 Or Zuschlag6 And Zuschlagssatz6 = 0))
        End Get
    End Property

#End Region

#Region "Selbstbehalt"

    Public Property Selbstbehalt() As String
    Private ReadOnly SELBSTBEHALTRABATTE(3) As Decimal

    ''' <summary>
    ''' Accepts several spellings of each deductible amount. Any other text, including an empty
    ''' selection, maps to index 0, which is a discount of 0.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattSatz() As Decimal
        Get
            Select Case Selbstbehalt
                Case "500 €", "500 EUR", "500"
                    Return SELBSTBEHALTRABATTE(1)
                Case "1.000 €", "1.000 EUR", "1.000", "1000"
                    Return SELBSTBEHALTRABATTE(2)
                Case "2.500 €", "2.500 EUR", "2.500", "2500"
                    Return SELBSTBEHALTRABATTE(3)
                Case Else
                    Return SELBSTBEHALTRABATTE(0)
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Applied to the rate including the hazard surcharge, for example (1.2 + 0.12) * 10 / 100 =
    ''' 0.132.
    ''' </summary>
    Public ReadOnly Property BSSelbstbehaltRabattTarif()
        Get
            Return Round((BSTarif + BSZuschlagBesGefahrenTarif) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabatt()
        Get
            Return Round((BS + BSZuschlagBesGefahren) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property
#End Region

#Region "Elementar"
    Public Property VSU_ELEMENTAR() As Decimal
    Public Property Elementar() As Boolean
    Public Property ZoneElementar() As Short = 0

#Region "Inhalt weitere Elementarschäden"
    Public Property InnereUnruhe() As Boolean

    Public Property FahrzeugAnprall() As Boolean

    Private ReadOnly m_bsElementar1, m_bsElementar2, m_bsElementar3 As Decimal

    ''' <summary>
    ''' Returns a rate only while the cover is selected. An unset or unknown zone, including the
    ''' default 0, falls back to the zone 1 rate.
    ''' </summary>
    Public ReadOnly Property BSElementarTarif() As Decimal
        Get
            If Elementar And ProduktAktiv Then
                Select Case ZoneElementar
                    Case 1
                        Return m_bsElementar1
                    Case 2
                        Return m_bsElementar2
                    Case 3
                        Return m_bsElementar3
                    Case Else
                        Return m_bsElementar1
                End Select
            End If
            Return 0
        End Get

    End Property

    Public ReadOnly Property BSElementar() As Decimal
        Get
            Return Round(BSElementarTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' The additional hazards consist of the elemental rate only; GrundbeitragTarif and
    ''' Grundbeitrag price them through these properties.
    ''' </summary>
    Public ReadOnly Property BSZusaetzlicheGefahrenTarif() As Decimal
        Get
            Return BSElementarTarif
        End Get
    End Property

    Public ReadOnly Property BSZusaetzlicheGefahren() As Decimal
        Get
            Return BSElementar
        End Get
    End Property
#End Region
#End Region

#Region "Beitrag"
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            ' Rates are per thousand of VSU, and the two parts are each rounded to cents. Example:
            ' VSU 120000 with no elemental cover and 1.2 + 0.12 - 0.132 = 1.188 gives 142.56.
            Return If(ProduktAktiv, Round(VSU * BSZusaetzlicheGefahrenTarif / 1000, 2) + Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif) / 1000, 2), 0)
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            Return If(ProduktAktiv, Round(VSU * BSZusaetzlicheGefahren / 1000, 2) + Round(VSU * (BS + BSZuschlagBesGefahren - BSSelbstbehaltRabatt) / 1000, 2), 0)
        End Get
    End Property
#End Region

#Region "Rabatte/Zuschläge"

#Region "Bruchteil"
    Public Property Bruchteilrabatt() As String
    Private ReadOnly BRUCHTEILRABATTE(7) As Decimal

    ''' <summary>
    ''' Some keys start with a space (" 5%", " 2%") and must match exactly; any other text yields no
    ''' discount.
    ''' </summary>
    Public ReadOnly Property BruchteilRabattSatz() As Decimal
        Get
            Select Case Bruchteilrabatt
                Case "25%"
                    Return BRUCHTEILRABATTE(1)
                Case "20%"
                    Return BRUCHTEILRABATTE(2)
                Case "15%"
                    Return BRUCHTEILRABATTE(3)
                Case "10%"
                    Return BRUCHTEILRABATTE(4)
                Case " 5%"
                    Return BRUCHTEILRABATTE(5)
                Case " 2%"
                    Return BRUCHTEILRABATTE(6)
                Case Else
                    Return BRUCHTEILRABATTE(0)
            End Select
        End Get
    End Property

    ''' <summary>
    ''' The insured fraction for the same keys; 1 means the whole sum is insured, and BruchteilVSU
    ''' then returns 0.
    ''' </summary>
    Public ReadOnly Property Bruchteil() As Decimal
        Get
            Select Case Bruchteilrabatt
                Case "25%"
                    Return 0.25
                Case "20%"
                    Return 0.2
                Case "15%"
                    Return 0.15
                Case "10%"
                    Return 0.1
                Case " 5%"
                    Return 0.05
                Case " 2%"
                    Return 0.02
                Case Else
                    Return 1
            End Select
        End Get
    End Property

    ''' <summary>
    ''' For example "10%" with VSU 120000 gives 12000.
    ''' </summary>
    Public ReadOnly Property BruchteilVSU() As Decimal
        Get
            If Not ProduktAktiv Or Bruchteil = 1 Then
                Return 0
            End If
            Return Round(VSU * Bruchteil, 2)
        End Get
    End Property

    Public ReadOnly Property BruchteilRabattBetragTarif() As Decimal
        Get
            ' The discount applies to the basic premium only, not to the inclusions; 142.56 at
            ' "10%" (17 percent) gives 24.24.
            Return Round(GrundbeitragTarif * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property

    Public ReadOnly Property BruchteilRabattBetrag() As Decimal
        Get
            Return Round(Grundbeitrag * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property

#End Region

#Region "Besondere Einschlüsse"
    Public Property Einschluss1() As Boolean
    Public Property Einschluss2() As Boolean
    Public Property Einschluss5() As Boolean
    Public Property Einschluss6() As Boolean
    ' Statischer BS Einschluss1,2 je maximaler BS der Einschlüsse (Kunstgegenstände)
    Private ReadOnly m_bsEinschluss1, m_bsEinschluss2 As Decimal

    Public ReadOnly Property BSEinschluss1() As Decimal
        Get
            If Einschluss1 Then
                Return m_bsEinschluss1
            End If
            Return 0
        End Get
    End Property

    Public ReadOnly Property BSEinschluss2() As Decimal
        Get
            If Einschluss2 Then
                Return m_bsEinschluss2
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Unlike inclusions 1 and 2, whose rates are fixed in the constructor, these rates are set
    ''' from outside.
    ''' </summary>
    Public Property BSEinschluss5() As Decimal
    Public Property BSEinschluss6() As Decimal
    Public Property VSUEinschluss1() As Decimal
    Public Property VSUEinschluss2() As Decimal
    Public Property VSUEinschluss5() As Decimal
    Public Property VSUEinschluss6() As Decimal

    ''' <summary>
    ''' Per thousand of the inclusion's own sum, for example 10000 * 0.18 / 1000 = 1.80.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1Tarif() As Decimal
        Get
            If Einschluss1 Then
                Return Round(VSUEinschluss1 * BSEinschluss1 / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Applies Tariffaktor before rounding to cents, the same as the other non-tariff inclusion
    ''' premiums.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1() As Decimal
        Get
            If Einschluss1 Then
                Return Round(VSUEinschluss1 * BSEinschluss1 / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2Tarif() As Decimal
        Get
            If Einschluss2 Then
                Return Round(VSUEinschluss2 * BSEinschluss2 / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2() As Decimal
        Get
            If Einschluss2 Then
                Return Round(VSUEinschluss2 * BSEinschluss2 / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss5Tarif() As Decimal
        Get
            If Einschluss5 Then
                Return Round(VSUEinschluss5 * BSEinschluss5 / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss5() As Decimal
        Get
            If Einschluss5 Then
                Return Round(VSUEinschluss5 * BSEinschluss5 / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6Tarif() As Decimal
        Get
            If Einschluss6 Then
                Return Round(VSUEinschluss6 * BSEinschluss6 / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6() As Decimal
        Get
            If Einschluss6 Then
                Return Round(VSUEinschluss6 * BSEinschluss6 / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' The individual inclusion premiums do not check ProduktAktiv themselves, so the check is done
    ''' here.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluesseTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            End If
            Return BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss5Tarif + BeitragEinschluss6Tarif
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluesse() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            End If
            Return BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss5 + BeitragEinschluss6
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereEinschl() As Boolean
        Get
            ' Invalid when a selected inclusion yields a zero premium, for example because its sum
            ' or rate is still 0.
            Return (ProduktAktiv And (Einschluss1 And BeitragEinschluss1 = 0 Or Einschluss2 And BeitragEinschluss2 = 0 Or Einschluss5 And BeitragEinschluss5 = 0 Or Einschluss6 And BeitragEinschluss6 = 0))
        End Get
    End Property
#End Region

#Region "Entschädigungsgrenzen"

    ''' <summary>
    ''' Ob bei Haupt- und Nebenräumen eine Pauschaldeklaration vorliegt
    ''' </summary>
    Public Property PauschaldeklarationBeruecksichtigen() As Boolean

    ''' <summary>
    ''' A fixed amount entered directly, added only while PauschaldeklarationBeruecksichtigen is
    ''' set.
    ''' </summary>
    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal


    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0
            Return Round(ErhoehungEntschaedigungsgrenzenTarif * Tariffaktor, 2)
        End Get
    End Property
#End Region

#Region "Gesamtbeitrag"
    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            ' Basic premium minus fraction discount, plus inclusions and the optional increase.
            ' Here the lump-sum check is done inline, while Gesamtbeitrag relies on
            ' ErhoehungEntschaedigungsgrenzen to do it.
            Return If(ProduktAktiv, GrundbeitragTarif - BruchteilRabattBetragTarif +
                                      BeitragEinschluesseTarif + If(PauschaldeklarationBeruecksichtigen, ErhoehungEntschaedigungsgrenzenTarif, 0), 0)
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            Return If(ProduktAktiv, Grundbeitrag - BruchteilRabattBetrag +
                                      BeitragEinschluesse + ErhoehungEntschaedigungsgrenzen, 0)
        End Get
    End Property
#End Region

#End Region

#Region "BU"
    Public ReadOnly Property BUZuschlagsatz() As Decimal
        Get
            Return m_perZuschlagBU
        End Get
    End Property

    Public ReadOnly Property BUZuschlagsatzElem() As Decimal
        Get
            Return m_perZuschlagElemBU
        End Get
    End Property
#End Region

#Region "Mindestbeitrag bei bestehenden BU- bzw. Elementarverträgen "

    Public Property VertragsmindestbeitragFaktor() As Decimal

    ''' <summary>
    ''' Only a factor above 1 scales the inherited premium, for example 200 * 1.5 = 300. A factor of
    ''' 0 or 1, or a factor in between, leaves it unchanged.
    ''' </summary>
    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            End If
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

    ''' <summary>
    ''' The inherited premium before the minimum-contract factor, for comparison with
    ''' NettojahresBeitrag.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

#End Region


End Class
