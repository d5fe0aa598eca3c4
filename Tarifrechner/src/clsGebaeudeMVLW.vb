' Computes the water-damage rent-loss premium from a per-mille rate applied to the total sum
' insured. The rate runs through a chain of read-only properties: the tariff or individual rate,
' the individual discount or surcharge, the special-hazard surcharge and the liability-period
' discount. The result feeds the basic premium, the annual net and gross premiums and the
' per-instalment premium. Each "Tarif" property repeats its counterpart on the unadjusted tariff
' rate for comparison. Every amount depends on ProduktAktiv and is 0 when the product is inactive.
Option Explicit On
Option Compare Binary

Public Class clsGebäudeMVLW
    Inherits clsVersicherung

    Public Property GebäudeOffen As Short

    Public Sub New()
        ' Genauigkeit is the number of decimal places every rate is rounded to; final amounts are
        ' rounded to 2.
        SetBSTarif(MyDec(ReadNode("/Haupttarif/BSGebaeudeMVLW")))
        Genauigkeit = 5
        Spartenmindestbeitrag = 0D
    End Sub

#Region "Eigenschaften"

    Private Const Produktname As String = "Mietverlustversicherung Risiko Leitungswasser"
    Private Const ProduktnameKurz As String = "MV-LW"

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return Produktname
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return ProduktnameKurz
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_Haupttarif.VersicherungssteuerSatz
        End Get
    End Property

#End Region

