Option Explicit On

Public Class clsGebäudeMVFE
	Inherits clsVersicherung

	Private ReadOnly m_bsUnruhen As Decimal
	Private ReadOnly m_bsAnprall As Decimal
	Private ReadOnly m_bsGefahr1 As Decimal
	Private ReadOnly m_bsGefahr2 As Decimal
	Private ReadOnly HAFTZEITRABATT_18 As Decimal
	Private ReadOnly HAFTZEITRABATT_24 As Decimal

	Public Property GebäudeOffen As Short

	Public Sub New()
		' These rates are read only once, when the object is built, so a tariff change needs a new
		' instance.
		m_bsUnruhen = MyDec(ReadNode("/Haupttarif/InnerUnruhen_Mietverlust/BS_F"))
		m_bsAnprall = MyDec(ReadNode("/Haupttarif/Fahrzeuganprall_Mietverlust/BS_F"))
		m_bsGefahr1 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_421_FE"))
		m_bsGefahr2 = MyDec(ReadNode("/Haupttarif/BesGefahren_Gebaeude/BS_422_FE"))

		' The tariff stores percentages, and dividing by 100 turns them into fractions. Example:
		' 10 becomes 0.10.
		HAFTZEITRABATT_18 = MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='18']")) / 100
		HAFTZEITRABATT_24 = MyDec(ReadNode("/Haupttarif/Mietverlust/Haftzeitrabatt[@Monate='24']")) / 100

		' Rates are rounded to 5 decimal places, and premiums are rounded to cents.
		Genauigkeit = 5
		Spartenmindestbeitrag = 0
	End Sub

	''' <summary>Der Name des Produktes</summary>
	Public Shared ReadOnly Property Produkt() As String
		Get
			Return "Mietverlustversicherung Risiko Feuer"
		End Get
	End Property
	''' <summary>Die Kurzbezeichnung des Produktes, wie sie für Dokumentnamen und Menüeinträge gebraucht wird</summary>
	Public Shared ReadOnly Property ProduktKurz() As String
		Get
			Return "MV-FE"
		End Get
	End Property

	''' <summary>Der gesetzliche Versicherungssteuersatz.</summary>
	Overrides ReadOnly Property VersicherungssteuerSatz() As Decimal
		Get
			Return m_Haupttarif.VersicherungssteuerSatz
		End Get
	End Property

#Region " Versicherungssummen "
	''' <summary>Die frei vereinbarte Summe zur Deckung des Mietverlustes</summary>
	''' <value>Die frei vereinbarte Summer zur Deckung des Mietverlustes, kein Default</value>
	Public Property VSU_Versicherungssumme As Decimal

	''' <summary>Der Betrag zur Deckung von Vorsorgeaufwendungen. Zugeschlagen zur Jahresmietsumme vor Berechnung der Versicherungssumme</summary>
	Public Property VSU_Vorsorge As Decimal

	''' <summary>Die Gesamtversicherungssumme ist die Summe aller Summendeckungen</summary>
	Overrides Property VSU() As Decimal
		Get
			' The total is derived from its two parts and cannot be assigned.
			Return VSU_Versicherungssumme + VSU_Vorsorge
		End Get
		Set(ByVal Value As Decimal)
			' Setting the total raises an error, because it is derived from its parts.
			Err.Raise(vbObjectError + 3, , "Die Gesamtversicherungssumme kann nicht gesetzt werden!")
		End Set
	End Property
#End Region

#Region " Bruttosätze "
	''' <summary>Bruttosatz Tarif</summary>
	''' <value>Ohne Bruttosatz ist kein Grundbeitrag berechenbar</value>
	Overrides ReadOnly Property BSTarif() As Decimal
		Get
			If Not ProduktAktiv Then Return 0
			' A tariff rate of zero falls back to the individual rate, so products without a
			' tariff rate can still be priced.
			If MyBase.BSTarif = 0 Then Return BSindividuell
			Return MyBase.BSTarif
		End Get
	End Property

	''' <summary>Haftzeit der Versicherungspolice in Monaten</summary>
	''' <value>Die Haftzeit der Versicherungspolice in Monaten</value>
	Public Property Haftzeit() As Short

	''' <summary>Abweichender Haftzeitrabatt</summary>
	Public ReadOnly Property Haftzeitrabatt() As Decimal
		Get
			' 13–18 months take the 18-month rate, 19–24 months the 24-month rate, and every other
			' value gets no discount.
			If Haftzeit <= 12 Then
				Return 0
			ElseIf Haftzeit > 12 And Haftzeit <= 18 Then
				Return HAFTZEITRABATT_18
			ElseIf Haftzeit > 18 And Haftzeit <= 24 Then
				Return HAFTZEITRABATT_24
			End If

			Return 0
		End Get
	End Property

	''' <summary>Der von der Werbestrategie abhängige individuelle Bruttosatz des Produktes</summary>
	Public Property BSindividuell() As Decimal
	''' <summary>Der Nachlass vom Tarif-Bruttosatz des Produktes für zusätzliche Gefahren</summary>
	Public Property BSNachlass() As Decimal
	''' <summary>Der Zuschlag auf den Tarif-Bruttosatz des Produktes für zusätzliche Gefahren</summary>
	Public Property BSZuschlag() As Decimal

	''' <summary>Bruttosatz ohne Ausnahme-Bruttosatz</summary>
	Public ReadOnly Property BSBasis() As Decimal
		Get
			If Not ProduktAktiv Then Return 0
			Return Round(BSTarif * Tariffaktor, Genauigkeit)
		End Get
	End Property

	''' <summary>Bruttosatz </summary>
	''' <remarks>Wird bei Ausnahme-Bruttosatz eine höhere Prämie berechnet, in diesem Fall der Ausnahme-Bruttosatz.
	''' Ansonsten Basis-Bruttosatz</remarks>
	Overrides ReadOnly Property BS() As Decimal
		Get
			If Not ProduktAktiv Then Return 0
			Dim bsWert As Decimal
			bsWert = Round(BSTarif * Tariffaktor, Genauigkeit)

			If BSindividuell <> 0 Then bsWert = Round(BSindividuell * Tariffaktor, Genauigkeit)

			' Nachlass and Zuschlag always scale the tariff-based rate, even when an individual
			' rate has replaced it. Example: BSTarif 2, Tariffaktor 1, BSZuschlag 0.1, BSNachlass
			' 0 gives 2 + 0.2 = 2.2.
			If BSNachlass <> 0 Or BSZuschlag <> 0 Then bsWert = bsWert + Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)

			Return bsWert
		End Get
	End Property
	''' <summary>Verhältnis von Ausnahme- zu Basis-Bruttosatz für die Berechnung der Prämienunter-(abweichung)</summary>
	Public ReadOnly Property BSAbweichung() As Decimal
		Get
			If BSBasis <> 0 Then
				' The relative deviation of BS from BSBasis. Example: BS 2.2, BSBasis 2 gives 0.1.
				' A zero base returns 0 instead of dividing by zero.
				Return BS / BSBasis - 1
			Else
				Return 0
			End If
		End Get
	End Property

	''' <summary>Innere Unruhen und böswillige Beschädigung</summary>
	Public Property InnereUnruhe() As Boolean
	''' <summary>Fahrzeuganprall</summary>
	Public Property FahrzeugAnprall() As Boolean
	''' <summary>Innere Unruhen und böswillige Beschädigung</summary>
	Public ReadOnly Property BSUnruhenTarif() As Decimal
		Get
			If InnereUnruhe Then
				Return Me.m_bsUnruhen
			Else
				Return 0
			End If
		End Get
	End Property
	''' <summary>Mietverlust durch Innere Unruhen und böswillige Beschädigung</summary>
	Public ReadOnly Property BSUnruhen() As Decimal
		Get
			' The rate is scaled by Tariffaktor and rounded like the base rate.
			Return Round(BSUnruhenTarif * Tariffaktor, Genauigkeit)
		End Get
	End Property
	''' <summary>Fahrzeuganprall</summary>
	Public ReadOnly Property BSAnprallTarif() As Decimal
		Get
			If FahrzeugAnprall Then
				Return Me.m_bsAnprall
			Else
				Return 0
			End If
		End Get
	End Property
	''' <summary>Mietverlust durch Fahrzeugprall</summary>
	Public ReadOnly Property BSAnprall() As Decimal
		Get
			Return Round(BSAnprallTarif * Tariffaktor, Genauigkeit)
		End Get
	End Property

	Public ReadOnly Property BSZusaetzlicheGefahrenTarif() As Decimal
		Get
			' This is the unscaled counterpart of BSZusaetzlicheGefahren, used for the tariff
			' premium.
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
	''' <summary>Besondere Gefahren (Zuschlag A)</summary>
	Public Property Zuschlag1() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag JA)</summary>
	Public Property Zuschlag2() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag B)</summary>
	Public Property Zuschlag3() As Boolean
	''' <summary>Anteil des Umsatzes aus Beherbergung > 50%</summary>
	Public Property AnteilÜber50() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag C)</summary>
	Public Property Zuschlag4() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag D))</summary>
	Public Property Zuschlag5() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag E)</summary>
	Public Property Zuschlag6() As Boolean
	''' <summary>Besondere Gefahren (Zuschlag A)</summary>
	Public ReadOnly Property Zuschlagssatz1() As Decimal
		Get
			If Zuschlag1 Then
				Return m_bsGefahr1
			Else
				Return 0
			End If
		End Get
	End Property
	''' <summary>Besondere Gefahren (Zuschlag JA)</summary>
	Public ReadOnly Property Zuschlagssatz2() As Decimal
		Get
			If Zuschlag2 Then
				Return m_bsGefahr2
			Else
				Return 0
			End If
		End Get
	End Property

	''' <summary>Zuschlagssatz Feuergefährlicher Betrieb</summary>
	Public Property BS_FeuergefahrBetrieb() As Decimal
	''' <summary>Zuschlagssatz Feuergefährlicher Betrieb</summary>
	Public Property ZuschlagssatzFeuergefährlicherBetrieb() As Decimal
	''' <summary>Zuschlagssatz Feuergefährlicher Betrieb</summary>
	Public ReadOnly Property Zuschlagssatz3Tarif() As Decimal
		Get
			If Zuschlag3 Then
				Return ZuschlagssatzFeuergefährlicherBetrieb
			Else
				Return 0
			End If
		End Get
	End Property
	''' <summary>Zuschlagssatz Feuergefährlicher Betrieb</summary>
	Public ReadOnly Property Zuschlagssatz3() As Decimal
		Get
			' No Tariffaktor is applied to this rate.
			Return Zuschlagssatz3Tarif
		End Get
	End Property
	''' <summary>Besondere Gefahren (Zuschlag C)</summary>
	Public Property Zuschlagssatz4() As Decimal
	''' <summary>Zuschlagssatz Summe</summary>
	Public ReadOnly Property Zuschlagssatz() As Decimal
		Get
			Dim zu As Decimal

			' Each rate already returns 0 when its flag is off. Zuschlagssatz4 is the freely
			' entered value.
			If Zuschlag1 Then zu += Zuschlagssatz1
			If Zuschlag2 Then zu += Zuschlagssatz2
			If Zuschlag4 Then zu += Zuschlagssatz4
			If Zuschlag3 Then zu += Zuschlagssatz3
			Return zu
		End Get
	End Property

	''' <summary>Brutto-Besondere-Gefahren-Beitrag</summary>
	Public ReadOnly Property BSZuschlagBesGefahrenTarif
		Get
			' Zuschlagssatz is a percentage of the rate. Example: BSTarif 2 with Zuschlagssatz 25
			' gives 0.5.
			Return Round((BSTarif) * (Zuschlagssatz / 100), Genauigkeit)
		End Get
	End Property
	''' <summary>Brutto-Besondere-Gefahren-Beitrag</summary>
	Public ReadOnly Property BSZuschlagBesGefahren
		Get
			Return Round((BS) * (Zuschlagssatz / 100), Genauigkeit)
		End Get
	End Property

	''' <summary>
	''' Liefert ob die Kalkulation aktuell ungültig ist.
	''' Z.B. wenn ein Zuschlag aktiviert wurde aber der Zuschlagssatz noch nicht eingegeben.
	''' </summary>
	Public ReadOnly Property KalkulationUngueltigBesondereGefahren() As Boolean
		Get
			' The calculation is invalid while a hazard is ticked but its rate is still 0.
			Return ProduktAktiv And ((Zuschlag1 And Zuschlagssatz1 = 0) Or _
			(Zuschlag2 And Zuschlagssatz2 = 0) Or _
			(Zuschlag3 And Zuschlagssatz3 = 0) Or _
			(Zuschlag4 And Zuschlagssatz4 = 0))
		End Get
	End Property

