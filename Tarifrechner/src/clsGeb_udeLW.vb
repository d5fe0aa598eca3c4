' Calculates the premium for one insurance line (building cover, water-damage risk) from a
' per-mille rate applied to the total sum insured. The constructor reads the deductible discounts,
' special-hazard rates and inclusion rates once through ReadNode into read-only storage. Nearly
' every amount exists twice: a "Tarif" variant built from the plain rate, and a variant that
' applies Tariffaktor plus the individual, discount and surcharge adjustments. The basic premium,
' inclusions and limit increase add up to the total. The net annual premium may then be raised by
' a contract-minimum factor, and tax and instalments are derived from that raised figure.
#Region "Imports"

Imports System.Math

#End Region

Public Class clsGebäudeLW
    Inherits clsVersicherung

    Public Sub New()
        ' Index 0 is the no-deductible case and stays 0. The other four hold each deductible's
        ' discount from the tariff table as a percentage (the read value times 100), so users
        ' divide by 100 again.
        SELBSTBEHALTRABATTE(0) = 0
        SELBSTBEHALTRABATTE(1) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='500']/ST")) * 100
        SELBSTBEHALTRABATTE(2) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='1000']/ST")) * 100
        SELBSTBEHALTRABATTE(3) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='1500']/ST")) * 100
        SELBSTBEHALTRABATTE(4) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='2500']/ST")) * 100
        m_bsGefahr5b20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425a_ST"))
        m_bsGefahr5a20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425b_ST"))
        m_BSEinschluss1 = MyDec(ReadNode("/Haupttarif/BesEinschluesse_Gebaeude/BS_441"))
        m_BSEinschluss2 = MyDec(ReadNode("/Haupttarif/BesEinschluesse_Gebaeude/BS_442"))
        ' Rates are rounded to 5 decimals; the premium amounts themselves are always rounded to 2.
        Genauigkeit = 5
        Spartenmindestbeitrag = 0
    End Sub

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gebäudeversicherung Risiko Leitungswasser"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "LW"
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_Haupttarif.VersicherungssteuerSatz
        End Get
    End Property

    Public Property VSU_Versicherungssumme() As Decimal
    Public Property VSU_Vorsorge() As Decimal
    ''' <summary>
    ''' The total sum insured is always the sum of the two parts. Assigning it raises error
    ''' vbObjectError + 3, so callers must set the parts instead.
    ''' </summary>
    Public Overrides Property VSU() As Decimal
        Get
            Return VSU_Versicherungssumme + VSU_Vorsorge
        End Get
        Set(ByVal Value As Decimal)
            Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property
    Public Property GebäudeOffen() As Short

    ''' <summary>
    ''' If the inherited rate is 0, the individual rate takes its place, so a contract with no
    ''' tariff rate can still be priced.
    ''' </summary>
    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            If MyBase.BSTarif = 0 Then Return BSindividuell
            Return MyBase.BSTarif
        End Get
    End Property
    Public Property BSindividuell() As Decimal
    Public Property BSNachlass() As Decimal
    Public Property BSZuschlag() As Decimal

    Public ReadOnly Property BSBasis() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Starts from the tariff rate times Tariffaktor, or from the individual rate times Tariffaktor
    ''' if one is set. Discount and surcharge are fractions of the factored tariff rate, never of
    ''' the individual rate. Example: BSTarif 1.2 and Tariffaktor 1.1 give 1.32; BSNachlass 0.1 adds
    ''' round(1.32 × −0.1) = −0.132, so BS = 1.188.
    ''' </summary>
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Dim r As Decimal = Round(BSTarif * Tariffaktor, Genauigkeit)
            If BSindividuell <> 0 Then r = Round(BSindividuell * Tariffaktor, Genauigkeit)
            If BSNachlass <> 0 Or BSZuschlag <> 0 Then r += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
            Return r
        End Get
    End Property

    ''' <summary>
    ''' Relative difference between the final and the base rate. With the example above, 1.188 /
    ''' 1.32 − 1 = −0.1. It returns 0 when the base is 0, which avoids dividing by zero.
    ''' </summary>
    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            If BSBasis <> 0 Then
                Return (BS / BSBasis) - 1
            Else
                Return 0
            End If
        End Get
    End Property

    Private ReadOnly SELBSTBEHALTRABATTE(0 To 4) As Decimal
    Public Property Selbstbehalt() As String
    ''' <summary>
    ''' Several spellings of each amount map to the same slot, for example "1.000 €" and "1000" both
    ''' select index 2. Any other text, including empty or Nothing, gives index 0, meaning no
    ''' discount.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattSatz() As Decimal
        Get
            Select Case Selbstbehalt
                Case "500 €", "500 EUR", "500"
                    Return SELBSTBEHALTRABATTE(1)
                Case "1.000 €", "1.000 EUR", "1.000", "1000"
                    Return SELBSTBEHALTRABATTE(2)
                Case "1.500 €", "1.500 EUR", "1.500", "1500"
                    Return SELBSTBEHALTRABATTE(3)
                Case "2.500 €", "2.500 EUR", "2.500", "2500"
                    Return SELBSTBEHALTRABATTE(4)
                Case Else
                    Return SELBSTBEHALTRABATTE(0)
            End Select
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabattTarif()
        Get
            ' The discount applies to the rate including the special-hazard surcharge, so it is
            ' taken from the surcharged rate.
            Return Round((BSTarif + BSZuschlagBesGefahrenTarif) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabatt()
        Get
            Return Round((BS + BSZuschlagBesGefahren) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

    Private ReadOnly m_bsGefahr5b20 As Decimal
    Private ReadOnly m_bsGefahr5a20 As Decimal
    Public Property GebäudeAlterÜber20Jahre() As Boolean
    Public Property Zuschlag4() As Boolean
    Public Property Zuschlag5() As Boolean
    Public Property Zuschlagssatz4() As Decimal
    ''' <summary>
    ''' Only surcharge 4 contributes a percentage. Surcharge 5 is added separately as an absolute
    ''' per-mille amount through Zuschlagssatz5Tarif.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            Dim r As Decimal
            If Zuschlag4 Then r += Zuschlagssatz4
            Return r
        End Get
    End Property
    Public ReadOnly Property Zuschlagssatz5Tarif() As Decimal
        Get
            If Zuschlag5 Then
                ' For GebäudeOffen values 1 and 2 surcharge 5 is 0 even when it is selected.
                ' Otherwise building age chooses which of the two loaded rates applies.
                If GebäudeOffen = 1 Then Return 0
                If GebäudeOffen = 2 Then Return 0
                If GebäudeAlterÜber20Jahre Then
                    Return m_bsGefahr5a20
                Else
                    Return m_bsGefahr5b20
                End If
            End If
            Return 0
        End Get
    End Property
    Public ReadOnly Property Zuschlagssatz5() As Decimal
        Get
            Return Round(Zuschlagssatz5Tarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            ' Example: BSTarif 1.2 with Zuschlagssatz 10 gives 0.12, and adding a surcharge-5 rate
            ' of 0.3 gives 0.42 per mille.
            Return Round((BSTarif * (Zuschlagssatz / 100)) + Zuschlagssatz5Tarif, Genauigkeit)
        End Get
    End Property
    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round((BS * (Zuschlagssatz / 100)) + Zuschlagssatz5, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            ' True when surcharge 4 is selected but its rate is still 0, so the premium would
            ' leave it out.
            Return ProduktAktiv And Zuschlag4 And Zuschlagssatz4 = 0
        End Get
    End Property

    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' Per-mille formula, rounded to cents. Example: VSU 200000 and a net rate of 1.0692
            ' give 200000 × 1.0692 / 1000 = 213.84.
            Return Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif) / 1000, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' Same formula as GrundbeitragTarif, but with the factored and adjusted rate. Example:
            ' BS 1.188 with no surcharge and a 10 % discount gives 1.188 − 0.1188 = 1.0692 per
            ' mille.
            Return Round(VSU * (BS + BSZuschlagBesGefahren - BSSelbstbehaltRabatt) / 1000, 2)
        End Get
    End Property

    Public Property Einschluss1() As Boolean
    Public Property Einschluss2() As Boolean

    Private ReadOnly m_BSEinschluss1 As Decimal
    Public ReadOnly Property BSEinschluss1() As Decimal
        Get
            If Einschluss1 Then Return m_BSEinschluss1
            Return 0
        End Get
    End Property

    Private ReadOnly m_BSEinschluss2 As Decimal
    Public ReadOnly Property BSEinschluss2() As Decimal
        Get
            If Einschluss2 Then Return m_BSEinschluss2
            Return 0
        End Get
    End Property

    Public Property VSUEinschluss1() As Decimal
    Public Property VSUEinschluss2() As Decimal
    ''' <summary>
    ''' Inclusions use their own sums insured, not VSU. Example: 50000 × 0.5 / 1000 = 25.00 in the
    ''' tariff variant.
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
    Public ReadOnly Property BeitragEinschluss1() As Decimal
        Get
            If Einschluss1 Then
                ' Tariffaktor is applied before the single rounding to cents. With the example
                ' above and factor 1.1, the result is 27.50.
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
    Public ReadOnly Property BeitragEinschluesseTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return BeitragEinschluss1Tarif + BeitragEinschluss2Tarif
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluesse() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return BeitragEinschluss1 + BeitragEinschluss2
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereEinschl() As Boolean
        Get
            ' Flags a selected inclusion whose premium works out to 0, for example when its sum
            ' insured or its loaded rate is 0.
            Return ProduktAktiv And ((Einschluss1 And BeitragEinschluss1 = 0) Or (Einschluss2 And BeitragEinschluss2 = 0))
        End Get
    End Property

    Public Property PauschaldeklarationBeruecksichtigen() As Boolean
    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal

    ''' <summary>
    ''' The entered amount is added unchanged, apart from rounding, to both totals; no Tariffaktor
    ''' applies. It counts only when the flat-declaration option is set.
    ''' </summary>
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0
            Return Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return GrundbeitragTarif + BeitragEinschluesseTarif + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return Grundbeitrag + BeitragEinschluesse + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    ''' <summary>
    ''' Uses the overridden NettojahresBeitrag, so tax is charged on the amount after the
    ''' contract-minimum factor.
    ''' </summary>
    Public Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            Return Round(NettojahresBeitrag * VersicherungssteuerSatz, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property BruttojahresBeitrag() As Decimal
        Get
            Return NettojahresBeitrag + VersicherungssteuerBetrag
        End Get
    End Property

    Public Overrides ReadOnly Property Nettozahlbeitrag() As Decimal
        Get
            ' The payment-mode surcharge is applied to the annual figure and rounded, then the
            ' result is divided by the number of instalments. Example: 1000 with a 0.03 surcharge
            ' and 12 instalments gives 1030 / 12 = 85.83.
            Return Round(Round(NettojahresBeitrag * (1 + ZahlweiseZuschlagSatz), 2) / ZahlweiseIntervall, 2)
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor() As Decimal
    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' Only factors above 1 take effect, so 0 (the default) and 1 both leave the inherited
            ' value unchanged. Example: factor 1.5 on 80.00 gives 120.00.
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property
    ''' <summary>
    ''' Exposes the inherited value before the factor, for example to show how much the contract
    ''' minimum added.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

    ''' <summary>
    ''' Alias that reads and writes the inherited Buendelnachlass flag, so both names always agree.
    ''' </summary>
    Public Property KomplettschutzNachlass() As Boolean
        Get
            Return Buendelnachlass
        End Get
        Set(ByVal value As Boolean)
            Buendelnachlass = value
        End Set
    End Property
    Public ReadOnly Property KomplettschutzNachlassBetrag() As Decimal
        Get
            Return BuendelnachlassBetrag
        End Get
    End Property

End Class
