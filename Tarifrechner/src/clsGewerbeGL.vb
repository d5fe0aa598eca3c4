''' <summary>
''' Computes glass insurance premiums for a business risk in two parallel forms: a list-rate form
''' (the properties ending in Tarif) and a form in which each rate is first multiplied by
''' Tariffaktor and rounded. The constructor reads the fixed rates once: the nine numbered
''' extensions, the WA, SK and SOKO extensions, and the Selbstbehalt discounts. The four glass
''' positions get their rates only when Betriebsart is assigned, so Betriebsart must be set before
''' any premium is read. Every premium property recomputes from the current inputs on each read, and
''' nothing is cached. The four glass premiums add up to Grundbeitrag, the extensions are added to
''' give Zwischensumme, and the Selbstbehalt discount is subtracted to give Gesamtbeitrag;
''' NettojahresBeitrag and NettoPraemie then apply a contract factor and minimum-premium choices.
''' </summary>
Public Class clsGewerbeGL
    Inherits clsVersicherung

    ''' <summary>
    ''' Rate for glass position 1, loaded per Betriebsart; it stays 0 until Betriebsart is first
    ''' assigned.
    ''' </summary>
    Private BS_GLAS_I As Decimal
    ''' <summary>
    ''' Inclusive upper bounds of VSU2 for bands 0, 1 and 2 in Staffel2; any VSU2 above the third
    ''' bound falls into band 3.
    ''' </summary>
    Private Const GLAS_II_SCHWELLE1 As Decimal = 60
    Private Const GLAS_II_SCHWELLE2 As Decimal = 300
    Private Const GLAS_II_SCHWELLE3 As Decimal = 1200
    ''' <summary>
    ''' Rates of glass position 2 by band, indexed by Staffel2; only indexes 0 to 3 are filled and
    ''' read.
    ''' </summary>
    Private BS_GLAS_II() As Decimal = New Decimal(4) {}
    ''' <summary>
    ''' Minimum premiums of position 2 per band, written as fixed amounts on every reload; band 0
    ''' has a minimum of 0.
    ''' </summary>
    Private MIN_GLAS_II() As Decimal = New Decimal(4) {}
    ''' <summary>
    ''' Inclusive upper bounds of VSU3 for bands 0 and 1 in Staffel3; larger sums use band 2.
    ''' </summary>
    Private Const GLAS_III_SCHWELLE1 As Decimal = 250000
    Private Const GLAS_III_SCHWELLE2 As Decimal = 1000000
    ''' <summary>
    ''' Per-mille rates of glass position 3 by band (Beitrag3 divides by 1000); indexes 0 to 2 are
    ''' used.
    ''' </summary>
    Private BS_GLAS_III() As Decimal = New Decimal(3) {}
    ''' <summary>
    ''' Minimums of position 3 per band; band 0 is 0, and any band whose rate equals band 0's rate
    ''' also gets 0.
    ''' </summary>
    Private MIN_GLAS_III() As Decimal = New Decimal(3) {}
    ''' <summary>
    ''' Rate for glass position 4, loaded per Betriebsart together with BS_GLAS_I.
    ''' </summary>
    Private BS_GLAS_IV As Decimal
    ''' <summary>
    ''' Rates of the nine numbered extensions, stored as the read value divided by 100 so that a
    ''' premium is simply VSU times rate; index i belongs to Einschluss i+1.
    ''' </summary>
    Private ReadOnly BS_EINSCHL() As Decimal
    ''' <summary>
    ''' Fixed rates of the WA, SK and SOKO extensions, also divided by 100 on load; unlike the glass
    ''' rates they do not depend on Betriebsart.
    ''' </summary>
    Private ReadOnly BS_WERBEANLAGEN As Decimal
    Private ReadOnly BS_SONNENKOLLEKTOREN As Decimal
    Private ReadOnly BS_SONDERKOSTEN As Decimal
    ''' <summary>
    ''' Discount rates for Selbstbehalt levels 0 to 3; level 0 is fixed at no discount.
    ''' </summary>
    Private ReadOnly SB_RABATT() As Decimal

    ''' <summary>
    ''' Reads the rates that do not depend on Betriebsart. Ziffer 1 to 9 go to BS_EINSCHL(0) to
    ''' BS_EINSCHL(8), each divided by 100, so a stored value of 0.5 becomes a rate of 0.005.
    ''' </summary>
    Public Sub New()
        BS_EINSCHL = New Decimal(9) {}
        For i As Int16 = 0 To 8
            BS_EINSCHL(i) = MyDec(ReadNode("/Haupttarif/Glas[@Ziffer='" & CStr(i + 1) & "']/BS")) / 100
        Next
        BS_WERBEANLAGEN = MyDec(ReadNode("/Haupttarif/Glaswerbeanlagen/BS")) / 100
        BS_SONNENKOLLEKTOREN = MyDec(ReadNode("/Haupttarif/Glassonnenkollektoren/BS")) / 100
        BS_SONDERKOSTEN = MyDec(ReadNode("/Haupttarif/GlasSonderkosten/BS")) / 100
        ' Level 0 is hard-coded to zero; only levels 1 to 3 come from the tariff data.
        SB_RABATT = New Decimal(3) {}
        SB_RABATT(0) = 0
        For i As Int16 = 1 To 3
            SB_RABATT(i) = MyDec(ReadNode("/Haupttarif/GlasSB[@SB='" & CStr(i) & "']/Rabatt")) / 100
        Next

        ' Spartenmindestbeitrag is set to a fixed 15 here and is not reloaded per Betriebsart.
        Spartenmindestbeitrag = 15
    End Sub

    'Stammdaten zum Tarif
    Public Property Betriebsart() As String
        Get
            Return m_sBetriebsart
        End Get
        Set(ByVal Value As String)
            ' The value is stored first because LadeBeitragssaetze builds its queries from the
            ' Betriebsart getter.
            m_sBetriebsart = Value
            ' Each assignment reloads every glass-position rate at once, so changing Betriebsart
            ' changes all later premium reads.
            LadeBeitragssaetze()
        End Set
    End Property

    Private m_sBetriebsart As String

    ''' <summary>
    ''' Loads the rates of the four glass positions for the current Betriebsart. Positions 1 and 4
    ''' are read without a guard. Positions 2 and 3 each sit in a Try, so an exception while reading
    ''' any band resets all bands of that position to zero and no partly filled set is left behind.
    ''' </summary>
    Private Sub LadeBeitragssaetze()
        BS_GLAS_I = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Glasfläche[@Fläche='bis10qm']"))

        Try
            BS_GLAS_II(0) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Nutzfläche[@Fläche='bis60qm']"))
            BS_GLAS_II(1) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Nutzfläche[@Fläche='bis300qm']"))
            BS_GLAS_II(2) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Nutzfläche[@Fläche='bis1200qm']"))
            BS_GLAS_II(3) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Nutzfläche[@Fläche='über1200qm']"))
        Catch ex As Exception
            BS_GLAS_II(0) = 0
            BS_GLAS_II(1) = 0
            BS_GLAS_II(2) = 0
            BS_GLAS_II(3) = 0
        End Try
        ' These minimums are fixed amounts, independent of Betriebsart, and are rewritten on every
        ' reload.
        MIN_GLAS_II(0) = 0
        MIN_GLAS_II(1) = 60
        MIN_GLAS_II(2) = 213.3D
        MIN_GLAS_II(3) = 758.4D

        Try
            BS_GLAS_III(0) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Versicherungssumme[@VSU='250000']"))
            BS_GLAS_III(1) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Versicherungssumme[@VSU='1000000']"))
            BS_GLAS_III(2) = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Versicherungssumme[@VSU='2500000']"))
        Catch ex As Exception
            BS_GLAS_III(0) = 0
            BS_GLAS_III(1) = 0
            BS_GLAS_III(2) = 0
        End Try
        MIN_GLAS_III(0) = 0
        MIN_GLAS_III(1) = 217.25D
        MIN_GLAS_III(2) = 553
        ' When a band's rate equals band 0's rate, that band's minimum drops to band 0's minimum
        ' of zero. This also covers the fallback where all three rates were reset to zero, so no
        ' minimum applies in that case.
        If BS_GLAS_III(0) = BS_GLAS_III(1) Then MIN_GLAS_III(1) = MIN_GLAS_III(0)
        If BS_GLAS_III(0) = BS_GLAS_III(2) Then MIN_GLAS_III(2) = MIN_GLAS_III(0)

        BS_GLAS_IV = MyDec(ReadNodeBetriebsart("/Risiko/Betriebsart[@Name='" & Betriebsart & "']/Glas/Glasfläche[@Fläche='über10qm']"))
    End Sub

    'Risikodaten
    'Glas 1 (Zeile 20)
    Public Property Glas1() As Boolean

    Public Property VSU1() As Decimal

    ''' <summary>
    ''' Gives the position-1 rate only while Glas1 is set; otherwise it returns 0, which makes both
    ''' position-1 premiums 0.
    ''' </summary>
    Public ReadOnly Property BS1Tarif() As Decimal
        Get
            If Me.Glas1 Then
                Return BS_GLAS_I
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Scaled rate is the list rate times Tariffaktor, rounded to 2 decimals; for example 1.235 ×
    ''' 1.1 = 1.3585 becomes 1.36.
    ''' </summary>
    Public ReadOnly Property BS1() As Decimal
        Get
            Return Round(BS1Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Premium is VSU1 times the rate, with no rounding and no minimum.
    ''' </summary>
    Public ReadOnly Property Beitrag1Tarif() As Decimal
        Get
            Return Me.VSU1 * Me.BS1Tarif
        End Get
    End Property

    ''' <summary>
    ''' Same product using the scaled rate, so it can differ from Beitrag1Tarif × Tariffaktor by the
    ''' rounding done in BS1.
    ''' </summary>
    Public ReadOnly Property Beitrag1() As Decimal
        Get
            Return Me.VSU1 * Me.BS1
        End Get
    End Property

    Public ReadOnly Property TarifierbarNachNutzflaeche() As Boolean
        Get
            Return False
        End Get
    End Property

    'Glas 2 (Zeile 21)
    Public Property Glas2() As Boolean

    Public Property VSU2() As Decimal

    ''' <summary>
    ''' Maps VSU2 to a band using inclusive bounds. Up to 60 gives band 0, above 60 up to 300 gives
    ''' band 1, above 300 up to 1200 gives band 2, and anything larger gives band 3. Zero or
    ''' negative values land in band 0.
    ''' </summary>
    Private ReadOnly Property Staffel2() As Int16
        Get
            If Me.VSU2 <= GLAS_II_SCHWELLE1 Then
                Return 0
            ElseIf Me.VSU2 <= GLAS_II_SCHWELLE2 Then
                Return 1
            ElseIf Me.VSU2 <= GLAS_II_SCHWELLE3 Then
                Return 2
            Else
                Return 3
            End If
        End Get
    End Property

    ''' <summary>
    ''' Band rate of position 2, or 0 when Glas2 is off.
    ''' </summary>
    Public ReadOnly Property BS2Tarif() As Decimal
        Get
            If Me.Glas2 Then
                Return BS_GLAS_II(Staffel2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BS2() As Decimal
        Get
            Return Round(BS2Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Band minimum, or 0 when Glas2 is off; for example VSU2 = 250 lands in band 1, whose minimum
    ''' is 60.
    ''' </summary>
    Public ReadOnly Property Min2Tarif() As Decimal
        Get
            If Me.Glas2 Then
                Return MIN_GLAS_II(Staffel2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property Min2() As Decimal
        Get
            Return Round(Min2Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Returns the larger of VSU2 × rate and the band minimum, without rounding. For example VSU2 =
    ''' 250 at a rate of 0.2 gives 50, which is below the band-1 minimum of 60, so 60 is returned.
    ''' </summary>
    Public ReadOnly Property Beitrag2Tarif() As Decimal
        Get
            If Me.VSU2 * Me.BS2Tarif < Me.Min2Tarif Then
                Return Me.Min2Tarif
            Else
                Return Me.VSU2 * Me.BS2Tarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same rule with both rate and minimum scaled by Tariffaktor, so the comparison is against
    ''' Min2 rather than Min2Tarif.
    ''' </summary>
    Public ReadOnly Property Beitrag2() As Decimal
        Get
            If Me.VSU2 * Me.BS2 < Me.Min2 Then
                Return Me.Min2
            Else
                Return Me.VSU2 * Me.BS2
            End If
        End Get
    End Property

    Public ReadOnly Property TarifierbarNachVSU() As Boolean
        Get
            Return False
        End Get
    End Property

    'Glas 3 (Zeile 22)
    Public Property Glas3() As Boolean

    Public Property VSU3() As Decimal

    ''' <summary>
    ''' Bands for VSU3 with inclusive bounds: up to 250000 gives band 0, up to 1000000 gives band 1,
    ''' and anything above gives band 2.
    ''' </summary>
    Private ReadOnly Property Staffel3() As Int16
        Get
            If Me.VSU3 <= GLAS_III_SCHWELLE1 Then
                Return 0
            ElseIf Me.VSU3 <= GLAS_III_SCHWELLE2 Then
                Return 1
            Else
                Return 2
            End If
        End Get
    End Property

    ''' <summary>
    ''' Band rate of position 3, or 0 when Glas3 is off, which together with Min3Tarif makes the
    ''' position-3 premium 0.
    ''' </summary>
    Public ReadOnly Property BS3Tarif() As Decimal
        Get
            If Me.Glas3 Then
                Return BS_GLAS_III(Staffel3)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BS3() As Decimal
        Get
            Return Round(BS3Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Band minimum of position 3, or 0 when Glas3 is off.
    ''' </summary>
    Public ReadOnly Property Min3Tarif() As Decimal
        Get
            If Me.Glas3 Then
                Return MIN_GLAS_III(Staffel3)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property Min3() As Decimal
        Get
            Return Round(Min3Tarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Position-3 rates are per mille: VSU3 × rate / 1000, rounded to 2 decimals, then raised to
    ''' the band minimum if below it. For example VSU3 = 500000 at 0.4 gives 200.00, which is under
    ''' band 1's 217.25, so 217.25 results, unless band 1's rate equals band 0's and the minimum was
    ''' zeroed.
    ''' </summary>
    Public ReadOnly Property Beitrag3Tarif() As Decimal
        Get
            If Round(Me.VSU3 * Me.BS3Tarif / 1000, 2) < Me.Min3Tarif Then
                Return Me.Min3Tarif
            Else
                Return Round(Me.VSU3 * Me.BS3Tarif / 1000, 2)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same per-mille rule applied to the scaled rate and the scaled minimum.
    ''' </summary>
    Public ReadOnly Property Beitrag3() As Decimal
        Get
            If Round(Me.VSU3 * Me.BS3 / 1000, 2) < Me.Min3 Then
                Return Me.Min3
            Else
                Return Round(Me.VSU3 * Me.BS3 / 1000, 2)
            End If
        End Get
    End Property

    'Glas 4 (Zeile 23)
    Public Property Glas4() As Boolean

    Public Property VSU4() As Decimal

    ''' <summary>
    ''' Position 4 works like position 1: a rate only while Glas4 is set, and an unrounded product
    ''' with no minimum.
    ''' </summary>
    Public ReadOnly Property BS4Tarif() As Decimal
        Get
            If Me.Glas4 Then
                Return BS_GLAS_IV
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BS4() As Decimal
        Get
            Return Round(BS4Tarif * Tariffaktor, 2)
        End Get
    End Property

    Public ReadOnly Property Beitrag4Tarif() As Decimal
        Get
            Return Me.VSU4 * Me.BS4Tarif
        End Get
    End Property

    Public ReadOnly Property Beitrag4() As Decimal
        Get
            Return Me.VSU4 * Me.BS4
        End Get
    End Property

    ''' <summary>
    ''' Sum of the four list-rate glass premiums; a position that is switched off adds 0 because
    ''' both its rate and its minimum are 0.
    ''' </summary>
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            Return Beitrag1Tarif + Beitrag2Tarif + Beitrag3Tarif + Beitrag4Tarif
        End Get
    End Property

    ''' <summary>
    ''' Same sum of the scaled premiums; since each is rounded separately, this need not equal
    ''' GrundbeitragTarif × Tariffaktor exactly.
    ''' </summary>
    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            Return Beitrag1 + Beitrag2 + Beitrag3 + Beitrag4
        End Get
    End Property

    'Einschlüsse (Zeile 31-40)
    'Einschluss 1 (Zeile 31)
    Public Property Einschluss1() As Boolean

    Public Property VSUEinschluss1() As Decimal

    ''' <summary>
    ''' Fractional rate of Ziffer 1 while Einschluss1 is set, otherwise 0.
    ''' </summary>
    Public ReadOnly Property BSEinschluss1Tarif() As Decimal
        Get
            If Me.Einschluss1 Then
                Return BS_EINSCHL(0)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Extension rates are scaled to 4 decimals rather than the 2 used for glass rates, which keeps
    ''' small fractional rates intact: 0.005 × 1.1 = 0.0055 stays 0.0055 instead of becoming 0.01.
    ''' </summary>
    Public ReadOnly Property BSEinschluss1() As Decimal
        Get
            Return Round(BSEinschluss1Tarif * Tariffaktor, 4)
        End Get
    End Property

    ''' <summary>
    ''' Premium is VSU times the fractional rate, rounded to cents; for example a VSU of 10000 at
    ''' 0.005 gives 50.00.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss1 * Me.BSEinschluss1Tarif, 2)
        End Get
    End Property

    ''' <summary>
    ''' Applies the 4-decimal scaled rate first, then rounds the resulting premium to 2 decimals.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1() As Decimal
        Get
            Return Round(Me.VSUEinschluss1 * Me.BSEinschluss1, 2)
        End Get
    End Property

    'Einschluss 2 (Zeile 32)
    Public Property Einschluss2() As Boolean

    Public Property VSUEinschluss2() As Decimal

    ''' <summary>
    ''' Einschluss2 follows the Einschluss1 pattern, reading BS_EINSCHL(1); each later numbered
    ''' block moves the index up by one.
    ''' </summary>
    Public ReadOnly Property BSEinschluss2Tarif() As Decimal
        Get
            If Me.Einschluss2 Then
                Return BS_EINSCHL(1)
            Else
                Return 0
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
            Return Round(Me.VSUEinschluss2 * Me.BSEinschluss2Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2() As Decimal
        Get
            Return Round(Me.VSUEinschluss2 * Me.BSEinschluss2, 2)
        End Get
    End Property

    'Einschluss 3 (Zeile 33)
    Public Property Einschluss3() As Boolean

    Public Property VSUEinschluss3() As Decimal

    Public ReadOnly Property BSEinschluss3Tarif() As Decimal
        Get
            If Me.Einschluss3 Then
                Return BS_EINSCHL(2)
            Else
                Return 0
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
            Return Round(Me.VSUEinschluss3 * Me.BSEinschluss3Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss3() As Decimal
        Get
            Return Round(Me.VSUEinschluss3 * Me.BSEinschluss3, 2)
        End Get
    End Property

    'Einschluss 4 (Zeile 34)
    Public Property Einschluss4() As Boolean

    Public Property VSUEinschluss4() As Decimal

    Public ReadOnly Property BSEinschluss4Tarif() As Decimal
        Get
            If Me.Einschluss4 Then
                Return BS_EINSCHL(3)
            Else
                Return 0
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
            Return Round(Me.VSUEinschluss4 * Me.BSEinschluss4Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss4() As Decimal
        Get
            Return Round(Me.VSUEinschluss4 * Me.BSEinschluss4, 2)
        End Get
    End Property

    'Einschluss 5 (Zeile 35)
    Public Property Einschluss5() As Boolean

    Public Property VSUEinschluss5() As Decimal

    Public ReadOnly Property BSEinschluss5Tarif() As Decimal
        Get
            If Me.Einschluss5 Then
                Return BS_EINSCHL(4)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss5() As Decimal
        Get
            Return Round(BSEinschluss5Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss5Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss5 * Me.BSEinschluss5Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss5() As Decimal
        Get
            Return Round(Me.VSUEinschluss5 * Me.BSEinschluss5, 2)
        End Get
    End Property

    'Einschluss 6 (Zeile 36)
    Public Property Einschluss6() As Boolean

    Public Property VSUEinschluss6() As Decimal

    Public ReadOnly Property BSEinschluss6Tarif() As Decimal
        Get
            If Me.Einschluss6 Then
                Return BS_EINSCHL(5)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss6() As Decimal
        Get
            Return Round(BSEinschluss6Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss6 * Me.BSEinschluss6Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6() As Decimal
        Get
            Return Round(Me.VSUEinschluss6 * Me.BSEinschluss6, 2)
        End Get
    End Property

    'Einschluss 7 (Zeile 37)
    Public Property Einschluss7() As Boolean

    Public Property VSUEinschluss7() As Decimal

    Public ReadOnly Property BSEinschluss7Tarif() As Decimal
        Get
            If Me.Einschluss7 Then
                Return BS_EINSCHL(6)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss7() As Decimal
        Get
            Return Round(BSEinschluss7Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss7Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss7 * Me.BSEinschluss7Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss7() As Decimal
        Get
            Return Round(Me.VSUEinschluss7 * Me.BSEinschluss7, 2)
        End Get
    End Property

    'Einschluss 8 (Zeile 38)
    Public Property Einschluss8() As Boolean

    Public Property VSUEinschluss8() As Decimal

    Public ReadOnly Property BSEinschluss8Tarif() As Decimal
        Get
            If Me.Einschluss8 Then
                Return BS_EINSCHL(7)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss8() As Decimal
        Get
            Return Round(BSEinschluss8Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss8Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss8 * Me.BSEinschluss8Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss8() As Decimal
        Get
            Return Round(Me.VSUEinschluss8 * Me.BSEinschluss8, 2)
        End Get
    End Property

    'Einschluss 9 (Zeile 39)
    Public Property Einschluss9() As Boolean

    Public Property VSUEinschluss9() As Decimal

    ''' <summary>
    ''' Ziffer 9 reads index 8, the last index the constructor fills.
    ''' </summary>
    Public ReadOnly Property BSEinschluss9Tarif() As Decimal
        Get
            If Me.Einschluss9 Then
                Return BS_EINSCHL(8)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BSEinschluss9() As Decimal
        Get
            Return Round(BSEinschluss9Tarif * Tariffaktor, 4)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss9Tarif() As Decimal
        Get
            Return Round(Me.VSUEinschluss9 * Me.BSEinschluss9Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss9() As Decimal
        Get
            Return Round(Me.VSUEinschluss9 * Me.BSEinschluss9, 2)
        End Get
    End Property

    'Einschluss Werbeanlagen (aus Handumdruck)
    Public Property EinschlussWA() As Boolean

    Public Property VSUEinschlussWA() As Decimal

    ''' <summary>
    ''' Rate comes from the constructor, so only EinschlussWA decides whether it applies.
    ''' </summary>
    Public ReadOnly Property BSEinschlussWATarif() As Decimal
        Get
            If Me.EinschlussWA Then
                Return BS_WERBEANLAGEN
            Else
                Return 0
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
            Return Round(Me.VSUEinschlussWA * Me.BSEinschlussWATarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussWA() As Decimal
        Get
            Return Round(Me.VSUEinschlussWA * Me.BSEinschlussWA, 2)
        End Get
    End Property

    'Einschluss Sonnenkollektoren (aus Handumdruck)
    Public Property EinschlussSK() As Boolean

    Public Property VSUEinschlussSK() As Decimal

    Public ReadOnly Property BSEinschlussSKTarif() As Decimal
        Get
            If Me.EinschlussSK Then
                Return BS_SONNENKOLLEKTOREN
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Scaled to 4 decimals, like the numbered extensions.
    ''' </summary>
    Public ReadOnly Property BSEinschlussSK() As Decimal
        Get
            Return Round(BSEinschlussSKTarif * Tariffaktor, 4)
        End Get
    End Property


    Public ReadOnly Property BeitragEinschlussSKTarif() As Decimal
        Get
            Return Round(Me.VSUEinschlussSK * Me.BSEinschlussSKTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSK() As Decimal
        Get
            Return Round(Me.VSUEinschlussSK * Me.BSEinschlussSK, 2)
        End Get
    End Property

    'Einschluss Sonderkosten (aus Handumdruck)
    Public Property EinschlussSOKO() As Boolean

    Public Property VSUEinschlussSOKO() As Decimal

    ''' <summary>
    ''' SOKO is charged only when WA is also included. With EinschlussWA off, its rate and both
    ''' premiums are 0 even if EinschlussSOKO is set.
    ''' </summary>
    Public ReadOnly Property BSEinschlussSOKOTarif() As Decimal
        Get
            If Me.EinschlussWA And Me.EinschlussSOKO Then
                Return BS_SONDERKOSTEN
            Else
                Return 0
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
            Return Round(Me.VSUEinschlussSOKO * Me.BSEinschlussSOKOTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragEinschlussSOKO() As Decimal
        Get
            Return Round(Me.VSUEinschlussSOKO * Me.BSEinschlussSOKO, 2)
        End Get
    End Property

    ''' <summary>
    ''' List-rate subtotal: GrundbeitragTarif plus all twelve extension premiums, each already
    ''' rounded to cents.
    ''' </summary>
    Public ReadOnly Property ZwischensummeTarif() As Decimal
        Get
            Return _
            GrundbeitragTarif + _
            BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss3Tarif + BeitragEinschluss4Tarif + _
            BeitragEinschluss5Tarif + BeitragEinschluss6Tarif + BeitragEinschluss7Tarif + BeitragEinschluss8Tarif + _
            BeitragEinschluss9Tarif + BeitragEinschlussWATarif + BeitragEinschlussSKTarif + BeitragEinschlussSOKOTarif
        End Get
    End Property

    ''' <summary>
    ''' Scaled counterpart built from the scaled premiums; the two subtotals are independent and can
    ''' be read in any order.
    ''' </summary>
    Public ReadOnly Property Zwischensumme() As Decimal
        Get
            Return _
            Grundbeitrag + _
            BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss3 + BeitragEinschluss4 + _
            BeitragEinschluss5 + BeitragEinschluss6 + BeitragEinschluss7 + BeitragEinschluss8 + _
            BeitragEinschluss9 + BeitragEinschlussWA + BeitragEinschlussSK + BeitragEinschlussSOKO
        End Get
    End Property

    Public Property Selbstbehalt() As Int16

    ''' <summary>
    ''' Looks up the discount for levels 0 to 3. Any other value, including negatives, yields no
    ''' discount instead of indexing outside SB_RABATT.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattSatz() As Decimal
        Get
            If Me.Selbstbehalt >= 0 And Me.Selbstbehalt <= 3 Then
                Return SB_RABATT(Selbstbehalt)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Discount is rounded to cents; for example a subtotal of 200.00 at a rate of 0.1 gives 20.00.
    ''' </summary>
    Public ReadOnly Property SelbstbehaltRabattBetragTarif() As Decimal
        Get
            Return Round(Me.ZwischensummeTarif * SelbstbehaltRabattSatz, 2)
        End Get
    End Property

    Public ReadOnly Property SelbstbehaltRabattBetrag() As Decimal
        Get
            Return Round(Me.Zwischensumme * SelbstbehaltRabattSatz, 2)
        End Get
    End Property

    ''' <summary>
    ''' Subtotal minus discount, for example 200.00 − 20.00 = 180.00; no minimum premium is applied
    ''' at this step.
    ''' </summary>
    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            Return Me.ZwischensummeTarif - Me.SelbstbehaltRabattBetragTarif
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            Return Me.Zwischensumme - Me.SelbstbehaltRabattBetrag
        End Get
    End Property

    ''' <summary>
    ''' Multiplier on the inherited annual net premium. Only values above 1 take effect, so the
    ''' default 0 and a value of 1 both leave the amount unchanged.
    ''' </summary>
    Public Property VertragsmindestbeitragFaktor As Decimal

    ''' <summary>
    ''' The factor is applied to the amount MyBase computes and the result is rounded to cents; for
    ''' example 100.00 with a factor of 1.25 gives 125.00.
    ''' </summary>
    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' Inherited amount without VertragsmindestbeitragFaktor; it equals NettojahresBeitrag whenever
    ''' the factor is 1 or less.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

    ''' <summary>
    ''' Chooses the net premium in priority order. A nonzero m_NettoPraemie wins, raised to
    ''' SpartenMBnachDNL when that value is positive and larger. Otherwise MindestbeitragAngewendet
    ''' selects Mindestbeitrag. If neither applies, Gesamtbeitrag is used and is raised to
    ''' SpartenMBnachDNL only under the conditions checked below.
    ''' </summary>
    Public Overrides ReadOnly Property NettoPraemie() As Decimal
        Get
            If m_NettoPraemie <> 0 Then
                ' Summe aller Bestandteile gibt Nettojahresbeitrag, Beitragseinnahme oder Superdialog oder Zwischensumme vor Mindestbeitrag%
                If (m_NettoPraemie < SpartenMBnachDNL) And (SpartenMBnachDNL > 0) Then
                    Return SpartenMBnachDNL
                Else
                    Return m_NettoPraemie
                End If
            Else
                ' Was immer einen Praemiensatz ergibt, gibt auch Mindestbeitrag oder Zwischensumme vor Mindestbeitrag%
                If MindestbeitragAngewendet Then
                    Return Mindestbeitrag
                ElseIf (Gesamtbeitrag < SpartenMBnachDNL And SpartenMBnachDNL > 0 And (Gesamtbeitrag > 0 Or VSU1 > 0 Or VSU2 > 0 Or VSU3 > 0 Or VSUEinschlussWA > 0)) Then
                    Return SpartenMBnachDNL
                Else
                    Return Gesamtbeitrag
                End If
            End If
        End Get
    End Property

End Class
