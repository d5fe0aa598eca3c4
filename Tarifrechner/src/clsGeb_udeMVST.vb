' Computes the rates and premiums for rent-loss cover against storm and hail, on top of the
' clsVersicherung base class. Rates are per mille and are read from the tariff configuration when
' the object is built. Each rate exists twice: a tariff form from the configured rates, and an
' actual form that applies Tariffaktor and any individual rate, discount or surcharge. Both forms
' flow the same way: base rate, plus special perils and elementary rates, minus the
' liability-period discount, times VSU / 1000 gives the basic premium. The basic premium then
' feeds the total, net and gross amounts.
Imports System.Math

Public Class clsGebäudeMVST
    Inherits clsVersicherung

#Region "Tarifdaten aus Config (geändert 12.01.2009)"
    '                                     <Node xPath="BSGebaeudeMVST" Wert="1000" />
    '			<Knoten Name="WeitereElementarschäden_Mietverlust">
    '				<BS_ST Zone="1" />
    '				<BS_ST Zone="2" />
    '				<BS_ST Zone="3" />
    '			</Knoten>
    '                                     <Knoten Name="Mietverlust">
    '<Haftzeitrabatt Monate="18" Wert="00" />
    '<Haftzeitrabatt Monate="24" Wert="00" />
    '</Knoten>
    '                             <Knoten Name="BesGefahren_Gebaeude">
    '<BS_425a_ST Wert="00" />
    '<BS_425b_ST Wert="00" />
    '<BS_426_ST Wert="00" />
    '</Knoten>

    Private ReadOnly m_bsElementar1 As Decimal = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Mietverlust/BS_ST[@Zone='1']"))
    ''' <summary>
    ''' Per-mille elementary rates by zone, read once per instance as field initializers before the
    ''' constructor body runs.
    ''' </summary>
    Private ReadOnly m_bsElementar2 As Decimal = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Mietverlust/BS_ST[@Zone='2']"))
    Private ReadOnly m_bsElementar3 As Decimal = MyDec(ReadNode("/Haupttarif/WeitereElementarschäden_Mietverlust/BS_ST[@Zone='3']"))

    ''' <summary>
    ''' Rates for the building special peril, chosen by GebäudeAlterÜber20Jahre in
    ''' Zuschlagssatz5Tarif: m_bsGefahr5a20 when the flag is True, m_bsGefahr5b20 otherwise.
    ''' </summary>
    Private ReadOnly m_bsGefahr5b20 As Decimal = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425a_ST")) ' gebaeude bis 20
    Private ReadOnly m_bsGefahr5a20 As Decimal = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425b_ST")) ' gebaeude über 20
    Private ReadOnly m_bsGefahr6 As Decimal = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_426_ST"))

    ''' <summary>
    ''' Configured as percent and divided by 100 here, so a configured value of 5 becomes a factor
    ''' of 0.05 in the discount properties.
    ''' </summary>
    Private ReadOnly HAFTZEITRABATT_18 As Decimal = (MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='18']")) / 100D)
    Private ReadOnly HAFTZEITRABATT_24 As Decimal = (MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='24']")) / 100D)
#End Region

    ''' <summary>
    ''' Zones start at 0, so elementary cover with no zone set falls to the zone-1 rate. Rates are
    ''' rounded to 5 decimals, and this line has no minimum premium.
    ''' </summary>
    Public Sub New()
        ZoneST = 0
        ZoneElementar = 0

        ' The configured base rate goes to the base class. A value of 0 makes BSTarif fall back to
        ' BSindividuell.
        SetBSTarif(MyDec(ReadNode("/Haupttarif/BSGebaeudeMVST")))

        Genauigkeit = 5
        Spartenmindestbeitrag = 0
    End Sub

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Mietverlustversicherung Risiko Sturm/Hagel"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "MV-ST"
        End Get
    End Property

    Public Property ZoneST() As Int16

    Public Property GebäudeAlterÜber20Jahre() As Boolean

    Public Property GebäudeOffen() As Int16

#Region "VSU"
    Public Property VSU_Versicherungssumme() As Decimal
    Public Property VSU_Vorsorge() As Decimal

    ''' <summary>
    ''' The sum insured is always the insured amount plus the provision amount. Assigning it raises
    ''' an error because it is derived.
    ''' </summary>
    Public Overrides Property VSU() As Decimal
        Get
            Return VSU_Versicherungssumme + VSU_Vorsorge
        End Get
        Set(ByVal value As Decimal)
            Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

