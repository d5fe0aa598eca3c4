''' <summary>
''' Prices the fire risk of a commercial insurance product on top of clsVersicherung. It derives the
''' total insured sum (VSU) from the contents positions and picks a rate per thousand (BSTarif) from
''' a tariff lookup, the base class or a manual value. That rate is then adjusted by percentages and
''' raised by special-hazard surcharges, extra perils and separately insured inclusions. Nearly
''' every amount comes in an unscaled "Tarif" variant and a variant scaled by Tariffaktor, and each
''' total is recomputed on every read from the properties beneath it. Most amounts fall to 0 when
''' ProduktAktiv is false, and a terror premium plus an optional minimum-contract factor are applied
''' around the base class's net annual premium.
''' </summary>
Public Class clsGewerbeFE
    Inherits clsVersicherung

    ''' <summary>
    ''' Rates per thousand for the two extra perils, read once at construction from the tariff paths
    ''' shown and added only when InnereUnruhe or FahrzeugAnprall is set.
    ''' </summary>
    Private ReadOnly m_bsUnruhen As Decimal = MyDec(ReadNode("/Haupttarif/InnerUnruhen/BS_F"))
    Private ReadOnly m_bsAnprall As Decimal = MyDec(ReadNode("/Haupttarif/Fahrzeuganprall/BS_F"))
    ''' <summary>
    ''' Fixed surcharge percentages for Zuschlag1 and Zuschlag4; the percentages for surcharges 2,
    ''' 3, 5 and 6 are plain properties set by the caller.
    ''' </summary>
    Private ReadOnly m_perZuschlag1 As Decimal = 100
    Private ReadOnly m_perZuschlag4 As Decimal = 50
    ''' <summary>
    ''' Read at construction and exposed only through BUZuschlagsatz; no premium in this class uses
    ''' it.
    ''' </summary>
    Private ReadOnly m_perZuschlagBU As Decimal = MyDec(ReadNode("/Haupttarif/BU/Zuschlag_F"))
    ''' <summary>
    ''' Fixed rates per thousand for Einschluss1 and Einschluss2, whereas the rates for inclusions 5
    ''' and 6 are settable properties.
    ''' </summary>
    Private ReadOnly m_bsEinschluss1 As Decimal = 0.55D
    Private ReadOnly m_bsEinschluss2 As Decimal = 4.62D

    ''' <summary>
    ''' Genauigkeit is the number of decimals to which every scaled rate is rounded below; both
    ''' values are handed to the base class.
    ''' </summary>
    Sub New()
        Me.Genauigkeit = 5
        Me.Spartenmindestbeitrag = 40
    End Sub

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Gewerbeversicherung Risiko Feuer"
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

#Region " Algemeine Deklaration/VSU (Vorschlag: Fragebogen) "

    ''' <summary>
    ''' Each flag lowers the sum threshold at which FragebogenErforderlich becomes true.
    ''' </summary>
    Public Property AF0() As Boolean
    Public Property AF100() As Boolean
    Public Property AF1000() As Boolean

    ''' <summary>
    ''' True when the product is active and AF0 is set, or AF100 with VSU &gt;= 100000, or AF1000
    ''' with VSU &gt;= 1000000, or VSU &gt;= 2500000 regardless of flags; e.g. VSU 150000 with only
    ''' AF1000 set gives False. And/Or do not short-circuit, so VSU (and its side effect) is
    ''' evaluated anyway.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich()
        Get
            Return ProduktAktiv() And (AF0() Or (AF100() And VSU >= 100000) Or (AF1000() And VSU >= 1000000) Or VSU >= 2500000)
        End Get
    End Property

    ''' <summary>
    ''' Individual contents positions; VSU_InEinerPosition, when non-zero, replaces all of them.
    ''' </summary>
    Public Property VSU_Betriebseinrichtung() As Decimal
    Public Property VSU_Vorraete() As Decimal
    Public Property VSU_Vorsorge() As Decimal
    Public Property VSU_InEinerPosition() As Decimal

    Public Property Stichtagsversicherung() As Boolean
    Public Property SummarischeVersicherung() As Boolean

    ''' <summary>
    ''' A non-zero single position wins, since comparing a Decimal with Nothing compares with 0.
    ''' Otherwise the positions are added, but with Stichtagsversicherung only half the stock
    ''' counts, rounded to whole units: 200000 + 0.5*30000 + 10000 = 225000, versus 240000 without
    ''' it. Reading the getter also writes SummarischeVersicherung, and leaves it untouched when
    ''' Stichtagsversicherung is set and positions are split.
    ''' </summary>
    Public Overrides Property VSU() As Decimal
        Get
            If VSU_InEinerPosition <> Nothing Then
                ' Gesamtbetrag in einer Summe versichert
                ' d.h. keine Aufsplittung im Inhalt
                SummarischeVersicherung = Not Stichtagsversicherung
                Return VSU_InEinerPosition
            Else
                If Not Stichtagsversicherung Then SummarischeVersicherung = True ' Vorsorge ist immer summarisch
                If Stichtagsversicherung Then
                    Return VSU_Betriebseinrichtung + Round(0.5 * VSU_Vorraete, 0) + VSU_Vorsorge
                Else
                    Return VSU_Betriebseinrichtung + VSU_Vorraete + VSU_Vorsorge
                End If
            End If
        End Get
        Set(ByVal Value As Decimal)
            ' VSU is derived only; assigning it raises an error instead of storing anything.
            Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
        End Set
    End Property