#End Region

#Region " Grundbeitrag "

	''' <summary>Haftzeitnachlass vom Tarifbeitrag</summary>
	Private ReadOnly Property BSHaftzeitNachlassTarif() As Decimal
		Get
			' The discount applies to the sum of the base rate, the special-hazard surcharge and
			' the additional hazards. It is subtracted once in GrundbeitragTarif.
			Return Round(((BSTarif) + (BSZuschlagBesGefahrenTarif) + (BSZusaetzlicheGefahrenTarif)) * Haftzeitrabatt, Genauigkeit)
		End Get
	End Property

	''' <summary>Haftzeitnachlass gesamt</summary>
	Public ReadOnly Property BSHaftzeitNachlass() As Decimal
		Get
			Return Round(((BS) + (BSZuschlagBesGefahren) + (BSZusaetzlicheGefahren)) * Haftzeitrabatt, Genauigkeit)
		End Get
	End Property

	''' <summary>Grundbeitrag Tarif</summary>
	Overrides ReadOnly Property GrundbeitragTarif() As Decimal
		Get
			'Frei vereinbarte Versicherungssumme, VSU
			'x Prämiensätze, (BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif - BSHaftzeitNachlassTarif) / 1000
			'= Grundbeitrag

			If Not ProduktAktiv Then Return 0

			' Rates are per mille of the sum insured. Example: VSU 100000 with a net rate of 2.5
			' gives 250.00.
			Return Round(VSU * (BSTarif + BSZuschlagBesGefahrenTarif + BSZusaetzlicheGefahrenTarif - BSHaftzeitNachlassTarif) / 1000, 2)
		End Get
	End Property
	''' <summary>Grundbeitrag</summary>
	Overrides ReadOnly Property Grundbeitrag() As Decimal
		Get
			If Not ProduktAktiv Then Return 0

			' This uses the same formula as the tariff premium, but with the Tariffaktor-scaled
			' rates.
			Return Round(VSU * (BS + BSZuschlagBesGefahren + BSZusaetzlicheGefahren - BSHaftzeitNachlass) / 1000, 2)
		End Get
	End Property
