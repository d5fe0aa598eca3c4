''' <summary>
''' Computes the annual premium for a building glass insurance line from per-mille base rates and
''' fractional rates for optional extras, all loaded from tariff nodes when the object is built.
''' Each component exists twice: a "Tarif" variant using the raw rate and a plain variant
''' multiplying the rate by the inherited Tariffaktor. Components flow upward: base premiums form
''' Grundbeitrag, extras are added into Zwischensumme, and the deductible and 624 discounts are
''' subtracted to give Gesamtbeitrag. NettoPraemie then lifts that result to the line minimum where
''' it applies, and NettojahresBeitrag scales the inherited result by a contract minimum factor.
''' </summary>
Public Class clsGebäudeGL
    Inherits clsVersicherung

    ''' <summary>
    ''' Per-mille rates for the two base covers, applied as VSU * rate / 1000.
    ''' </summary>
    Private ReadOnly BS_6211 As Decimal
    Private ReadOnly BS_6212 As Decimal
    ''' <summary>
    ''' Fractional rates for the four extras, each config value divided by 100, so a configured 0.3
    ''' becomes 0.003.
    ''' </summary>
    Private ReadOnly BS_EINSCHL(3) As Decimal

    ''' <summary>
    ''' Fixed rate for the fourth base cover; it is neither read from the tariff nor divided by 100
    ''' or 1000.
    ''' </summary>
    Private ReadOnly BS_GLAS_IV As Decimal
    Private ReadOnly NL_624 As Decimal
    Private ReadOnly BS_WERBEANLAGEN As Decimal
    Private ReadOnly BS_SONNENKOLLEKTOREN As Decimal
    Private ReadOnly BS_SONDERKOSTEN As Decimal
    ''' <summary>
    ''' Indexed by Selbstbehalt: slot 0 means no discount, and slots 1 to 3 hold the values from the
    ''' nodes whose SB attribute is 250, 500 and 1000. These are used as fractions directly, without
    ''' dividing by 100.
    ''' </summary>
    Private ReadOnly SB_RABATT(3) As Decimal

    ''' <summary>
    ''' All rates are read once here and stay fixed for the object's lifetime, so tariff changes
    ''' need a new instance.
    ''' </summary>
    Public Sub New()
        BS_6211 = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6211"))
        BS_6212 = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6212"))
        BS_EINSCHL(0) = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6221")) / 100
        BS_EINSCHL(1) = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6222")) / 100
        BS_EINSCHL(2) = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6223")) / 100
        BS_EINSCHL(3) = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_6224")) / 100
        BS_SONNENKOLLEKTOREN = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_623")) / 100
        BS_WERBEANLAGEN = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_631")) / 100
        BS_SONDERKOSTEN = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_632")) / 100
        NL_624 = MyDec(ReadNode("/Haupttarif/Gebaeude_Glaspauschal/BS_624")) / 100
        ' Slot 0 is set to zero explicitly so that Selbstbehalt = 0 yields no discount rather than
        ' a tariff lookup.
        SB_RABATT(0) = 0D
        SB_RABATT(1) = MyDec(ReadNode("/Haupttarif/Selbstbeteiligungsvarianten_Glaspauschal/Selbstbeteiligung[@SB='250']/BS"))
        SB_RABATT(2) = MyDec(ReadNode("/Haupttarif/Selbstbeteiligungsvarianten_Glaspauschal/Selbstbeteiligung[@SB='500']/BS"))
        SB_RABATT(3) = MyDec(ReadNode("/Haupttarif/Selbstbeteiligungsvarianten_Glaspauschal/Selbstbeteiligung[@SB='1000']/BS"))
        BS_GLAS_IV = 11.06D
        ' Sets the inherited line minimum, which the base class presumably turns into
        ' SpartenMBnachDNL, used by both premium properties below.
        Spartenmindestbeitrag = 15D
    End Sub

    Public Property Glas1 As Boolean

    ''' <summary>
    ''' Returns the rate only when the cover is selected, so every dependent amount drops to 0 when
    ''' Glas1 is False.
    ''' </summary>
    Public ReadOnly Property BS1Tarif() As Decimal
        Get
            If Glas1 Then
                Return BS_6211
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Applies Tariffaktor and rounds to 2 decimals, e.g. rate 1.50 with factor 1.10 gives 1.65.
    ''' </summary>
    Public ReadOnly Property BS1() As Decimal
        Get
            Return Round(BS1Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Per-mille premium on the inherited sum VSU, e.g. VSU 200000 at rate 1.65 gives 200000 * 1.65
    ''' / 1000 = 330.00.
    ''' </summary>
    Public ReadOnly Property Beitrag1Tarif() As Decimal
        Get
            Return Round(VSU * BS1Tarif / 1000, 2)
        End Get
    End Property

    Public ReadOnly Property Beitrag1() As Decimal
        Get
            Return Round(VSU * BS1 / 1000, 2)
        End Get
    End Property

    Public Property Glas2 As Boolean

    Public ReadOnly Property BS2Tarif() As Decimal
        Get
            If Glas2 Then
                Return BS_6212
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BS2() As Decimal
        Get
            Return Round(BS2Tarif * Tariffaktor, 2)
        End Get
    End Property

    Public ReadOnly Property Beitrag2Tarif() As Decimal
        Get
            Return Round(VSU * BS2Tarif / 1000, 2)
        End Get
    End Property

    Public ReadOnly Property Beitrag2() As Decimal
        Get
            Return Round(VSU * BS2 / 1000, 2)
        End Get
    End Property

    Public Property Glas4 As Boolean

    Public Property VSU4 As Decimal

    Public ReadOnly Property BS4Tarif() As Decimal
        Get
            If Glas4 Then
                Return BS_GLAS_IV
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BS4() As Decimal
        Get
            Return Round(BS4Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other base covers, VSU4 is multiplied by the rate directly, with no division by
    ''' 1000 and no rounding at this step.
    ''' </summary>
    Public ReadOnly Property Beitrag4Tarif() As Decimal
        Get
            Return VSU4 * BS4Tarif
        End Get
    End Property

    Public ReadOnly Property Beitrag4() As Decimal
        Get
            Return VSU4 * BS4
        End Get
    End Property

    ''' <summary>
    ''' Sum of the three base covers in raw-rate form; the plain Grundbeitrag below mirrors it with
    ''' the Tariffaktor-adjusted amounts.
    ''' </summary>
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            Return Beitrag1Tarif + Beitrag2Tarif + Beitrag4Tarif
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            Return Beitrag1 + Beitrag2 + Beitrag4
        End Get
    End Property

    Public Property Einschluss1 As Boolean

    Public Property VSUEinschluss1 As Decimal

    ''' <summary>
    ''' The four extras follow one pattern: the rate when selected, otherwise 0, then multiplied by
    ''' the extra's own sum rather than VSU.
    ''' </summary>
    Public ReadOnly Property BSEinschluss1Tarif() As Decimal
        Get
            If Einschluss1 Then
                Return BS_EINSCHL(0)
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Rounded to 4 decimals because these rates are fractions, e.g. 0.003 * 1.2 = 0.0036; at 2
    ''' decimals this would collapse to 0.00.
    ''' </summary>
    Public ReadOnly Property BSEinschluss1() As Decimal
        Get
            Return Round(BSEinschluss1Tarif * Tariffaktor, 4)
        End Get
    End Property

    ''' <summary>
    ''' The premium is sum times fraction, rounded to cents, e.g. 5000 * 0.0036 = 18.00.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1Tarif() As Decimal
        Get
            Return Round(VSUEinschluss1 * BSEinschluss1Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss1() As Decimal
        Get
            Return Round(VSUEinschluss1 * BSEinschluss1, 2)
        End Get
    End Property

    Public Property Einschluss2 As Boolean

    Public Property VSUEinschluss2 As Decimal

    Public ReadOnly Property BSEinschluss2Tarif() As Decimal
        Get
            If Einschluss2 Then
                Return BS_EINSCHL(1)
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss2() As Decimal
        Get
            Return Round(BSEinschluss2Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2Tarif() As Decimal
        Get
            Return Round(VSUEinschluss2 * BSEinschluss2Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2() As Decimal
        Get
            Return Round(VSUEinschluss2 * BSEinschluss2, 2)
        End Get
    End Property

    Public Property Einschluss3 As Boolean

    Public Property VSUEinschluss3 As Decimal

    Public ReadOnly Property BSEinschluss3Tarif() As Decimal
        Get
            If Einschluss3 Then
                Return BS_EINSCHL(2)
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss3() As Decimal
        Get
            Return Round(BSEinschluss3Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss3Tarif() As Decimal
        Get
            Return Round(VSUEinschluss3 * BSEinschluss3Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss3() As Decimal
        Get
            Return Round(VSUEinschluss3 * BSEinschluss3, 2)
        End Get
    End Property

    Public Property Einschluss4 As Boolean

    Public Property VSUEinschluss4 As Decimal

    Public ReadOnly Property BSEinschluss4Tarif() As Decimal
        Get
            If Einschluss4 Then
                Return BS_EINSCHL(3)
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss4() As Decimal
        Get
            Return Round(BSEinschluss4Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss4Tarif() As Decimal
        Get
            Return Round(VSUEinschluss4 * BSEinschluss4Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss4() As Decimal
        Get
            Return Round(VSUEinschluss4 * BSEinschluss4, 2)
        End Get
    End Property

    ''' <summary>
    ''' These totals add the four extras only; Zwischensumme adds the same terms individually
    ''' together with WA, SK and SOKO.
    ''' </summary>
    Public ReadOnly Property BeitragEinschlussTarif() As Decimal
        Get
            Return BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss3Tarif + BeitragEinschluss4Tarif
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss() As Decimal
        Get
            Return BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss3 + BeitragEinschluss4
        End Get
    End Property

    Public Property EinschlussWA As Boolean

    Public Property VSUEinschlussWA As Decimal

    Public ReadOnly Property BSEinschlussWATarif() As Decimal
        Get
            If EinschlussWA Then
                Return BS_WERBEANLAGEN
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschlussWA() As Decimal
        Get
            Return Round(BSEinschlussWATarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussWATarif() As Decimal
        Get
            Return Round(VSUEinschlussWA * BSEinschlussWATarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussWA() As Decimal
        Get
            Return Round(VSUEinschlussWA * BSEinschlussWA, 2)
        End Get
    End Property

    Public Property EinschlussSK As Boolean

    Public Property VSUEinschlussSK As Decimal

    Public ReadOnly Property BSEinschlussSKTarif() As Decimal
        Get
            If EinschlussSK Then
                Return BS_SONNENKOLLEKTOREN
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschlussSK() As Decimal
        Get
            Return Round(BSEinschlussSKTarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSKTarif() As Decimal
        Get
            Return Round(VSUEinschlussSK * BSEinschlussSKTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSK() As Decimal
        Get
            Return Round(VSUEinschlussSK * BSEinschlussSK, 2)
        End Get
    End Property

    Public Property EinschlussSOKO As Boolean

    Public Property VSUEinschlussSOKO As Decimal

    Public ReadOnly Property BSEinschlussSOKOTarif() As Decimal
        Get
            ' The special-cost rate applies only when the WA extra is also selected; SOKO alone
            ' prices at 0 even with a sum set.
            If EinschlussWA And EinschlussSOKO Then
                Return BS_SONDERKOSTEN
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschlussSOKO() As Decimal
        Get
            Return Round(BSEinschlussSOKOTarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSOKOTarif() As Decimal
        Get
            Return Round(VSUEinschlussSOKO * BSEinschlussSOKOTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSOKO() As Decimal
        Get
            Return Round(VSUEinschlussSOKO * BSEinschlussSOKO, 2)
        End Get
    End Property

    ''' <summary>
    ''' Everything before discounts, in raw-rate form: base covers plus all seven extras.
    ''' </summary>
    Public ReadOnly Property ZwischensummeTarif() As Decimal
        Get
            Return GrundbeitragTarif + BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss3Tarif + BeitragEinschluss4Tarif + BeitragEinschlussWATarif + BeitragEinschlussSKTarif + BeitragEinschlussSOKOTarif
        End Get
    End Property

    Public ReadOnly Property Zwischensumme() As Decimal
        Get
            Return Grundbeitrag + BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss3 + BeitragEinschluss4 + BeitragEinschlussWA + BeitragEinschlussSK + BeitragEinschlussSOKO
        End Get
    End Property

    ''' <summary>
    ''' The base for the deductible discount covers only the base premium, WA and SK (the four
    ''' numbered extras and SOKO are left out) and is first reduced by the 624 rate. For example,
    ''' 400.00 with a 624 rate of 0.10 gives 360.00.
    ''' </summary>
    Public ReadOnly Property RabattfähigeZwischensummeTarif() As Decimal
        Get
            Return Round((GrundbeitragTarif + BeitragEinschlussWATarif + BeitragEinschlussSKTarif) * (1 - Nachlass624Satz), 2)
        End Get
    End Property

    Public ReadOnly Property RabattfähigeZwischensumme() As Decimal
        Get
            Return Round((Grundbeitrag + BeitragEinschlussWA + BeitragEinschlussSK) * (1 - Nachlass624Satz), 2)
        End Get
    End Property

    Public Property Selbstbehalt As Short

    ''' <summary>
    ''' Maps the chosen deductible level to its discount rate; any value outside 0 to 3 falls back
    ''' to no discount instead of raising an index error.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattSatz() As Decimal
        Get
            If Selbstbehalt >= 0 And Selbstbehalt <= 3 Then
                Return SB_RABATT(Selbstbehalt)
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' For example, a base of 360.00 with a rate of 0.10 gives a discount of 36.00.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattBetragTarif() As Decimal
        Get
            Return Round(RabattfähigeZwischensummeTarif * SelbstbehaltRabattSatz, 2)
        End Get
    End Property

    Public ReadOnly Property SelbstbehaltRabattBetrag() As Decimal
        Get
            Return Round(RabattfähigeZwischensumme * SelbstbehaltRabattSatz, 2)
        End Get
    End Property

    Public Property Nachlass624 As Boolean

    ''' <summary>
    ''' Shared by both discounts: it reduces the deductible base and also sets the 624 discount
    ''' amount.
    ''' </summary>
    Public ReadOnly Property Nachlass624Satz() As Decimal
        Get
            If Nachlass624 Then
                Return NL_624
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Unlike the deductible discount, this applies to the whole Zwischensumme, including every
    ''' extra.
    ''' </summary>
    Public ReadOnly Property Nachlass624BetragTarif() As Decimal
        Get
            Return Round(ZwischensummeTarif * Nachlass624Satz, 2)
        End Get
    End Property

    Public ReadOnly Property Nachlass624Betrag() As Decimal
        Get
            Return Round(Zwischensumme * Nachlass624Satz, 2)
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor As Decimal

    ''' <summary>
    ''' Scales the inherited net annual premium by the contract minimum factor.
    ''' </summary>
    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' Only factors above 1 apply; the default 0, or any factor of 1 or less, leaves the
            ' inherited value unchanged.
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' Exposes the inherited value before scaling, so callers can show both figures.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

    ''' <summary>
    ''' Subtotal minus both discounts. For example, 450.00 - 36.00 - 45.00 = 369.00.
    ''' </summary>
    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            Return ZwischensummeTarif - SelbstbehaltRabattBetragTarif - Nachlass624BetragTarif
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            Return Zwischensumme - SelbstbehaltRabattBetrag - Nachlass624Betrag
        End Get
    End Property

    ''' <summary>
    ''' Picks the net premium in a fixed order: a preset inherited value first, then an applied
    ''' minimum premium, then the computed Gesamtbeitrag. The line minimum can lift the preset value
    ''' or Gesamtbeitrag, but never the applied Mindestbeitrag.
    ''' </summary>
    Public Overrides ReadOnly Property NettoPraemie() As Decimal
        Get
            ' A non-zero m_NettoPraemie takes precedence over the whole calculation and is only
            ' raised to the line minimum when that minimum is positive.
            If m_NettoPraemie <> 0 Then
                If m_NettoPraemie < SpartenMBnachDNL And SpartenMBnachDNL > 0 Then
                    Return SpartenMBnachDNL
                Else
                    Return m_NettoPraemie
                End If
            Else
                If MindestbeitragAngewendet Then
                    Return Mindestbeitrag
                Else
                    ' And binds tighter than Or, so the line minimum applies when Gesamtbeitrag is
                    ' positive, or when VSU is positive and at least one base cover is selected. A
                    ' contract with nothing priced and no base cover stays at 0 instead of being
                    ' charged the minimum.
                    If Gesamtbeitrag < SpartenMBnachDNL And SpartenMBnachDNL > 0 And (Gesamtbeitrag > 0 Or VSU > 0 And (Glas1 Or Glas2 Or Glas4)) Then
                        Return SpartenMBnachDNL
                    Else
                        Return Gesamtbeitrag
                    End If
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Shadows hides the base member of the same name, so calls made through a clsVersicherung
    ''' reference reach the base version, not this one.
    ''' </summary>
    Public Overridable Shadows ReadOnly Property NettoPraemieTarif() As Decimal
        Get
            ' Unlike NettoPraemie, an applied tariff minimum is still lifted to the line minimum
            ' when it is lower.
            If MindestbeitragAngewendetTarif Then
                If MindestbeitragTarif < SpartenMBnachDNL And SpartenMBnachDNL > 0 Then
                    Return SpartenMBnachDNL
                Else
                    Return MindestbeitragTarif
                End If
            Else
                ' Uses the same zero guard as NettoPraemie, with the raw-rate Gesamtbeitrag in
                ' place of the adjusted one.
                If GesamtbeitragTarif < SpartenMBnachDNL And SpartenMBnachDNL > 0 And (GesamtbeitragTarif > 0 Or VSU > 0 And (Glas1 Or Glas2 Or Glas4)) Then
                    Return SpartenMBnachDNL
                Else
                    Return GesamtbeitragTarif
                End If
            End If
        End Get
    End Property

End Class