#End Region

#Region " Grundbeitrag allgemein "

    ''' <summary>
    ''' Together with HatAnfrage, decides where BSTarif comes from.
    ''' </summary>
    Public Property BANR() As String

    Public Property HatAnfrage() As Boolean

    ''' <summary>
    ''' The order of the branches matters: a BANR without a pending request loads that entry's
    ''' tariff into gTarifwerk and then looks the rate up by VSU, so Load_InhFE must run before
    ''' BS_InhFE. BSindividuell is used only when the base rate is 0 or a request is pending;
    ''' otherwise the base class rate applies.
    ''' </summary>
    Public Overrides ReadOnly Property BSTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            ElseIf BANR <> "" And Not HatAnfrage Then
                ' Wenn eine BANR angegeben ist, und keine Anfrage zu stellen ist,
                ' wird der BS automatisch über die BA ermittelt
                gTarifwerk.Load_InhFE(BANR)
                Return gTarifwerk.BS_InhFE(VSU)
            ElseIf MyBase.BSTarif = 0 Or HatAnfrage Then
                Return BSindividuell
            Else
                Return MyBase.BSTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' BSindividuell is a manual rate. BSNachlass and BSZuschlag are multiplied directly onto a
    ''' rate, so they are fractions (0.1 means 10%).
    ''' </summary>
    Public Property BSindividuell() As Decimal
    Public Property BSNachlass() As Decimal
    Public Property BSZuschlag() As Decimal

    ''' <summary>
    ''' Reference for BSAbweichung: the tariff rate scaled, without any manual rate or percentage
    ''' adjustments.
    ''' </summary>
    Public ReadOnly Property BSBasis() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return Round(BSTarif * Tariffaktor, Genauigkeit)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Starts from the scaled tariff rate, which a non-zero manual rate replaces, and then adds the
    ''' percentage adjustment always computed on the scaled tariff rate, not on the manual one.
    ''' BSTarif 2, Tariffaktor 1.1, BSZuschlag 0.1: 2.2 + 0.22 = 2.42. Assigning BS inside the
    ''' getter sets its return value.
    ''' </summary>
    Public Overrides ReadOnly Property BS() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                BS = Round(BSTarif * Tariffaktor, Genauigkeit) ' Basis: BSTarif
                If BSindividuell <> 0 Then
                    BS = Round(BSindividuell * Tariffaktor, Genauigkeit) ' Basis: individueller/manueller BS
                End If
                If BSNachlass <> 0 Or BSZuschlag <> 0 Then
                    BS += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit) ' Basis: BSTarif + x%
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Relative deviation of the final rate from its base, e.g. 2.42 / 2.2 - 1 = 0.1; returns 0
    ''' instead of dividing by zero.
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
    ''' Same selection and adjustment as BS but without Tariffaktor, then adds the unscaled
    ''' special-hazard surcharge and extra-peril rates.
    ''' </summary>
    Public ReadOnly Property BSBasisFuerBU() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                BSBasisFuerBU = BSTarif
                If BSindividuell <> 0 Then
                    BSBasisFuerBU = BSindividuell
                End If
                If BSNachlass <> 0 Or BSZuschlag <> 0 Then
                    BSBasisFuerBU += Round(BSTarif * (BSZuschlag - BSNachlass), Genauigkeit)
                End If

                BSBasisFuerBU = BSBasisFuerBU + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif
            End If
        End Get
    End Property

    Public Property InnereUnruhe() As Boolean

    Public Property FahrzeugAnprall() As Boolean

    Public ReadOnly Property BSUnruhenTarif() As Decimal
        Get
            If InnereUnruhe Then Return m_bsUnruhen
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Scaled per peril and rounded separately, so BSZusaetzlicheGefahren is a sum of two rounded
    ''' values.
    ''' </summary>
    Public ReadOnly Property BSUnruhen() As Decimal
        Get
            Return Round(BSUnruhenTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    Public ReadOnly Property BSAnprallTarif() As Decimal
        Get
            If FahrzeugAnprall Then Return m_bsAnprall
            Return 0
        End Get
    End Property

    Public ReadOnly Property BSAnprall() As Decimal
        Get
            Return Round(BSAnprallTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Unscaled sum used by GrundbeitragTarif and BSBasisFuerBU; BSZusaetzlicheGefahren below is
    ''' the scaled counterpart used by Grundbeitrag.
    ''' </summary>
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

#End Region

#Region " Besondere Gefahren "

    ''' <summary>
    ''' Surcharge selection flags; each one's percentage comes from the matching Zuschlagssatz
    ''' property.
    ''' </summary>
    Public Property Zuschlag1() As Boolean

    Public Property Zuschlag2() As Boolean
    Public Property Zuschlag3() As Boolean

    Public Property Zuschlag4() As Boolean
    Public Property Zuschlag5() As Boolean
    Public Property Zuschlag6() As Boolean

    Public ReadOnly Property Zuschlagssatz1() As Decimal
        Get
            If Zuschlag1 Then Return m_perZuschlag1
            Return 0
        End Get
    End Property

    Public ReadOnly Property Zuschlagssatz4() As Decimal
        Get
            If Zuschlag4 Then Return m_perZuschlag4
            Return 0
        End Get
    End Property


    Public Property Zuschlagssatz2() As Decimal
    Public Property Zuschlagssatz3() As Decimal
    Public Property Zuschlagssatz5() As Decimal
    Public Property Zuschlagssatz6() As Decimal

    ''' <summary>
    ''' Accumulates in the implicit return value, starting at 0, the percentages of all selected
    ''' surcharges; Zuschlag1 plus Zuschlag3 with Zuschlagssatz3 = 25 gives 125.
    ''' </summary>
    Public ReadOnly Property Zuschlagssatz() As Decimal
        Get
            If Zuschlag1 Then Zuschlagssatz += Zuschlagssatz1
            If Zuschlag4 Then Zuschlagssatz += Zuschlagssatz4
            If Zuschlag2 Then Zuschlagssatz += Zuschlagssatz2
            If Zuschlag3 Then Zuschlagssatz += Zuschlagssatz3
            If Zuschlag5 Then Zuschlagssatz += Zuschlagssatz5
            If Zuschlag6 Then Zuschlagssatz += Zuschlagssatz6
        End Get
    End Property

    ''' <summary>
    ''' Converts the percentage to a fraction and applies it to the unscaled tariff rate: BSTarif 2
    ''' at 125% gives 2.5.
    ''' </summary>
    Public ReadOnly Property BSZuschlagBesGefahrenTarif()
        Get
            Return Round(BSTarif * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Applied to the final BS, so manual rates and percentage adjustments also raise this
    ''' surcharge: 2.42 at 50% gives 1.21.
    ''' </summary>
    Public ReadOnly Property BSZuschlagBesGefahren()
        Get
            Return Round(BS * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Marks the calculation invalid when a selected surcharge has a 0 percentage; with their fixed
    ''' rates, surcharges 1 and 4 cannot trigger this.
    ''' </summary>
    Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
        Get
            Return ProduktAktiv() And _
                   ((Zuschlag1() And (Zuschlagssatz1 = 0)) Or _
                    (Zuschlag2() And (Zuschlagssatz2 = 0)) Or _
                    (Zuschlag3() And (Zuschlagssatz3 = 0)) Or _
                    (Zuschlag4() And (Zuschlagssatz4 = 0)) Or _
                    (Zuschlag5() And (Zuschlagssatz5 = 0)) Or _
                    (Zuschlag6() And (Zuschlagssatz6 = 0)))
        End Get
    End Property

#End Region

#Region " Grundbeiträge gesamt "

    ''' <summary>
    ''' Premium is VSU times the summed rates per thousand, rounded to cents: 225000 * (2 + 2.5 + 0)
    ''' / 1000 = 1012.50.
    ''' </summary>
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif) / 1000, 2)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Scaled counterpart of GrundbeitragTarif, built from BS and the scaled surcharge and peril
    ''' rates.
    ''' </summary>
    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return Round(VSU * (BS + BSZuschlagBesGefahren + BSZusaetzlicheGefahren) / 1000, 2)
            End If
        End Get
    End Property

#End Region

#Region " Besondere Einschlüsse "

    Public Property Einschluss1() As Boolean
    Public Property Einschluss2() As Boolean

    Public Property Einschluss5() As Boolean
    Public Property Einschluss6() As Boolean

    ''' <summary>
    ''' Fixed rate only while the inclusion is selected, so its premium is 0 otherwise.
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

    Public Property BSEinschluss5() As Decimal
    Public Property BSEinschluss6() As Decimal

    ''' <summary>
    ''' Each inclusion is priced on its own sum, independent of VSU.
    ''' </summary>
    Public Property VSUEinschluss1() As Decimal
    Public Property VSUEinschluss2() As Decimal

    Public Property VSUEinschluss5() As Decimal
    Public Property VSUEinschluss6() As Decimal

    ''' <summary>
    ''' Per-mille premium on the inclusion sum: 10000 * 0.55 / 1000 = 5.50.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1Tarif() As Decimal
        Get
            If Einschluss1 Then
                Return Round((VSUEinschluss1 * BSEinschluss1) / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Tariffaktor is applied before the single rounding to cents, unlike the base rate, which is
    ''' first rounded to Genauigkeit decimals.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss1() As Decimal
        Get
            If Einschluss1 Then
                Return Round((VSUEinschluss1 * BSEinschluss1) / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2Tarif() As Decimal
        Get
            If Einschluss2 Then
                Return Round((VSUEinschluss2 * BSEinschluss2) / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss2() As Decimal
        Get
            If Einschluss2 Then
                Return Round((VSUEinschluss2 * BSEinschluss2) / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Inclusions 5 and 6 follow the same pattern but use caller-supplied rates.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluss5Tarif() As Decimal
        Get
            If Einschluss5 Then
                Return Round((VSUEinschluss5 * BSEinschluss5) / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss5() As Decimal
        Get
            If Einschluss5 Then
                Return Round((VSUEinschluss5 * BSEinschluss5) / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6Tarif() As Decimal
        Get
            If Einschluss6 Then
                Return Round((VSUEinschluss6 * BSEinschluss6) / 1000, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluss6() As Decimal
        Get
            If Einschluss6 Then
                Return Round((VSUEinschluss6 * BSEinschluss6) / 1000 * Tariffaktor, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Sum of the four unscaled inclusion premiums; 0 for an inactive product even if inclusions
    ''' are selected.
    ''' </summary>
    Public ReadOnly Property BeitragEinschluesseTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return BeitragEinschluss1Tarif + BeitragEinschluss2Tarif + BeitragEinschluss5Tarif + BeitragEinschluss6Tarif
            End If
        End Get
    End Property

    Public ReadOnly Property BeitragEinschluesse() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return BeitragEinschluss1 + BeitragEinschluss2 + BeitragEinschluss5 + BeitragEinschluss6
            End If
        End Get
    End Property

    ''' <summary>
    ''' Invalid when a selected inclusion yields a 0 premium, e.g. because its sum or its settable
    ''' rate was left at 0.
    ''' </summary>
    Public ReadOnly Property KalkulationUngueltigBesondereEinschl() As Boolean
        Get
            Return ProduktAktiv() And _
                   ((Einschluss1() And (BeitragEinschluss1 = 0)) Or _
                    (Einschluss2() And (BeitragEinschluss2 = 0)) Or _
                    (Einschluss5() And (BeitragEinschluss5 = 0)) Or _
                    (Einschluss6() And (BeitragEinschluss6 = 0)))
        End Get
    End Property

#End Region

#Region " Entschädigungsgrenzen "

    Public Property PauschaldeklarationBeruecksichtigen() As Boolean
    ''' <summary>
    ''' An amount, not a rate; it enters the totals only when PauschaldeklarationBeruecksichtigen is
    ''' set.
    ''' </summary>
    Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal

    ''' <summary>
    ''' Scaled by Tariffaktor and rounded to cents, and 0 when the product is inactive or the flag
    ''' is off.
    ''' </summary>
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
        Get
            If ProduktAktiv = False Or PauschaldeklarationBeruecksichtigen = False Then
                Return 0
            Else
                Return Round(ErhoehungEntschaedigungsgrenzenTarif * Tariffaktor, 2)
            End If
        End Get
    End Property

#End Region

#Region " Gesamtbeitrag "

    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                ' Applies the same flag check as ErhoehungEntschaedigungsgrenzen, so the two
                ' totals include or omit the amount together.
                Return GrundbeitragTarif + BeitragEinschluesseTarif + If(PauschaldeklarationBeruecksichtigen, ErhoehungEntschaedigungsgrenzenTarif, 0D)
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return Grundbeitrag + BeitragEinschluesse + ErhoehungEntschaedigungsgrenzen
            End If
        End Get
    End Property

    ''' <summary>
    ''' Exposes the surcharge rate read at construction, unchanged by ProduktAktiv.
    ''' </summary>
    Public ReadOnly Property BUZuschlagsatz() As Decimal
        Get
            Return m_perZuschlagBU
        End Get
    End Property

    Public Property BSTerror() As Decimal

    ''' <summary>
    ''' VSU times BSTerror per thousand, without Tariffaktor. It stays outside NettojahresBeitrag
    ''' but is added into tax, gross and installment amounts.
    ''' </summary>
    Public ReadOnly Property BeitragTerror() As Decimal
        Get
            If Not ProduktAktiv Then
                Return 0
            Else
                Return Round(VSU * BSTerror / 1000, 2)
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
        Get
            ' Tax is levied on net premium plus terror premium: (1000 + 50) at a rate of 0.1 gives
            ' 105.00.
            Return Round((NettojahresBeitrag + BeitragTerror) * VersicherungssteuerSatz, 2)
        End Get
    End Property

    Public Overrides ReadOnly Property BruttojahresBeitrag() As Decimal
        Get
            ' Terror premium is added here separately, because NettojahresBeitrag does not contain
            ' it.
            Return NettojahresBeitrag + BeitragTerror + VersicherungssteuerBetrag
        End Get
    End Property

    Public Overrides ReadOnly Property Nettozahlbeitrag() As Decimal
        Get
            ' Applies the payment-mode surcharge to the annual amount, rounds, then divides by the
            ' interval: 1050 * 1.05 = 1102.50, / 12 = 91.875, which rounds to 91.88.
            Return Round(Round((NettojahresBeitrag + BeitragTerror) * (1 + ZahlweiseZuschlagSatz), 2) / ZahlweiseIntervall, 2)
        End Get
    End Property

    ''' <summary>
    ''' Only values above 1 have an effect; the default 0 and any value up to 1 leave the net
    ''' premium unchanged.
    ''' </summary>
    Public Property VertragsmindestbeitragFaktor() As Decimal

    ''' <summary>
    ''' Raises the base class's net premium by the factor: 800 * 1.25 = 1000.00.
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
    ''' The base class's net premium before VertragsmindestbeitragFaktor is applied.
    ''' </summary>
    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag() As Decimal
        Get
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

#End Region

End Class