#End Region

#Region "Bausteinsatz"
    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If

            ' When the configured rate is 0, the individual rate becomes the tariff rate, so the
            ' tariff side still yields a premium.
            If MyBase.BSTarif = 0 Then Return BSindividuell
            Return MyBase.BSTarif
        End Get

    End Property

#End Region

#Region "Haftzeitrabatt (geändert 01.01.2007)"
    Public Property Haftzeit() As Int16
    Public ReadOnly Property Haftzeitrabatt() As Decimal
        Get
            ' Liability periods of 13–18 months get the 18-month discount and 19–24 months the
            ' 24-month discount. Example: Haftzeit 15 gives HAFTZEITRABATT_18, while 12 or less
            ' and more than 24 give no discount.
            If Haftzeit <= 12 Then
                Return 0D
            ElseIf Haftzeit > 12 And Haftzeit <= 18 Then
                Return HAFTZEITRABATT_18
            ElseIf Haftzeit > 18 And Haftzeit <= 24 Then
                Return HAFTZEITRABATT_24
            Else
                Return 0D
            End If
        End Get
    End Property
#End Region

#Region "Individuell"
    Public Property BSindividuell() As Decimal

    Public Property BSNachlass() As Decimal

    Public Property BSZuschlag() As Decimal

    Public ReadOnly Property BSBasis() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If
            ' Reference rate without individual adjustments, used as the divisor in BSAbweichung.
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If
            ' Example: BSTarif 2 and Tariffaktor 1.1 give 2.2. An individual rate of 3 replaces
            ' this with 3.3.
            Dim bs_tmp As Decimal = Round(BSTarif * Tariffaktor, Genauigkeit)

            If BSindividuell <> 0D Then
                bs_tmp = Round(BSindividuell * Tariffaktor, Genauigkeit)
            End If

            If BSNachlass <> 0D Or BSZuschlag <> 0D Then
                ' Discount and surcharge are fractions applied to the tariff-based rate, not to
                ' the individual one. Example: BSNachlass 0.1 adds 2.2 × −0.1 = −0.22, so the
                ' result is 3.08.
                bs_tmp += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
            End If

            Return bs_tmp
        End Get
    End Property

    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            If BSBasis <> 0D Then
                ' Relative deviation from the reference rate. Example: 3.08 / 2.2 − 1 = 0.4. When
                ' the reference is 0, the result is 0 to avoid dividing by zero.
                Return BS / BSBasis - 1D
            End If
            Return 0D
        End Get
    End Property

#End Region