#Region "Versicherungssumme"

    Public Property VSU_Versicherungssumme() As Decimal
    Public Property VSU_Vorsorge() As Decimal

    ''' <summary>
    ''' The total is always the insured sum plus the provision, so assigning it directly raises an
    ''' error instead of being ignored.
    ''' </summary>
    Public Overrides Property VSU() As Decimal
        Get
            Return VSU_Versicherungssumme + VSU_Vorsorge
        End Get
        Set(ByVal value As Decimal)
            Err.Raise(vbObjectError + 3, Description:="Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

#End Region

#Region "Versicherte Sachen"

    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0.0
            ' A configured tariff rate of 0 falls back to the individually entered rate.
            If MyBase.BSTarif = 0 Then Return BSindividuell
            Return MyBase.BSTarif
        End Get
    End Property


#Region "Haftzeit"

    Public Property Haftzeit As Short

    ''' <summary>
    ''' Configured discounts are percentages and are stored as fractions, so 10 becomes 0.1.
    ''' </summary>
    Private ReadOnly HAFTZEITRABATT_18 As Decimal = MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='18']")) / 100
    Private ReadOnly HAFTZEITRABATT_24 As Decimal = MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='24']")) / 100

    Public ReadOnly Property Haftzeitrabatt As Decimal
        Get
            ' A liability period of 15 months gets HAFTZEITRABATT_18 and 24 months gets
            ' HAFTZEITRABATT_24. Periods up to 12 months, or above 24, get no discount.
            If Haftzeit <= 12 Then Return 0D
            If Haftzeit > 12 And Haftzeit <= 18 Then Return HAFTZEITRABATT_18
            If Haftzeit > 18 And Haftzeit <= 24 Then Return HAFTZEITRABATT_24
            Return 0D
        End Get
    End Property

#End Region

    Public Property BSindividuell() As Decimal
    Public Property BSNachlass() As Decimal
    Public Property BSZuschlag() As Decimal

    Public ReadOnly Property BSBasis As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            Dim bs As Decimal = _
                    clsPraemien.Round((BSTarif * Tariffaktor), Genauigkeit)

            Return bs
        End Get
    End Property

    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then Return 0.0
            Dim b As Decimal = _
                    clsPraemien.Round((BSTarif * Tariffaktor), Genauigkeit)
            ' A non-zero individual rate replaces the tariff rate entirely.
            If BSindividuell <> 0 Then b = clsPraemien.Round((BSindividuell * Tariffaktor), Genauigkeit)

            ' Discount and surcharge are fractions applied to the tariff rate, even when an
            ' individual rate is set. With tariff 2, factor 1, surcharge 0.1 and no discount, b =
            ' 2 + 0.2 = 2.2.
            If BSNachlass <> 0 Or BSZuschlag <> 0 Then _
                b += clsPraemien.Round((clsPraemien.Round((BSTarif * Tariffaktor), Genauigkeit) * (BSZuschlag - BSNachlass)), Genauigkeit)
            Return b
        End Get
    End Property

    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            ' This gives the relative deviation of the effective rate from the base rate. For
            ' example, 2.2 / 2 - 1 = 0.1; a base of 0 yields 0 to avoid dividing by zero.
            If BSBasis <> 0 Then Return (Me.BS / Me.BSBasis) - 1 Else Return 0
        End Get
    End Property

#End Region

#Region "Besondere Gefahren"

    Public Property Zuschlag4() As Boolean
    Public Property Zuschlagssatz4() As Decimal

    ''' <summary>
    ''' Only the optional surcharge 4 contributes to the total surcharge, expressed in percent.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            Dim zs As Decimal
            If Zuschlag4 Then zs += Zuschlagssatz4

            Return zs
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif
        Get
            ' The surcharge percentage is converted to a fraction, so a surcharge of 5 on rate 2
            ' adds 0.1 to the rate.
            Return clsPraemien.Round(BSTarif * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren
        Get
            Return clsPraemien.Round(BS * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            ' This flags surcharge 4 as selected without a rate, which would otherwise silently
            ' add nothing.
            Return ProduktAktiv And (
                    (Zuschlag4 And Zuschlagssatz4 = 0D))
        End Get
    End Property

#End Region

#Region "Haftzeitrabatt"

    Private ReadOnly Property BSHaftzeitNachlassTarif As Decimal
        Get
            Return clsPraemien.Round((BSTarif + BSZuschlagBesGefahrenTarif) * Haftzeitrabatt, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSHaftzeitNachlass As Decimal
        Get
            ' The liability-period discount is taken from the rate after adding the special-hazard
            ' surcharge, so it reduces the surcharge as well.
            Return clsPraemien.Round((BS + BSZuschlagBesGefahren) * Haftzeitrabatt, Genauigkeit)
        End Get
    End Property

#End Region

#Region "Grundbeitrag"

    Public Overrides ReadOnly Property GrundbeitragTarif As Decimal
        Get
            If Not ProduktAktiv Then Return 0

            Dim gb As Decimal = _
                VSU * (BSTarif + BSZuschlagBesGefahrenTarif - BSHaftzeitNachlassTarif) / 1000

            Return clsPraemien.Round(gb, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0
            ' The rate is per mille of the sum insured. With VSU 100000 and a net rate of 2.2, the
            ' premium is 100000 * 2.2 / 1000 = 220.
            Dim gb As Decimal = _
                VSU * (BS + BSZuschlagBesGefahren - BSHaftzeitNachlass) / 1000

            Return clsPraemien.Round(gb, 2)
        End Get
    End Property

#End Region

#Region "Pauschaldeklaration"

    Public Property PauschaldeklarationBeruecksichtigen() As Boolean

    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            ' The flat-declaration amount is added only when the product is active and the flag is
            ' set.
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0D

            Return clsPraemien.Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
        End Get
    End Property

#End Region

    Public Overrides ReadOnly Property GesamtbeitragTarif As Decimal
        Get
            If Not ProduktAktiv Then Return 0

            Return GrundbeitragTarif + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0

            Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

#Region "Versicherungssteuer"

    Public Overrides ReadOnly Property VersicherungssteuerBetrag As Decimal
        Get
            ' The tax uses the overridden net premium, so the minimum-premium factor is already
            ' included.
            Return clsPraemien.Round(NettojahresBeitrag * VersicherungssteuerSatz, 2)
        End Get
    End Property

#End Region

#Region "Bruttojahresbeitrag"

    Public Overrides ReadOnly Property BruttojahresBeitrag As Decimal
        Get
            Return NettojahresBeitrag + VersicherungssteuerBetrag
        End Get
    End Property

#End Region

#Region "Netto-Zahlbeitrag"

    Public Overrides ReadOnly Property Nettozahlbeitrag() As Decimal
        Get
            ' The payment-frequency surcharge is applied to the annual premium, which is rounded
            ' and then split. With 1200, a 0.03 surcharge and 12 instalments, that gives 1236 / 12
            ' = 103.
            Dim p As Decimal = _
                clsPraemien.Round( _
                    clsPraemien.Round( _
                        NettojahresBeitrag * (1 + ZahlweiseZuschlagSatz), 2) _
                    / CInt(ZahlweiseIntervall), 2)

            Return p
        End Get
    End Property

#End Region

#Region "Vertragsmindestbeitrag"

    Public Property VertragsmindestbeitragFaktor As Decimal

    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' A positive factor scales the base class's annual net premium; 0 or less leaves it
            ' unchanged.
            If VertragsmindestbeitragFaktor > 0 Then
                Return clsPraemien.Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            ' This returns the annual net premium without the minimum-premium factor, for showing
            ' the value before the adjustment.
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

#End Region

End Class
