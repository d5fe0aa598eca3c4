' Calculates rates and premiums for the product returned by Produkt, building a per-mille rate
' chain on top of clsVersicherung. The constructor reads tier tables and discount rates from the
' tariff data through ReadNode. Every later figure is then derived on demand by read-only
' properties from the settable inputs: sums insured, selections and individual rates. Most amounts
' exist twice: a ...Tarif variant built from BSTarif alone, and a variant built from the effective
' rate BS scaled by Tariffaktor. Data flows from VSU to Staffelindex and BSTarif, then to BS, the
' special-hazard surcharge and the deductible discount, then Grundbeitrag, and finally, with the
' fractional discount and the inclusions, to Gesamtbeitrag. Reading VSU also sets
' SummarischeVersicherung, so that flag reflects the inputs only after VSU has been read.
Option Explicit On

Imports Tarifrechner.mdlCommonFunction
Imports Tarifrechner.clsBezirke
Imports Tarifrechner.clsPraemien
Imports DevExpress.XtraEditors
Imports Tarifrechner.mdlGlobalConst

Public Class clsGewerbeLW
    Inherits clsVersicherung

    ''' <summary>
    ''' BU surcharge rate read once in the constructor and returned unchanged by BUZuschlagsatz,
    ''' without the ×100 conversion applied to the deductible discounts.
    ''' </summary>
    Private ReadOnly m_perZuschlagBU As Decimal
    ''' <summary>
    ''' Multiplier applied to the tier rate in the last branch of BSTarif, where no BANR is set; the
    ''' tier rate scales linearly with it.
    ''' </summary>
    Public Property Faktor As Decimal
    ''' <summary>
    ''' Per-mille rates of the sum-insured tiers, indexed by Staffelindex; LadeBeitragsstaffel fills
    ''' indices 0 to 9.
    ''' </summary>
    Private BS_VSU(10) As Decimal
    ''' <summary>
    ''' Tier minimum premiums parallel to BS_VSU, with the same index, read by
    ''' StaffelmindestbeitragTarif.
    ''' </summary>
    Private MIN_VSU(10) As Decimal
    ''' <summary>
    ''' Fractional-sum discount percentages indexed by the selection position used in
    ''' BruchteilRabattSatz; entry 0 is the case with no selection.
    ''' </summary>
    Private ReadOnly BRUCHTEILRABATTE(7) As Decimal
    ''' <summary>
    ''' Deductible discounts in percent: entry 0 is the standard deductible with no discount, and
    ''' entries 1 to 3 come from the tariff data for deductibles of 500, 1000 and 2500.
    ''' </summary>
    Private ReadOnly SELBSTBEHALTRABATTE(3) As Decimal
    ''' <summary>
    ''' Fixed per-mille rates for inclusions 1 and 2, returned by BSEinschluss1 and BSEinschluss2
    ''' while those inclusions are selected.
    ''' </summary>
    Private ReadOnly m_bsEinschluss1 As Decimal
    Private ReadOnly m_bsEinschluss2 As Decimal

    Public Shared ReadOnly Property Produkt() As String
        Get
            Produkt = "Gewerbeversicherung Risiko Leitungswasser"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            ProduktKurz = "LW"
        End Get
    End Property

    Sub New()
        BRUCHTEILRABATTE(0) = 0
        BRUCHTEILRABATTE(1) = 10
        BRUCHTEILRABATTE(2) = 12
        BRUCHTEILRABATTE(3) = 15
        BRUCHTEILRABATTE(4) = 17
        BRUCHTEILRABATTE(5) = 20
        BRUCHTEILRABATTE(6) = 30
        m_perZuschlagBU = MyDec(ReadNode("/Haupttarif/BU/Zuschlag_LW"))

        m_bsEinschluss1 = 0.55D
        m_bsEinschluss2 = 2.77D

        SELBSTBEHALTRABATTE(0) = 0
        ' The tariff data holds the discount as a fraction, so multiplying by 100 gives a percent,
        ' which the rate properties divide by 100 again; a stored 0.1 becomes 10.
        SELBSTBEHALTRABATTE(1) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='500']/LW")) * 100
        SELBSTBEHALTRABATTE(2) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='1000']/LW")) * 100
        SELBSTBEHALTRABATTE(3) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='2500']/LW")) * 100
        ' The tier tables must be loaded here, before any rate is read, because BSTarif and
        ' StaffelmindestbeitragTarif index them directly.
        LadeBeitragsstaffel()
        ' Five decimal places are used for rates; premium amounts in this class are rounded to two
        ' places instead.
        Genauigkeit = 5
        Spartenmindestbeitrag = New Decimal(35)
    End Sub

    Public Property BeitragssatzDurchBetriebsartFixiert As Boolean

    ''' <summary>
    ''' Reads the rate and the minimum for each tier, keyed by its upper sum bound in the vsu
    ''' attribute. The keys match the bounds tested in Staffelindex, so index i means the same tier
    ''' in both arrays.
    ''' </summary>
    Private Sub LadeBeitragsstaffel()
        BS_VSU(0) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "0")))
        BS_VSU(1) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "50000")))
        BS_VSU(2) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "250000")))
        BS_VSU(3) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "500000")))
        BS_VSU(4) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "1000000")))
        BS_VSU(5) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "2500000")))
        BS_VSU(6) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "5000000")))
        BS_VSU(7) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "7500000")))
        BS_VSU(8) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "10000000")))
        BS_VSU(9) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Beitragssatz", "99999999")))

        MIN_VSU(0) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "0")))
        MIN_VSU(1) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "50000")))
        MIN_VSU(2) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "250000")))
        MIN_VSU(3) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "500000")))
        MIN_VSU(4) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "1000000")))
        MIN_VSU(5) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "2500000")))
        MIN_VSU(6) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "5000000")))
        MIN_VSU(7) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "7500000")))
        MIN_VSU(8) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "10000000")))
        MIN_VSU(9) = MyDec(ReadNode(String.Format("/Haupttarif/LW/Summenstaffel[@vsu='{0}']/Mindestbeitrag", "99999999")))
    End Sub

    ''' <summary>
    ''' Maps VSU to a tier by inclusive upper bound: 0 gives 0, 50,000 gives 1, and 300,000 gives 3
    ''' because it exceeds 250,000 but not 500,000. Anything above 10,000,000 gives 9. Reading this
    ''' property reads VSU, which updates SummarischeVersicherung.
    ''' </summary>
    Private ReadOnly Property Staffelindex()
        Get
            Select Case VSU
                Case 0
                    Staffelindex = 0
                Case Is <= 50000
                    Staffelindex = 1
                Case Is <= 250000
                    Staffelindex = 2
                Case Is <= 500000
                    Staffelindex = 3
                Case Is <= 1000000
                    Staffelindex = 4
                Case Is <= 2500000
                    Staffelindex = 5
                Case Is <= 5000000
                    Staffelindex = 6
                Case Is <= 7500000
                    Staffelindex = 7
                Case Is <= 10000000
                    Staffelindex = 8
                Case Else
                    Staffelindex = 9
            End Select
        End Get
    End Property

    Public Property VSU_Betriebseinrichtung() As Decimal

    Public Property VSU_Vorraete() As Decimal

    Public Property VSU_Vorsorge() As Decimal
    Public Property VSU_InEinerPosition() As Decimal
    Public Property Stichtagsversicherung() As Boolean
    Public Property SummarischeVersicherung() As Boolean
    Public Property BANR As String

    Public Overrides Property VSU() As Decimal
        Get
            ' A single-position sum takes precedence over the itemised sums; the summary flag is
            ' then set to the opposite of Stichtagsversicherung.
            If Not VSU_InEinerPosition = 0 Then
                SummarischeVersicherung = Not Stichtagsversicherung
                Return VSU_InEinerPosition
            End If
            ' Without reporting-date insurance the contract is marked as summary; with it, the
            ' flag keeps its previous value.
            If Not Stichtagsversicherung Then SummarischeVersicherung = True
            ' Under reporting-date insurance only half of the stock sum counts: 100,000 equipment,
            ' 30,000 stock and 5,000 provision give 120,000, against 135,000 otherwise.
            If Stichtagsversicherung Then Return VSU_Betriebseinrichtung + Round(0.5 * VSU_Vorraete, 0) + VSU_Vorsorge Else Return VSU_Betriebseinrichtung + VSU_Vorraete + VSU_Vorsorge
        End Get
        Set(value As Decimal)
            ' The total is always computed from its parts, so any assignment raises an error.
            Err.Raise(-2147221501, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

    Public Property HatAnfrage As Boolean

    ''' <summary>
    ''' Per-mille tariff rate, chosen in this order of priority: the business-type tariff, then a
    ''' fixed or individual rate, then the sum-insured tier.
    ''' </summary>
    Public Overrides ReadOnly Property BSTarif As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' In VB a Nothing string compares equal to "", so an unset BANR also skips the
            ' business-type lookup. Load_InhLW must run before BS_InhLW, and the returned rate
            ' depends on the current VSU.
            If Not BANR = "" And Not HatAnfrage And Not BeitragssatzDurchBetriebsartFixiert Then
                gTarifwerk.Load_InhLW(BANR)
                Return gTarifwerk.BS_InhLW(VSU)
            ElseIf BeitragssatzDurchBetriebsartFixiert Or HatAnfrage Then
                ' With HatAnfrage set, the individual rate is always used. Otherwise the rate
                ' stored through SetBaseBS applies, falling back to BSindividuell while that
                ' stored rate is still 0.
                If MyBase.BSTarif = 0 Or HatAnfrage Then Return BSindividuell Else Return MyBase.BSTarif
            Else
                ' A tier without a rate in the tariff data falls back to the individual rate,
                ' which is not scaled by Faktor.
                If BS_VSU(Staffelindex) = 0 Then Return BSindividuell
                Return BS_VSU(Staffelindex) * Faktor
            End If
        End Get
    End Property

    ''' <summary>
    ''' Stores a base rate in the parent class, which BSTarif returns while the rate is fixed by
    ''' business type, and writes that rate to the debug output.
    ''' </summary>
    Sub SetBaseBS(nBS As Decimal)
        SetBSTarif(nBS)
        Debug.Print(MyBase.BSTarif)
    End Sub


    ''' <summary>
    ''' Tier minimum premium after the deductible discount: a minimum of 100 with a 10 percent
    ''' discount gives 90.00. It is 0 when the rate is fixed by business type.
    ''' </summary>
    Public ReadOnly Property StaffelmindestbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            If BeitragssatzDurchBetriebsartFixiert Then Return 0
            Return Round(MIN_VSU(Staffelindex) * (1 - (SelbstbehaltRabattSatz / 100)), 2)
        End Get
    End Property

    Public ReadOnly Property Staffelmindestbeitrag() As Decimal
        Get
            Return Round(StaffelmindestbeitragTarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Individual rate: it replaces the tariff rate in BS when non-zero, and BSTarif falls back to
    ''' it.
    ''' </summary>
    Public Property BSindividuell() As Decimal
    ''' <summary>
    ''' BSNachlass and BSZuschlag are fractions of the tariff rate, so 0.1 means ten percent; only
    ''' their difference enters the rate.
    ''' </summary>
    Public Property BSNachlass() As Decimal
    Public Property BSZuschlag() As Decimal
    Public ReadOnly Property BSBasis() As Decimal
        Get
            ' Exit Property leaves the default 0 as the result.
            If Not ProduktAktiv Then Exit Property
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            BS = Round(BSTarif * Tariffaktor, Genauigkeit)
            If Not BSindividuell = 0 Then BS = Round(BSindividuell * Tariffaktor, Genauigkeit)
            ' The adjustment is always computed from the scaled tariff rate, even when an
            ' individual rate replaced it. BSTarif 2, Tariffaktor 1, BSindividuell 3 and
            ' BSZuschlag 0.1 give 3 + 0.2 = 3.2.
            If Not BSNachlass = 0 Or Not BSZuschlag = 0 Then BS += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            ' Relative deviation of the effective rate from the scaled tariff rate, so 2.2 against
            ' 2 gives 0.1; a zero base returns 0 instead of dividing.
            If Not BSBasis = 0 Then Return BS / BSBasis - 1 Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Rate passed on to the BU calculation: built like BS but without Tariffaktor.
    ''' </summary>
    Public ReadOnly Property BSBasisFuerBU() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            BSBasisFuerBU = BSTarif
            If Not BSindividuell = 0 Then BSBasisFuerBU = BSindividuell
            If Not BSNachlass = 0 Or Not BSZuschlag = 0 Then BSBasisFuerBU += Round(BSTarif * (BSZuschlag - BSNachlass), Genauigkeit)

            If GrundbeitragVorStaffelmindestbeitrag < Staffelmindestbeitrag And 0 Then ' Rabattnachlass
                ' Hier ist der negative Staffelmindestbeitrag gemeint
                Return Round(MIN_VSU(Staffelindex) / VSU * 1000, Genauigkeit)
            Else
                ' Adds the special-hazard surcharge and subtracts the deductible discount, both
                ' computed from BSTarif. The result equals the rate inside
                ' GrundbeitragVorStaffelmindestbeitragTarif when no individual rate, discount or
                ' surcharge is set.
                Return BSBasisFuerBU + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif
            End If

        End Get
    End Property

    Public Property Zuschlag2 As Boolean
    Public Property Zuschlag3 As Boolean
    Public Property Zuschlag6 As Boolean
    Public Property Zuschlagssatz2() As Decimal
    Public Property Zuschlagssatz3() As Decimal
    Public Property Zuschlagssatz6() As Decimal
    ''' <summary>
    ''' Total special-hazard surcharge in percent, summing the rates of the selected surcharges
    ''' only: Zuschlag2 at 5 and Zuschlag6 at 3 give 8. The sum starts from 0 on each read.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            If Zuschlag2 Then
                Zuschlagssatz += Zuschlagssatz2
            End If
            If Zuschlag3 Then
                Zuschlagssatz += Zuschlagssatz3
            End If
            If Zuschlag6 Then
                Zuschlagssatz += Zuschlagssatz6
            End If
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            ' With BSTarif 2 and a surcharge of 8 percent this gives 0.16.
            Return Round(BSTarif * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round(BS * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren As Boolean
        Get
            ' Flags a selected surcharge for which no rate has been entered.
            Return ProduktAktiv And ((Zuschlag2 And Zuschlagssatz2 = 0) Or (Zuschlag3 And Zuschlagssatz3 = 0) Or (Zuschlag6 And Zuschlagssatz6 = 0))
        End Get
    End Property

    Public Property Selbstbehalt As String

    ''' <summary>
    ''' Accepts several spellings of each deductible. Any other text, including an unset value,
    ''' means the standard deductible with no discount.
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
                Case Else ' Selbstbehalt Standard
                    Return SELBSTBEHALTRABATTE(0)
            End Select
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabattTarif()
        Get
            ' The discount applies to the rate including the special-hazard surcharge: (2 + 0.16)
            ' × 10 percent = 0.216.
            Return Round((BSTarif + BSZuschlagBesGefahrenTarif) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabatt()
        Get
            Return Round((BS + BSZuschlagBesGefahren) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property


    Public ReadOnly Property GrundbeitragVorStaffelmindestbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            ' Rates are per mille of the sum insured: VSU 300,000 at 2 + 0.16 − 0.216 = 1.944
            ' gives 583.20.
            Return Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif) / 1000, 2)
        End Get
    End Property


    Public ReadOnly Property GrundbeitragVorStaffelmindestbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            ' Same formula on the effective rate. The surcharge and the discount here are derived
            ' from BS, so an individual rate flows through both of them.
            Return Round(VSU * (BS + BSZuschlagBesGefahren - BSSelbstbehaltRabatt) / 1000, 2)
        End Get
    End Property


    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            If GrundbeitragVorStaffelmindestbeitragTarif < StaffelmindestbeitragTarif And 0 Then
                ' Hier ist der negative staffelmindestbeitrag gemeint
                Return StaffelmindestbeitragTarif
            Else
                ' This is the figure that BruchteilRabattBetragTarif and GesamtbeitragTarif build
                ' on.
                Return GrundbeitragVorStaffelmindestbeitragTarif
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            If GrundbeitragVorStaffelmindestbeitrag < Staffelmindestbeitrag And 0 Then
                ' Hier ist der negative staffelmindestbeitrag gemeint
                Return Staffelmindestbeitrag
            Else
                Return GrundbeitragVorStaffelmindestbeitrag
            End If
        End Get
    End Property


    Public Property Bruchteilrabatt() As String
    ''' <summary>
    ''' Discount percent for insuring only a fraction of the sum: the smaller the fraction, the
    ''' larger the discount, from 10 percent at 25% to 30 percent at 2%. The single-digit options
    ''' carry a leading space, so the text must match exactly.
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
                Case Else ' Keine Auswahl
                    Return BRUCHTEILRABATTE(0)
            End Select
        End Get
    End Property

    ''' <summary>
    ''' The fraction as a number for the same selections; 1 means the full sum.
    ''' </summary>
    Public ReadOnly Property Bruchteil() As Decimal
        Get
            Select Case Bruchteilrabatt
                Case "25%"
                    Return 0.25D
                Case "20%"
                    Return 0.2D
                Case "15%"
                    Return 0.15D
                Case "10%"
                    Return 0.1D
                Case " 5%"
                    Return 0.05D
                Case " 2%"
                    Return 0.02D
                Case Else ' Keine Auswahl
                    Return 1
            End Select
        End Get
    End Property
    Public ReadOnly Property BruchteilVSU() As Decimal
        Get
            ' Leaves the default 0 when the product is inactive or no fraction is selected; VSU
            ' 300,000 at "10%" gives 30,000.00.
            If Not ProduktAktiv Or Bruchteil = 1 Then Exit Property
            Return Round(VSU * Bruchteil, 2)
        End Get
    End Property
    Public ReadOnly Property BruchteilRabattBetragTarif() As Decimal
        Get
            ' Discount on the basic premium: 583.20 at 17 percent gives 99.14.
            Return Round(GrundbeitragTarif * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property
    Public ReadOnly Property BruchteilRabattBetrag() As Decimal
        Get
            Return Round(Grundbeitrag * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property

    Public Property Einschluss1 As Boolean
    Public Property Einschluss2 As Boolean
    Public Property Einschluss3 As Boolean
    Public Property Einschluss4 As Boolean
    Public Property Einschluss5 As Boolean
    Public Property Einschluss6 As Boolean

    ''' <summary>
    ''' Inclusions 1 and 2 use fixed rates, 3 and 4 the tariff rate, and 5 and 6 rates set by the
    ''' caller. Rates 1 to 4 count only while their flag is set.
    ''' </summary>
    Public ReadOnly Property BSEinschluss1() As Decimal
        Get
            If Einschluss1 Then Return m_bsEinschluss1
            Return 0
        End Get
    End Property
    Public ReadOnly Property BSEinschluss2() As Decimal
        Get
            If Einschluss2 Then Return m_bsEinschluss2
            Return 0
        End Get
    End Property
    Public ReadOnly Property BSEinschluss3() As Decimal
        Get
            If Einschluss3 Then Return BSTarif
            Return 0
        End Get
    End Property
    Public ReadOnly Property BSEinschluss4() As Decimal
        Get
            If Einschluss4 Then Return BSTarif
            Return 0
        End Get
    End Property
    Public Property BSEinschluss5() As Decimal
    Public Property BSEinschluss6() As Decimal

    Public Property VSUEinschluss1() As Decimal
    Public Property VSUEinschluss2() As Decimal
    Public Property VSUEinschluss3() As Decimal
    Public Property VSUEinschluss4() As Decimal
    Public Property VSUEinschluss5() As Decimal
    Public Property VSUEinschluss6() As Decimal

    ''' <summary>
    ''' Each inclusion premium is its own sum insured times its rate per mille: 10,000 at 2.77 gives
    ''' 27.70. The non-Tarif variant applies Tariffaktor before rounding, so it can differ from the
    ''' rounded Tarif amount times the factor.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss1 Then Return 0
            Return Round(VSUEinschluss1 * BSEinschluss1 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss1() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss1 Then Return 0
            Return Round(VSUEinschluss1 * BSEinschluss1 / 1000 * Tariffaktor, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss2Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss2 Then Return 0
            Return Round(VSUEinschluss2 * BSEinschluss2 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss2() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss2 Then Return 0
            Return Round(VSUEinschluss2 * BSEinschluss2 / 1000 * Tariffaktor, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss3Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss3 Then Return 0
            Return Round(VSUEinschluss3 * BSEinschluss3 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss3() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss3 Then Return 0
            Return Round(VSUEinschluss3 * BSEinschluss3 / 1000 * Tariffaktor, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss4Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss4 Then Return 0
            Return Round(VSUEinschluss4 * BSEinschluss4 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss4() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss4 Then Return 0
            Return Round(VSUEinschluss4 * BSEinschluss4 / 1000 * Tariffaktor, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss5Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss5 Then Return 0
            Return Round(VSUEinschluss5 * BSEinschluss5 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss5() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss5 Then Return 0
            Return Round(VSUEinschluss5 * BSEinschluss5 / 1000 * Tariffaktor, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss6Tarif() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss6 Then Return 0
            Return Round(VSUEinschluss6 * BSEinschluss6 / 1000, 2)
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluss6() As Decimal 'wird abgerundet!
        Get
            If Not Einschluss6 Then Return 0
            Return Round(VSUEinschluss6 * BSEinschluss6 / 1000 * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Sum of the six inclusion premiums; Exit Property yields 0 when the product is inactive.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluesseTarif() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            Return BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss3Tarif + BeitragEinschluss4Tarif + BeitragEinschluss5Tarif + BeitragEinschluss6Tarif
        End Get
    End Property
    Public ReadOnly Property BeitragEinschluesse() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            Return BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss3 + BeitragEinschluss4 + BeitragEinschluss5 + BeitragEinschluss6
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereEinschl As Boolean
        Get
            ' Flags a selected inclusion whose factor-scaled premium comes out as 0, for example
            ' because its sum insured or rate is still 0.
            Return ProduktAktiv And ((Einschluss1 And BeitragEinschluss1 = 0) Or (Einschluss2 And BeitragEinschluss2 = 0) Or
                (Einschluss3 And BeitragEinschluss3 = 0) Or (Einschluss4 And BeitragEinschluss4 = 0) Or
                (Einschluss5 And BeitragEinschluss5 = 0) Or (Einschluss6 And BeitragEinschluss6 = 0))
        End Get
    End Property

    Public Property PauschaldeklarationBeruecksichtigen As Boolean
    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            ' The tariff amount is entered by the caller and counts only when
            ' PauschaldeklarationBeruecksichtigen is set; it is then scaled by Tariffaktor.
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0
            Return Round(ErhoehungEntschaedigungsgrenzenTarif * Tariffaktor, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Exit Property
            ' Like Gesamtbeitrag, this adds the tariff increase of the compensation limits only
            ' when PauschaldeklarationBeruecksichtigen is set.
            Return GrundbeitragTarif - BruchteilRabattBetragTarif + BeitragEinschluesseTarif + If(PauschaldeklarationBeruecksichtigen, ErhoehungEntschaedigungsgrenzenTarif, 0D)
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' ErhoehungEntschaedigungsgrenzen is already 0 without the flag. With Tariffaktor 1,
            ' 583.20 − 99.14 + 27.70 gives 511.76.
            Return Grundbeitrag - BruchteilRabattBetrag + BeitragEinschluesse + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public ReadOnly Property BUZuschlagsatz() As Decimal
        Get
            Return m_perZuschlagBU
        End Get
    End Property

    ''' <summary>
    ''' Multiplier for the contract minimum premium; only values above 1 change NettojahresBeitrag.
    ''' </summary>
    Public Property VertragsmindestbeitragFaktor() As Decimal

    ''' <summary>
    ''' Scales the parent's net annual premium: 400 with a factor of 1.25 gives 500.00. A factor of
    ''' 1 or less, including an unset 0, leaves the premium unchanged.
    ''' </summary>
    Public Overrides ReadOnly Property NettojahresBeitrag As Decimal
        Get
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' Parent value without the contract minimum factor, so callers can show the amount before
    ''' scaling.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property
End Class