#Region "Elementarertragsschäden (geändert 01.01.2008)"
    Public Property Elementar() As Boolean

    Public Property ZoneElementar() As Int16

    Public ReadOnly Property BSElementarTarif() As Decimal
        Get
            If Elementar And ProduktAktiv Then
                ' Unknown zones, including the default 0, use the zone-1 rate.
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
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSElementar() As Decimal
        Get
            Return Round(BSElementarTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

#End Region

#Region "Besondere Gefahren"
    Public ReadOnly Property BSZusaetzlicheGefahrenTarif() As Decimal
        Get
            ' The additional perils on this product are the elementary rates only, on both the
            ' tariff and the actual side.
            Return BSElementarTarif
        End Get
    End Property

    Public ReadOnly Property BSZusaetzlicheGefahren() As Decimal
        Get
            Return BSElementar
        End Get
    End Property

    Public Property Zuschlag4() As Boolean

    Public Property Zuschlag5() As Boolean

    Public Property Zuschlag6() As Boolean

    Public Property Zuschlagssatz4() As Decimal

    Public ReadOnly Property Zuschlagssatz5Tarif() As Decimal
        Get
            ' Unlike Zuschlagssatz4, this is a per-mille rate added directly to the base rate, not
            ' a percentage of it.
            If Zuschlag5 Then
                If GebäudeAlterÜber20Jahre Then
                    Return m_bsGefahr5a20
                Else
                    Return m_bsGefahr5b20
                End If
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz5() As Decimal
        Get
            Return Round(Zuschlagssatz5Tarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz6Tarif() As Decimal
        Get
            If Zuschlag6 Then
                Return m_bsGefahr6
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz6() As Decimal
        Get
            Return Round(Zuschlagssatz6Tarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            Dim zuschlagssatz_tmp As Decimal
            ' Only the percentage surcharge 4 counts here. Perils 5 and 6 enter the surcharge
            ' properties below as absolute rates.
            If Zuschlag4 Then zuschlagssatz_tmp += Zuschlagssatz4
            Return zuschlagssatz_tmp
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            ' Example: BSTarif 2 with Zuschlagssatz 10 gives 0.2, plus the absolute rates for
            ' perils 5 and 6.
            Return Round( _
                BSTarif * (Zuschlagssatz / 100D) _
                + Zuschlagssatz5Tarif _
                + Zuschlagssatz6Tarif _
            , Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round( _
                    BS * (Zuschlagssatz / 100D) _
                + Zuschlagssatz5 _
                + Zuschlagssatz6 _
            , Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            ' Because And binds tighter than Or, this is True when the product is active and any
            ' selected peril has a rate of 0 after Tariffaktor.
            Return _
            ProduktAktiv _
            And (Zuschlag4 And Zuschlagssatz4 = 0D _
            Or Zuschlag5 And Zuschlagssatz5 = 0D _
            Or Zuschlag6 And Zuschlagssatz6 = 0D _
            )
        End Get
    End Property

#End Region

#Region "Grundbeitrag"
    Private ReadOnly Property BSHaftzeitNachlassTarif() As Decimal
        Get
            ' The liability-period discount applies to the full rate, meaning base rate plus
            ' special perils plus elementary rates. This keeps it in step with GrundbeitragTarif,
            ' which subtracts it.
            Return Round((BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif) * Haftzeitrabatt, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSHaftzeitNachlass() As Decimal
        Get
            Return Round((BS + BSZuschlagBesGefahren + BSZusaetzlicheGefahren) * Haftzeitrabatt, Genauigkeit)
        End Get
    End Property

#End Region

#Region "Beiträge"
#Region "Grundbeiträge und Erhöhung der Entschädigungsgrenzen ohne SV"
    ''' <summary>
    ''' Grundbeitrag
    ''' </summary>
    ''' <remarks>
    ''' Berechnet am 26.06.2005
    ''' </remarks>

    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If

            ' Rates are per mille of the sum insured. Example: VSU 100000 and a net rate of 3 give
            ' 100000 × 3 / 1000 = 300, rounded to cents.
            Return Round(VSU * _
                (BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif - BSHaftzeitNachlassTarif) _
                / 1000 _
            , 2)
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If

            ' Same formula as GrundbeitragTarif but with the actual rates, which carry Tariffaktor
            ' and the individual adjustments.
            Return Round(VSU * _
                (BS + BSZuschlagBesGefahren + BSZusaetzlicheGefahren - BSHaftzeitNachlass) _
                / 1000 _
            , 2)
        End Get
    End Property

#End Region
#Region "Erhoehung der Entschaedigungsgrenzen"
    Public Property PauschaldeklarationBeruecksichtigen() As Boolean
    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal

    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get

            ' The increase is a premium amount entered directly, not derived from a rate. It
            ' counts only when the flat declaration is to be considered.
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then
                Return 0D
            End If
            Return Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
        End Get

    End Property
#End Region

    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If
            ' The tariff total adds the actual increase amount, because that amount has no
            ' separate tariff form.
            Return GrundbeitragTarif + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0D
            End If
            Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            ' Tax is computed on the net annual premium after any minimum-premium factor, and
            ' rounded to cents.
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
            ' rundung fix am 8.9.2006, siehe excel-file "Gleichungen Lebens- und Krankentarifrechner"
            Return Round(Round(NettojahresBeitrag * (1D + ZahlweiseZuschlagSatz), 2) / ZahlweiseIntervall, 2)
        End Get
    End Property
#End Region

#Region "Vertragsmindestbeitrag"
    Public Property VertragsmindestbeitragFaktor() As Decimal

    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' A factor of 0 or less leaves the base class net premium unchanged. A positive factor
            ' scales it, for example 1.2 turns 500 into 600.
            If VertragsmindestbeitragFaktor > 0D Then
                ' Hier keine Handcent-Rundung des Beitrags nach "Vertragsmindestbeitrag".
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    ''' <summary>
    ''' eine eigenartige Eigenschaft die es zulässt das Netto vor der Anpassung aufgrund des
    ''' Vertragsmindestbeitrags zu holen (am 09.06.2007)
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            ' Gives the base-class value without the minimum-premium factor that
            ' NettojahresBeitrag applies.
            Return MyBase.NettojahresBeitrag
        End Get
    End Property
#End Region

End Class