#End Region

	''' <summary>Bei Vereinbarung einer Pauschaldeklaration können die Entschädigungsgrenzen erhöht werden</summary>
	Public Property PauschaldeklarationBeruecksichtigen() As Boolean

	''' <summary>Prämie für erhöhte Entschädigungsgrenzen Tarif</summary>
	Public Property ErhoehungEntschaedigungsgrenzenTarif() As Decimal
	''' <summary>Prämie für erhöhte Entschädigungsgrenzen</summary>
	Public ReadOnly Property ErhoehungEntschaedigungsgrenzen() As Decimal
		Get
			If Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen Then Return 0
			' The premium counts only when the lump-sum declaration is agreed.
			Return Round(ErhoehungEntschaedigungsgrenzenTarif, 2)
		End Get
	End Property

	''' <summary>Gesamtbeitrag Tarif</summary>
	Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
		Get
			If Not ProduktAktiv Then Return 0
			Return GrundbeitragTarif + ErhoehungEntschaedigungsgrenzen
		End Get
	End Property
	''' <summary>Gesamtbeitrag</summary>
	Overrides ReadOnly Property Gesamtbeitrag() As Decimal
		Get
			If Not ProduktAktiv Then Return 0
			Return Grundbeitrag + ErhoehungEntschaedigungsgrenzen
		End Get
	End Property

#Region " Prämien "
	''' <summary>Versicherungssteuerbetrag </summary>
	Overrides ReadOnly Property VersicherungssteuerBetrag() As Decimal
		Get
			' Tax is taken on the net yearly premium after the minimum-premium factor, then
			' rounded to cents.
			Return Round(NettojahresBeitrag * VersicherungssteuerSatz, 2)
		End Get
	End Property
	''' <summary>Bruttojahresbeitrag</summary>
	Overrides ReadOnly Property BruttojahresBeitrag() As Decimal
		Get
			Return NettojahresBeitrag + VersicherungssteuerBetrag
		End Get
	End Property
	''' <summary>Nettozahlbeitrag</summary>
	Overrides ReadOnly Property Nettozahlbeitrag() As Decimal
		Get
			' The payment-mode surcharge is added to the yearly premium and rounded, then the
			' result is split into instalments. Example: 1000 at 0.05 with 4 instalments gives
			' 1050.00 / 4 = 262.50.
			Return Round((Round(NettojahresBeitrag * (1 + ZahlweiseZuschlagSatz),2)) / ZahlweiseIntervall,2)
		End Get
	End Property


	''' <summary>Vertragsmindestbeitrag (Spartenmindestbeitrag) für eine Versicherungsart</summary>
	Public Property VertragsmindestbeitragFaktor() As Decimal

	''' <summary>Die erste Prämie ist der Anteil des jährlichen Beitrags. Die folgende Formel lässt einen Spielraum von +-1 Cent zu</summary>
	Overrides ReadOnly Property NettoPraemie() As Decimal
		Get
			Return MyBase.NettoPraemie
		End Get
	End Property
	''' <summary>Netto-Jahresbeitrag</summary>
	Overrides ReadOnly Property NettojahresBeitrag() As Decimal
		Get
			' A factor of zero or below leaves the base premium unchanged. Example: a factor of
			' 0.9 turns 1000.00 into 900.00.
			If VertragsmindestbeitragFaktor > 0 Then
				'Problem: Der Vertragsmindestbeitrag wird entweder von der Basisprämie in CUBUS abgezogen. In der Offline-Version fällt daher im Vergleich zu CUBUS
				'eine Nullzuschlags-Differenz an. Um das zu vermeiden, kann hier in der Offline-Version der erloschene Vertragsmindestbeitragsteil als prozentualer Abzug 
				'vom Vertragsmindestbeitrag (=Faktor) berechnet werden
				Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)    'Damit wird versucht, Nullzuschlagsunterschiede zu vermeiden.
			Else
				Return MyBase.NettojahresBeitrag
			End If
		End Get
	End Property

	''' <summary>
	''' This is the yearly premium before the minimum-premium factor, for comparison with the scaled
	''' value.
	''' </summary>
	Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag As Decimal
		Get
			Return MyBase.NettojahresBeitrag
		End Get
	End Property

#End Region
	
End Class
