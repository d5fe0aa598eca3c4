' Calculates the storm/hail building-insurance premium. The constructor loads zone, special-hazard
' and deductible rates from the tariff XML. Each rate exists twice: a "Tarif" list value and an
' applied value scaled by Tariffaktor and adjusted by individual rate, discount or surcharge. Base
' rate, special-hazard surcharges and elementary rate are summed, the deductible rebate is
' subtracted, and the result is multiplied by VSU per thousand to give Grundbeitrag. The annual
' net, tax, gross and instalment amounts are derived from that. While ProduktAktiv is false, most
' premium properties return 0.
Option Strict Off
Option Explicit On

Public Class clsGebäudeST
    Inherits clsVersicherung

    ''' <summary>
    ''' Per-zone elementary rates, selected by ZoneElementar in BSElementarTarif.
    ''' </summary>
    Private ReadOnly m_bsElementar1 As Decimal
    Private ReadOnly m_bsElementar2 As Decimal
    Private ReadOnly m_bsElementar3 As Decimal
    ''' <summary>
    ''' Rates returned by Zuschlagssatz5Tarif when GebäudeOffen is neither 1 nor 2, chosen by
    ''' building age.
    ''' </summary>
    Private ReadOnly m_bsGefahr5b20 As Decimal
    Private ReadOnly m_bsGefahr5a20 As Decimal
    Private ReadOnly m_bsGefahr6 As Decimal
    Public Property IsSilo As Boolean
    ''' <summary>
    ''' Deductible rebates in percent. Index 0 is the no-deductible case and stays 0; indexes 1 to 4
    ''' match the four deductible amounts in SelbstbehaltRabattSatz.
    ''' </summary>
    Private ReadOnly SELBSTBEHALTRABATTE(4) As Decimal
    Public Property ZoneST As Short

    Public Sub New()
    
        Me.ZoneST = 0
        Me.ZoneElementar = 0
        Me.m_bsGefahr1 = 0
        Me.m_bsElementar1 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='1']"))
        Me.m_bsElementar2 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='2']"))
        Me.m_bsElementar3 = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Gebaeude/BS_ST[@Zone='3']"))
        Me.m_bsGefahr5b20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425a_ST"))
        Me.m_bsGefahr5a20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425b_ST"))
        Me.m_bsGefahr6 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_426_ST"))

        Me.SELBSTBEHALTRABATTE(0) = 0
        ' The tariff node holds a fraction, so multiplying by 100 gives a percent, and the rebate
        ' properties divide by 100 again. Example: 0.05 is stored as 5 and later applied as 0.05.
        Me.SELBSTBEHALTRABATTE(1) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='500']/ST")) * 100
        Me.SELBSTBEHALTRABATTE(2) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='1000']/ST")) * 100
        Me.SELBSTBEHALTRABATTE(3) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='1500']/ST")) * 100
        Me.SELBSTBEHALTRABATTE(4) = MyDec(ReadNode("/Haupttarif/Selbstbehalt_Gebaeude/Nachlass[@SB='2500']/ST")) * 100

        ' Rounds the derived rates to five decimal places. Premium amounts are rounded to 2
        ' separately.
        Genauigkeit = 5

        Spartenmindestbeitrag = 0
                
    End Sub

    Public Shared ReadOnly Property Produkt As String
        Get
            Return "Gebäudeversicherung Risiko Sturm/Hagel"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz As String
        Get
            Return "ST"
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerSatz As Decimal
        Get
            Return MyBase.m_Haupttarif.VersicherungssteuerSatz
        End Get
    End Property

    Public Property VSU_Versicherungssumme As Decimal
    Public Property VSU_Vorsorge As Decimal

    ''' <summary>
    ''' The total sum insured is read-only by design. Callers set VSU_Versicherungssumme and
    ''' VSU_Vorsorge, and assigning VSU raises a runtime error.
    ''' </summary>
    Public Overrides Property VSU As Decimal
        Get
            Return VSU_Versicherungssumme + VSU_Vorsorge
        End Get
        Set(value As Decimal)
            Err.Raise(-2147221501, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

    '1 - Gebäude ist nicht überwiegend / ganz geschlossen
    '2 - Ganz oder überwiegend geschlossene Gebäude oder Landwirtschaftliche Nebengebäude
    Public Property GebäudeOffen As Short

    Public Overrides ReadOnly Property BSTarif As Decimal
        Get
            ' An inactive product yields 0, which makes every rate and premium built on BSTarif 0
            ' as well.
            If Not ProduktAktiv Then Return 0

            Dim siloZuschlag As Decimal = 0
            If Me.IsSilo Then siloZuschlag = 10

            ' When the inherited tariff rate is 0, the individually entered rate is used instead,
            ' and the silo surcharge is not added.
            If MyBase.BSTarif = 0 Then Return BSindividuell

            ' The silo surcharge adds a flat 10 to the base rate, not a percentage. Example: base
            ' 2.5 with IsSilo becomes 12.5.
            Return Round(MyBase.BSTarif + siloZuschlag, 5)
        End Get
    End Property

    Public Property BSindividuell As Decimal
    Public Property BSNachlass As Decimal
    Public Property BSZuschlag As Decimal

    Public ReadOnly Property BSBasis As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' Reference rate for BSAbweichung: the tariff rate scaled by Tariffaktor, without
            ' individual rate, discount or surcharge.
            Return Round(Me.BSTarif * Me.Tariffaktor, Me.Genauigkeit)
        End Get
    End Property

    Public Overrides ReadOnly Property BS As Decimal
        Get
            If Not ProduktAktiv Then Return 0            
            ' Starts from the scaled tariff rate; a nonzero BSindividuell replaces it. The
            ' discount/surcharge term is always computed on the scaled tariff rate, even when an
            ' individual rate is set. Example: BSTarif 2, Tariffaktor 1.1, BSZuschlag 0.1 gives
            ' 2.2 + 0.22 = 2.42; with BSindividuell 3 it gives 3.3 + 0.22 = 3.52.
            Dim ret As Decimal = Round(Me.BSTarif * Me.Tariffaktor, Genauigkeit)
            If Me.BSindividuell <> 0 Then
                ret = Round(Me.BSindividuell * Me.Tariffaktor, Genauigkeit)
            End If
            If Me.BSNachlass <> 0 Or Me.BSZuschlag <> 0 Then
                ' BSZuschlag and BSNachlass are fractions: a BSZuschlag of 0.1 adds 10 % of the
                ' scaled tariff rate.
                ret = ret + Round(Round(Me.BSTarif * Me.Tariffaktor, Genauigkeit) * (Me.BSZuschlag - Me.BSNachlass), Genauigkeit)
            End If
            Return ret
        End Get
    End Property

    Public ReadOnly Property BSAbweichung As Decimal
        Get
            If BSBasis <> 0 Then
                ' Relative deviation of the applied rate from the reference. Example: BS 2.42
                ' against BSBasis 2.2 gives 0.1. It returns 0 when the reference is 0, so there is
                ' no division.
                Return (BS / BSBasis) - 1
            End If
            Return 0
        End Get
    End Property

    Public Property Selbstbehalt As String
    Public ReadOnly Property SelbstbehaltRabattSatz As Decimal
        Get
            ' Accepts several spellings of each deductible (with €, EUR, German thousands
            ' separator or plain digits). "500" has no separator form. Any other text, including
            ' Nothing, maps to the zero rebate.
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
            ' The rebate applies to the base rate plus special-hazard surcharges, not to the
            ' elementary rate. Example: (2 + 0.5) with 5 % gives 0.125.
            Return Round((Me.BSTarif + Me.BSZuschlagBesGefahrenTarif) * (Me.SelbstbehaltRabattSatz / 100), Me.Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSSelbstbehaltRabatt()
        Get
            Return Round((Me.BS + Me.BSZuschlagBesGefahren) * (Me.SelbstbehaltRabattSatz / 100), Me.Genauigkeit)
        End Get
    End Property

    Public Property Elementar As Boolean
    Public Property ZoneElementar As Short
    Public ReadOnly Property BSElementarTarif As Decimal
        Get
            ' The elementary rate counts only when Elementar is set and the product is active. An
            ' unknown zone, including the constructor's 0, falls back to zone 1.
            If Me.Elementar And ProduktAktiv Then
                Select Case Me.ZoneElementar
                    Case 1
                        Return Me.m_bsElementar1
                    Case 2
                        Return Me.m_bsElementar2
                    Case 3
                        Return Me.m_bsElementar3
                    Case Else
                        Return Me.m_bsElementar1
                End Select
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property BSElementar As Decimal
        Get
            Return Round(Me.BSElementarTarif * Me.Tariffaktor, Me.Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Thin wrappers: the elementary rate is currently the only additional hazard feeding into
    ''' Grundbeitrag.
    ''' </summary>
    Public ReadOnly Property BSZusaetzlicheGefahrenTarif As Decimal
        Get
            Return Me.BSElementarTarif
        End Get
    End Property

    Public ReadOnly Property BSZusaetzlicheGefahren As Decimal
        Get
            Return Me.BSElementar
        End Get
    End Property

    Public Property Zuschlag1 As Boolean
    Private ReadOnly m_bsGefahr1 As Decimal
    Public Property Zuschlag4 As Boolean
    Public Property Zuschlag5 As Boolean
    Public Property Zuschlag6 As Boolean
    Public Property Zuschlagssatz4 As Decimal
    ''' <summary>
    ''' Percent surcharge applied to the base rate through Zuschlagssatz. The gating on Zuschlag1 is
    ''' repeated in Zuschlagssatz.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz1 As Decimal
        Get
            If Zuschlag1 Then
                Return m_bsGefahr1
            End If
            Return 0
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz5Tarif As Decimal
        Get
            If Zuschlag5 Then
                ' GebäudeOffen values 1 and 2 both use fixed rates chosen only by building age.
                ' Any other value uses the tariff-loaded rates.
                Select Case GebäudeOffen
                    Case 1
                        If GebäudeAlterÜber20Jahre Then
                            Return 6.93D
                        Else
                            Return 1.85D
                        End If
                    Case 2
                        If GebäudeAlterÜber20Jahre Then
                            Return 6.93D
                        Else
                            Return 1.85D
                        End If
                    Case Else
                        If GebäudeAlterÜber20Jahre Then
                            Return m_bsGefahr5a20
                        Else
                            Return m_bsGefahr5b20
                        End If
                End Select
            Else
                Return 0
            End If
        End Get
    End Property


    Public ReadOnly Property Zuschlagssatz5 As Decimal
        Get
            ' Scales the hazard-5 list rate by Tariffaktor, the same way BSElementar scales the
            ' elementary rate.
            Return Round(Me.Zuschlagssatz5Tarif * Me.Tariffaktor, Me.Genauigkeit)
        End Get
    End Property

    Public Property GebäudeAlterÜber20Jahre As Boolean
    Public ReadOnly Property Zuschlagssatz6Tarif As Decimal
        Get
            If Zuschlag6 Then
                Return m_bsGefahr6
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz6 As Decimal
        Get
            Return Round(Zuschlagssatz6Tarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Sums the percentage surcharges (1 and 4). Hazards 5 and 6 are absolute per-thousand rates
    ''' added separately in BSZuschlagBesGefahren.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz As Decimal
        Get
            Dim ret As Decimal = 0
            If Zuschlag1 Then
                ret = ret + Zuschlagssatz1
            End If
            If Zuschlag4 Then
                ret = ret + Zuschlagssatz4
            End If
            Return ret
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif
        Get
            ' Percentage surcharges are applied to the base rate, and the absolute rates for
            ' hazards 5 and 6 are added on top. Example: BSTarif 2, Zuschlagssatz 10, hazard 5
            ' rate 1.85 gives 0.2 + 1.85 = 2.05.
            Return Round(((BSTarif * (Zuschlagssatz / 100)) + Zuschlagssatz5Tarif + Zuschlagssatz6Tarif), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren
        Get
            Return Round(((BS * (Zuschlagssatz / 100)) + Zuschlagssatz5 + Zuschlagssatz6), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren As Boolean
        Get
            ' Flags a calculation as invalid when a selected special hazard has no rate: surcharge
            ' 4 without a manual percent, or hazards 5 or 6 whose rate resolves to 0. Zuschlag1 is
            ' not checked here.
            Return ProduktAktiv And (((Me.Zuschlag4 And Me.Zuschlagssatz4 = 0) Or
                (Me.Zuschlag5 And Me.Zuschlagssatz5Tarif = 0) Or
                (Me.Zuschlag6 And Me.Zuschlagssatz6Tarif = 0)))
        End Get
    End Property

    Public Overrides ReadOnly Property GrundbeitragTarif As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' The rates are per thousand of the sum insured. Example: VSU 200000 with a net rate
            ' of 3 gives 600.00. Rounding happens only after the division, to whole cents.
            Return Round((Me.VSU * (Me.BSTarif + Me.BSZuschlagBesGefahrenTarif + Me.BSZusaetzlicheGefahrenTarif - Me.BSSelbstbehaltRabattTarif)) / 1000, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return Round((Me.VSU * (Me.BS + Me.BSZuschlagBesGefahren + Me.BSZusaetzlicheGefahren - Me.BSSelbstbehaltRabatt)) / 1000, 2)
        End Get
    End Property

    Public Property PauschaldeklarationBeruecksichtigen As Boolean
    Public Property ErhoehungEntschaedigungsgrenzenTarif As Decimal
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen As Decimal
        Get
            ' The extra amount for raised compensation limits is added only when a flat-rate
            ' declaration is to be considered. It is the same entered value for both the tariff
            ' and the applied total.
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0
            Return Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property GesamtbeitragTarif As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return GrundbeitragTarif + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerBetrag As Decimal
        Get
            ' Tax is computed on the overridden annual net, so it includes any
            ' minimum-contribution factor.
            Return Round(Me.NettojahresBeitrag * Me.VersicherungssteuerSatz, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property BruttojahresBeitrag As Decimal
        Get
            Return Me.NettojahresBeitrag + Me.VersicherungssteuerBetrag
        End Get
    End Property

    Public Overrides ReadOnly Property Nettozahlbeitrag As Decimal
        Get
            ' The payment-mode surcharge is applied to the annual net and rounded, then split per
            ' instalment and rounded again. Example: 600 with 3 % and quarterly payment gives
            ' 618.00 / 4 = 154.50.
            Return Round(((Round(Me.NettojahresBeitrag * (1 + Me.ZahlweiseZuschlagSatz), 2)) / Me.ZahlweiseIntervall), 2)
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor As Decimal
    Public Overrides ReadOnly Property NettojahresBeitrag As Decimal
        Get
            ' Only factors above 1 raise the premium; 0, the default, or any factor up to 1 leaves
            ' the inherited value unchanged. Example: 500 × 1.2 = 600.00.
            If Me.VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * Me.VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag As Decimal
        Get
            ' Exposes the inherited value so callers can show the premium before the
            ' minimum-contribution factor is applied.
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

    ''' <summary>
    ''' Alias for the inherited bundle discount flag and amount, under this product's own naming.
    ''' </summary>
    Public Property KomplettschutzNachlass As Boolean
        Get
            Return Me.Buendelnachlass
        End Get
        Set(value As Boolean)
            Me.Buendelnachlass = value
        End Set
    End Property

    Public ReadOnly Property KomplettschutzNachlassBetrag As Decimal
        Get
            Return Me.BuendelnachlassBetrag
        End Get
    End Property

End Class
