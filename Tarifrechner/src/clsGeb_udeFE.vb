' Computes fire-insurance rates and premiums for buildings on top of clsVersicherung. Surcharge
' rates are read once in the constructor from the tariff data. A rate chain runs from the tariff
' rate (BSTarif), through the factor-adjusted rate (BS), to the special-hazard and
' additional-hazard rates. Grundbeitrag multiplies the insured sum by these per-mille rates and
' divides by 1000. The net annual premium, tax and instalment amounts then derive from the
' overridden NettojahresBeitrag, so a contract-minimum factor set there flows into every later
' amount.
Option Explicit On

Imports System.Math

Public Class clsGebäudeFE

    Inherits clsVersicherung
    Private ReadOnly m_bsUnruhen, m_bsAnprall As Decimal
    Public Property IsSilo() As Boolean
    Public Property GebäudeOffen() As Int16

    ''' <summary>
    ''' Reads every fixed surcharge rate once, so later changes to the tariff data do not affect an
    ''' existing instance; Genauigkeit = 5 sets the decimal places used by the Round calls on
    ''' factor-adjusted rates below.
    ''' </summary>
    Public Sub New()
        m_bsUnruhen = MyDec(ReadNode("/Haupttarif/InnerUnruhen_Gebaeude/BS_F"))
        m_bsAnprall = MyDec(ReadNode("/Haupttarif/Fahrzeuganprall_Gebaeude/BS_F"))
        m_bsGefahr5b20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425a_ST"))
        m_bsGefahr5a20 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_425b_ST"))
        m_bsGefahr1 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_421_FE"))
        m_bsGefahr2 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_422_FE"))

        Genauigkeit = 5
        Spartenmindestbeitrag = 0
    End Sub

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gebäudeversicherung Risiko Feuer"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "FE"
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerSatz() As Decimal
        Get
            Return m_Haupttarif.VersicherungssteuerSatz_FE
        End Get
    End Property

    ' Versicherungssumme
    Public Property VSU_Versicherungssumme() As Decimal
    ' Vorsorge für Aufräumarbeiten
    Public Property VSU_Vorsorge() As Decimal

    ' Versicherungssumme + Vorsorge für Aufräumarbeiten
    Public Overrides Property VSU() As Decimal
        Get
            Return VSU_Versicherungssumme + VSU_Vorsorge
        End Get
        Set(ByVal value As Decimal)
            ' The total is always derived from its two parts, so assigning it raises a runtime
            ' error instead of silently storing a value.
            Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property


    'Deckungsumfang

    ' Tarifbeitragssatz
    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            ' Rate selection takes the first match: shell-construction cover without follow-on
            ' cover picks the 12- or 24-month rate by LaufzeitBis12Monate; shell construction by a
            ' developer always takes the 12-month rate; otherwise the inherited rate is used, or
            ' BSindividuell when that rate is 0. A silo adds 5 to whichever rate is chosen.
            If Not ProduktAktiv Then Return 0D
            Dim ZuschlagSilo As Decimal = 0D
            If IsSilo Then ZuschlagSilo = 5D
            If FeuerRohbauOhneAnschlussdeckung Then
                If LaufzeitBis12Monate Then
                    Return Round(BS_GEB_FE_MODELL3_12MONATE + ZuschlagSilo, 5)
                Else
                    Return Round(BS_GEB_FE_MODELL3_24MONATE + ZuschlagSilo, 5)
                End If
            ElseIf FeuerRohbauDurchBauträger Then
                Return Round(BS_GEB_FE_MODELL3_12MONATE + ZuschlagSilo, 5)
            ElseIf MyBase.BSTarif = 0 Then
                Return Round(BSindividuell + ZuschlagSilo, 5)
            Else
                Return Round(MyBase.BSTarif + ZuschlagSilo, 5)
            End If
        End Get
    End Property


    Public Property FeuerRohbauOhneAnschlussdeckung() As Boolean

    Public Property FeuerRohbauDurchBauträger() As Boolean

    Private m_bLaufzeitBis12Monate As Boolean
    Public Property LaufzeitBis12Monate() As Boolean
        Get
            Return m_bLaufzeitBis12Monate
        End Get
        Set(ByVal Value As Boolean)
            If m_bLaufzeitBis12Monate <> Value Then m_bLaufzeitBis12Monate = Value
        End Set
    End Property

    ' Individueller Beitragssatz
    Public Property BSindividuell() As Decimal
    Public Property BSNachlass() As Decimal
    Public Property BSZuschlag() As Decimal

    ' Tarifbeitragssatz * Tariffaktor
    Public ReadOnly Property BSBasis() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Starts from the factor-adjusted tariff rate, replaced by the factor-adjusted individual rate
    ''' when one is set. Discount and surcharge are fractions applied to the tariff-based rate, not
    ''' to the individual one. Example with factor 1: BSTarif 1.2, BSZuschlag 0.1, BSNachlass 0
    ''' gives 1.2 + 1.2 × 0.1 = 1.32.
    ''' </summary>
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            Dim BSWert As Decimal = Round(BSTarif * Tariffaktor, Genauigkeit)
            If BSindividuell <> 0 Then BSWert = Round(BSindividuell * Tariffaktor, Genauigkeit)
            If (BSNachlass <> 0) Or
                    (BSZuschlag <> 0) Then BSWert += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
            Return BSWert
        End Get
    End Property

    Public ReadOnly Property BSAbweichung() As Decimal
        Get
            ' Relative deviation of BS from the tariff basis, e.g. BS 1.32 against BSBasis 1.2
            ' gives 0.1; returns 0 when the basis is 0 to avoid dividing by zero.
            Return If(BSBasis <> 0, (BS / BSBasis) - 1, New Decimal())
        End Get
    End Property

    'Zusätzliche Gefahren
    Public Property InnereUnruhe() As Boolean
    Public Property FahrzeugAnprall() As Boolean

    Public ReadOnly Property BSUnruhenTarif() As Decimal
        Get
            If InnereUnruhe Then
                Return m_bsUnruhen
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property BSUnruhen() As Decimal
        Get
            Return Round(BSUnruhenTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSAnprallTarif() As Decimal
        Get
            If FahrzeugAnprall Then Return m_bsAnprall Else Return 0D
        End Get
    End Property

    Public ReadOnly Property BSAnprall() As Decimal
        Get
            Return Round(BSAnprallTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSZusaetzlicheGefahrenTarif() As Decimal
        Get
            Return BSUnruhenTarif + BSAnprallTarif
        End Get
    End Property

    Public ReadOnly Property BSZusaetzlicheGefahren() As Decimal
        Get
            Return BSUnruhen + BSAnprall
        End Get
    End Property
    'Besondere Gefahrenstatus
    Private ReadOnly m_bsGefahr5b20, m_bsGefahr5a20 As Decimal

    Public Property GebäudeAlterÜber20Jahre() As Boolean


    Public Property Zuschlag1() As Boolean
    Public Property Zuschlag2() As Boolean
    Public Property Zuschlag3() As Boolean
    Public Property AnteilÜber50() As Boolean
    Public Property Zuschlag4() As Boolean
    Public Property Zuschlag5() As Boolean
    Public Property Zuschlag6() As Boolean

    Private ReadOnly m_bsGefahr1 As Decimal
    Public ReadOnly Property Zuschlagssatz1() As Decimal
        Get
            If Zuschlag1 Then
                Return m_bsGefahr1
            Else
                Return 0D
            End If
        End Get
    End Property

    Private ReadOnly m_bsGefahr2 As Decimal
    Public ReadOnly Property Zuschlagssatz2() As Decimal
        Get
            If Zuschlag2 Then
                Return m_bsGefahr2
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz5Tarif() As Decimal
        Get
            If Zuschlag5 Then
                ' For Zuschlag5, GebäudeOffen values 1 and 2 yield no surcharge; any other value
                ' chooses the rate by building age.
                If GebäudeOffen = 1 Then
                    Return 0
                ElseIf GebäudeOffen = 2 Then
                    Return 0

                ElseIf GebäudeAlterÜber20Jahre Then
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
            ' Unlike Zuschlagssatz3, this rate is scaled by Tariffaktor.
            Return Round(Zuschlagssatz5Tarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public Property BS_FeuergefahrBetrieb() As Decimal
    Public Property ZuschlagssatzFeuergefährlicherBetrieb() As Decimal

    Public ReadOnly Property Zuschlagssatz3Tarif() As Decimal
        Get
            If Zuschlag3 Then
                Return ZuschlagssatzFeuergefährlicherBetrieb
            Else
                Return 0D
            End If
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz3() As Decimal
        Get
            Return Zuschlagssatz3Tarif
        End Get
    End Property

    Public Property Zuschlagssatz4() As Decimal

    ''' <summary>
    ''' Sums percentage surcharges 1 to 4. Zuschlag5 is left out because it is an absolute rate
    ''' added separately in BSZuschlagBesGefahren. The flag checks matter for Zuschlagssatz4, a
    ''' plain property that keeps its value when its flag is off.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            Dim ZuschlagssatzSumme As Decimal
            If Zuschlag1 Then ZuschlagssatzSumme += Zuschlagssatz1
            If Zuschlag2 Then ZuschlagssatzSumme += Zuschlagssatz2
            If Zuschlag4 Then ZuschlagssatzSumme += Zuschlagssatz4
            If Zuschlag3 Then ZuschlagssatzSumme += Zuschlagssatz3
            Return ZuschlagssatzSumme
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            ' Percentage surcharges apply to the rate, and the absolute surcharge 5 is added
            ' afterwards. Example: BSTarif 1.32 with Zuschlagssatz 25 gives 0.33 +
            ' Zuschlagssatz5Tarif.
            Return Round(((BSTarif) * (Zuschlagssatz / 100D)) + Zuschlagssatz5Tarif, 5)
        End Get
    End Property

    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round((BS * (Zuschlagssatz / 100D)) + Zuschlagssatz5, 5)
        End Get
    End Property

    ''' <summary>
    ''' Flags an active product where a selected surcharge has a zero rate, e.g. Zuschlag3 ticked
    ''' while ZuschlagssatzFeuergefährlicherBetrieb is still 0.
    ''' </summary>
    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            Return ProduktAktiv And
                ((Zuschlag1 And Zuschlagssatz1 = 0) Or
                 (Zuschlag2 And Zuschlagssatz2 = 0) Or
                 (Zuschlag3 And Zuschlagssatz3 = 0) Or
                 (Zuschlag4 And Zuschlagssatz4 = 0))
        End Get
    End Property

    ' Überschreibt die Funktion zur Ermittlung der Versicherungsprämie in clsVersicherung.vb
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            Return Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif) / 1000, 2)
        End Get
    End Property

    ' Überschreibt die Funktion zur Ermittlung der Versicherungsprämie in clsVersicherung.vb
    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            ' Rates are per mille of the insured sum. Example: VSU 500000 and a combined rate of
            ' 1.32 give 500000 × 1.32 / 1000 = 660.00.
            Return Round(VSU * (BS + BSZuschlagBesGefahren + BSZusaetzlicheGefahren) / 1000, 2)
        End Get
    End Property


    Public Property PauschaldeklarationBeruecksichtigen() As Boolean

    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal

    ''' <summary>
    ''' A flat amount added to the premium, not scaled by the insured sum; it counts only when the
    ''' product is active and the flag is set.
    ''' </summary>
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0D
            Return Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
        End Get
    End Property

    '' Beiträge
    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            Return GrundbeitragTarif + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then Return 0D
            Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            ' Uses the overridden NettojahresBeitrag, so tax includes the contract-minimum factor.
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
            ' Applies the payment-mode surcharge to the annual net premium, rounds, then splits it
            ' per instalment. Example: 300.00 with 0.03 and an interval of 4 gives 309.00 / 4 =
            ' 77.25.
            Return Round(Round(NettojahresBeitrag * (1 + ZahlweiseZuschlagSatz), 2) / ZahlweiseIntervall, 2)
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor() As Decimal

    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' Only factors above 1 take effect, so the default 0 and 1 leave the base value
            ' unchanged. Example: 200.00 × 1.5 = 300.00.
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag() * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag()
            End If
        End Get
    End Property

    ''' <summary>
    ''' Exposes the inherited value so the amount before the factor stays available next to the
    ''' scaled one.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag()
        End Get
    End Property


    ''' <summary>
    ''' Alias for the inherited Buendelnachlass flag; reading and writing go straight through to it.
    ''' </summary>
    Public Property KomplettschutzNachlass() As Boolean
        Set(value As Boolean)
            Buendelnachlass = value
        End Set
        Get
            Return Buendelnachlass
        End Get
    End Property

    Public ReadOnly Property KomplettschutzNachlassBetrag As Decimal
        Get
            Return BuendelnachlassBetrag
        End Get
    End Property


End Class
