Option Explicit On

''' <summary>
''' Premium calculation for commercial burglary. Rates are per mille of the sum insured. Rebates and
''' surcharges are whole percent numbers (15 means 15 %), while BSZuschlag and BSNachlass are
''' fractions. Every Tarif member leaves out Tariffaktor, and its counterpart without the suffix
''' includes it.
''' </summary>
Public Class clsGewerbeED
    Inherits clsVersicherung

    Private Const MAXSICHERUNGSRABATT As Decimal = 15
    Private ReadOnly m_perZuschlagBU As Decimal

    ''' <summary>
    ''' Index 0 means no rebate; indices 1 to 6 follow the fractions 25 %, 20 %, 15 %, 10 %, 5 % and
    ''' 2 % in BruchteilRabattSatz.
    ''' </summary>
    Private ReadOnly BRUCHTEILRABATTE(7) As Decimal
    ''' <summary>
    ''' Index n holds the rebate for measure n; measure 6 uses its own entered rate instead.
    ''' </summary>
    Private ReadOnly SICHERUNGSRABATTE(5) As Decimal
    ''' <summary>
    ''' Index 0 means no deductible; indices 1 to 3 are read from the tariff file in the
    ''' constructor.
    ''' </summary>
    Private ReadOnly SELBSTBEHALTRABATTE(3) As Decimal

    ''' <summary>
    ''' Konstruktor. Es wird lediglich der generelle Zuschlag für Berufsunfähigkeit mit
    ''' ED als Nebengefahr eingelesen.
    ''' </summary>
    Public Sub New()
        ' All tariff-file reads happen once here, so later changes to the tariff file do not reach
        ' an existing instance.
        m_perZuschlagBU = MyDec(ReadNode("/Haupttarif/BU/Zuschlag_ED"))

        BRUCHTEILRABATTE(0) = 0
        BRUCHTEILRABATTE(1) = 10
        BRUCHTEILRABATTE(2) = 12
        BRUCHTEILRABATTE(3) = 15
        BRUCHTEILRABATTE(4) = 17
        BRUCHTEILRABATTE(5) = 20
        BRUCHTEILRABATTE(6) = 30

        SICHERUNGSRABATTE(1) = 10
        SICHERUNGSRABATTE(2) = 15
        SICHERUNGSRABATTE(3) = 15
        SICHERUNGSRABATTE(4) = 25
        SICHERUNGSRABATTE(5) = 25

        SELBSTBEHALTRABATTE(0) = 0
        ' The tariff file holds the deductible rebates as fractions, and they are scaled to
        ' percent here: 0.05 becomes 5.
        SELBSTBEHALTRABATTE(1) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='500']/ED")) * 100
        SELBSTBEHALTRABATTE(2) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='1000']/ED")) * 100
        SELBSTBEHALTRABATTE(3) = MyDec(ReadNode("/Haupttarif/Selbstbehalt/Nachlass[@SB='2500']/ED")) * 100

        Genauigkeit = 5
        Spartenmindestbeitrag = 35
    End Sub

    ''' <summary>
    ''' Hier wird der Name des Produktes als Zeichenkette abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property Produkt As String
        Get
            Return "Gewerbeversicherung Risiko Einbruchdiebstahl"
        End Get
    End Property

    ''' <summary>
    ''' Liefert eine Bezeichnung des Risikos in Form von drei Buchstaben.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Bezeichnung der Zuschlagsgefahr</returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property ProduktKurz As String
        Get
            Return "ED"
        End Get
    End Property

#Region "Deklaration"
    ''' <summary>
    ''' Die Leichtbauweise wird abgefragt
    ''' </summary>
    ''' <value>Gebäude leichte Bauweise?</value>
    ''' <returns>Gebäude leichte Bauweise?</returns>
    ''' <remarks></remarks>
    Public Property Leichtbauweise As Boolean

    ''' <summary>
    ''' Die Sicherheitsklasse wird abgefragt.
    ''' </summary>
    ''' <value>Sicherheitsklasse</value>
    ''' <returns>Sicherheitsklasse</returns>
    ''' <remarks></remarks>
    Public Property SK As Integer

    ''' <summary>
    ''' Sind sind die Schäden an elektronischen Magnet Anlagen zu versichern?
    ''' </summary>
    ''' <value>Marktzeiten?</value>
    ''' <returns>Marktzeiten?</returns>
    ''' <remarks></remarks>
    Public Property EMA As Boolean


    ''' <summary>
    ''' Prüft, ob das Produkt aktiv ist und ob wenigstens einer der folgenden Punkte zutrifft:
    '''  * Gebäude leichter Bauweise?
    '''  * Sicherheitsklasse 1 und VSU >= 1 Mio??
    '''  * Sicherheitsklasse 2 und VSU > 250.000??
    '''  * Sicherheitsklasse 3 ist gegeben
    '''  * Sind die Schäden an elektronischen Magnet Anlagen zu versichern?
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public ReadOnly Property FragebogenErforderlich
        Get
            ' VB "And" and "Or" evaluate every operand, so VSU is read even when the product is
            ' inactive. The bounds differ: SK 1 needs at least 1,000,000, while SK 2 needs more
            ' than 250,000, so exactly 250000 does not require the questionnaire.
            Return ProduktAktiv And (Leichtbauweise _
                                     Or (SK = 1 And VSU >= 1000000) _
                                     Or (SK = 2 And VSU > 250000) _
                                     Or (SK = 3) _
                                     Or EMA)
        End Get
    End Property

#End Region

#Region "Versicherungssummen inkl. Anzeige in Inhaltsliste"
    ''' <summary>
    ''' Hier wird VSU für Maschinen, Maschinenanlagen, Betriebs- und Geschäftsausstattung
    ''' sowie Bestand an Dekorationsgegenständen, Prüfmitteln und Werkzeugen abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme</returns>
    ''' <remarks></remarks>
    Public Property VSU_Betriebseinrichtung As Decimal

    ''' <summary>
    ''' Hier wird VSU für Vorräte abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme Vorräte</returns>
    ''' <remarks></remarks>
    Public Property VSU_Vorraete As Decimal

    ''' <summary>
    ''' Hier wird die VSU Vorsorge abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme Vorsorge</returns>
    ''' <remarks></remarks>
    Public Property VSU_Vorsorge As Decimal

    ''' <summary>
    ''' Werden alle Versicherungssummen in einer Position geführt, so wird VSU hier abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme in einer Position</returns>
    ''' <remarks></remarks>
    Public Property VSU_InEinerPosition As Decimal

    ''' <summary>
    ''' Hier wird die VSU für die Position "Arbeitsstoffe, Schmierstoffe, Hilfsstoffe" abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Arbeitsstoffe, Schmierstoffe, Hilfsstoffe"</returns>
    ''' <remarks></remarks>
    Public Property VSU_21 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für die Position "Versandpacktaschen und -behälter, Büro- und Verbrauchsmaterial, Ersatzteile" abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Versandpacktaschen und -behälter, Büro- und Verbrauchsmaterial, Ersatzteile"</returns>
    ''' <remarks></remarks>
    Public Property VSU_22 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Dekorationsgegenstände und Ausstellungsmodelle abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Dekorationsgegenstände und Ausstellungsmodelle"</returns>
    ''' <remarks></remarks>
    Public Property VSU_23 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Einbauten in Räume für fremde Rechnung abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Einbauten in Räume für fremde Rechnung"</returns>
    ''' <remarks></remarks>
    Public Property VSU_24 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Gartenmöbel, Additive Öl und Chemikalien abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Gartenmöbel, Additive Öl und Chemikalien"</returns>
    ''' <remarks></remarks>
    Public Property VSU_25 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Transportbehälter abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Transportbehälter"</returns>
    ''' <remarks></remarks>
    Public Property VSU_26 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Werbetafeln und Kfz-Geräte bis 5.000 EUR abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Werbetafeln und Kfz-Geräte bis 5.000 EUR"</returns>
    ''' <remarks></remarks>
    Public Property VSU_27 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Anzahlungen für Versicherungskauf abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Anzahlungen für Versicherungskauf"</returns>
    ''' <remarks></remarks>
    Public Property VSU_28 As Decimal

    ''' <summary>
    ''' Hier wird die VSU für Geschäftsunterlagen- und -urkunden abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für "Geschäftsunterlagen- und -urkunden"</returns>
    ''' <remarks></remarks>
    Public Property VSU_29 As Decimal

    ''' <summary>
    ''' Hier wird abgefragt, ob eine Stichtagsversicherung gewünscht ist.
    ''' </summary>
    ''' <value>Stichtag?</value>
    ''' <returns>Stichtag?</returns>
    ''' <remarks></remarks>
    Public Property Stichtagsversicherung As Boolean

    ''' <summary>
    ''' Hier wird abgefragt, ob eine summarische Versicherung gewünscht ist.
    ''' </summary>
    ''' <value>Summarisch?</value>
    ''' <returns>Summarisch?</returns>
    ''' <remarks></remarks>
    Public Property SummarischeVersicherung As Boolean

    ''' <summary>
    ''' Falls die Versicherungssumme an einer Stelle gebildet wird, so wird diese
    ''' Versicherungssumme hier abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Versicherungssumme für eine Position oder bei Stichtag</returns>
    ''' <remarks></remarks>
    Public Overrides Property VSU As Decimal
        Get
            ' Reading VSU also writes SummarischeVersicherung. With one combined position it
            ' becomes the opposite of Stichtagsversicherung. Otherwise it is set True when there
            ' is no Stichtag and left unchanged when there is one. Every expression that reads VSU
            ' triggers this, including FragebogenErforderlich, Staffelindex and BSTarif.
            If (VSU_InEinerPosition <> 0) Then
                SummarischeVersicherung = Not Stichtagsversicherung
                Return VSU_InEinerPosition
            Else
                If Not Stichtagsversicherung Then SummarischeVersicherung = True
                If Stichtagsversicherung Then
                    Return VSU_Betriebseinrichtung _
                           + Round(0.5 * VSU_Vorraete, 0) _
                           + VSU_Vorsorge
                Else
                    Return VSU_Betriebseinrichtung _
                           + VSU_Vorraete _
                           + VSU_Vorsorge
                End If
            End If
        End Get
        Set(value As Decimal)
        End Set
    End Property
#End Region

#Region "Beitragssatz"
    Private m_sRisikozone As String

    ''' <summary>
    ''' Die Risikozone wird eingegeben und in anschließend von einem Stringwert (Ziffer)
    ''' in eine römische Zahl umgewandelt.
    ''' </summary>
    ''' <value>Risikozone</value>
    ''' <returns>Risikozone</returns>
    ''' <remarks></remarks>
    Public Property Risikozone As String
        Get
            Return m_sRisikozone
        End Get
        Set(value As String)
            ' Only the digits "1" to "5" are accepted. Any other input, including a roman numeral
            ' such as "II" or Nothing, is stored as "".
            Select Case value
                Case "1"
                    value = "I"
                Case "2"
                    value = "II"
                Case "3"
                    value = "III"
                Case "4"
                    value = "IV"
                Case "5"
                    value = "V"
                Case Else
                    value = ""
            End Select
            m_sRisikozone = value
            ' Every assignment reloads the rate tables at once.
            ' BeitragssatzDurchBetriebsartFixiert therefore has to be set before Risikozone and
            ' Risikogruppe, because changing it later does not trigger a reload.
            LadeBeitragsstaffel()
        End Set
    End Property

    ReadOnly Property Zone As Int16
        Get
            Select Case Risikozone
                Case "I"
                    Return 1
                Case "II"
                    Return 2
                Case "III"
                    Return 3
                Case "IV"
                    Return 4
                Case "V"
                    Return 5
                Case Else
                    ' An empty or unknown zone counts as zone 1 here, while Risikozone itself
                    ' stays "".
                    Return 1
            End Select
        End Get
    End Property

    Private m_sRisikogruppe As String

    ''' <summary>
    ''' Die Risikogruppe wird eingegeben.
    ''' </summary>
    ''' <value>Beitragsabstufungsgruppe</value>
    ''' <returns>Beitragsabstufungsgruppe</returns>
    ''' <remarks></remarks>
    Public Property Risikogruppe As String
        Get
            Return m_sRisikogruppe
        End Get
        Set(value As String)
            m_sRisikogruppe = value
            LadeBeitragsstaffel()
        End Set
    End Property

    ''' <summary>
    ''' Variable hält wert, ob die Betriebsart einen fixen Beitragssatz hat.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BeitragssatzDurchBetriebsartFixiert As Boolean

    ''' <summary>
    ''' Es wird die Beitragssatzstaffel in Abhängigkeit der Risikozone und -gruppe eingelesen.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LadeBeitragsstaffel()
        ' Nothing is loaded until both zone and group have been assigned, so the first of the two
        ' setters loads nothing. An empty zone string is not Nothing and still proceeds.
        If (IsNothing(Risikozone) Or IsNothing(Risikogruppe)) Then Exit Sub

        ' Both MIN_VSU and BS_VSU are cleared in this branch, so no band from an earlier load
        ' remains.
        If (BeitragssatzDurchBetriebsartFixiert Or Risikogruppe = "-") Then
            'Für Risikogruppe - entfällt die Mindesttbeitragsstaffel: Gruppen  (I/II/III/IV/V / -
            MIN_VSU(0) = 0
            MIN_VSU(1) = 0
            MIN_VSU(2) = 0
            MIN_VSU(3) = 0
            MIN_VSU(4) = 0
            MIN_VSU(5) = 0
            MIN_VSU(6) = 0
            MIN_VSU(7) = 0
            MIN_VSU(8) = 0
            MIN_VSU(9) = 0
            Array.Clear(BS_VSU, 0, BS_VSU.Length)
        Else
            ' Index k reads the band whose vsu attribute is the band's upper limit, matching
            ' Staffelindex. Index 9 reads the node with vsu='99999999' and covers every VSU above
            ' 10,000,000.
            BS_VSU(0) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='0']/Beitragssatz"))
            BS_VSU(1) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='50000']/Beitragssatz"))
            BS_VSU(2) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='250000']/Beitragssatz"))
            BS_VSU(3) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='500000']/Beitragssatz"))
            BS_VSU(4) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='1000000']/Beitragssatz"))
            BS_VSU(5) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='2500000']/Beitragssatz"))
            BS_VSU(6) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='5000000']/Beitragssatz"))
            BS_VSU(7) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='7500000']/Beitragssatz"))
            BS_VSU(8) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='10000000']/Beitragssatz"))
            BS_VSU(9) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='99999999']/Beitragssatz"))

            MIN_VSU(0) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='0']/Mindestbeitrag"))
            MIN_VSU(1) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='50000']/Mindestbeitrag"))
            MIN_VSU(2) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='250000']/Mindestbeitrag"))
            MIN_VSU(3) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='500000']/Mindestbeitrag"))
            MIN_VSU(4) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='1000000']/Mindestbeitrag"))
            MIN_VSU(5) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='2500000']/Mindestbeitrag"))
            MIN_VSU(6) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='5000000']/Mindestbeitrag"))
            MIN_VSU(7) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='7500000']/Mindestbeitrag"))
            MIN_VSU(8) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='10000000']/Mindestbeitrag"))
            MIN_VSU(9) = MyDec(ReadNode("/Haupttarif/ED/Risikzone[@zone='" & Risikozone & "']/Risikogruppe[@gruppe='" & Risikogruppe & "']/Summenstaffel[@vsu='99999999']/Mindestbeitrag"))
        End If
    End Sub

    ''' <summary>
    ''' Hier wird abhängig von VSU ermittelt welcher Staffelreiter relevant ist.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Staffelindex als Zahl von 0 ... 9</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property Staffelindex
        Get
            ' Only a VSU of exactly 0 maps to index 0, and the bounds are inclusive: 250000 gives
            ' 2, 250001 gives 3. A negative VSU falls into index 1.
            If (VSU = 0) Then Return 0
            If (VSU <= 50000) Then Return 1
            If (VSU <= 250000) Then Return 2
            If (VSU <= 500000) Then Return 3
            If (VSU <= 1000000) Then Return 4
            If (VSU <= 2500000) Then Return 5
            If (VSU <= 5000000) Then Return 6
            If (VSU <= 7500000) Then Return 7
            If (VSU <= 10000000) Then Return 8
            Return 9
        End Get
    End Property

    ''' <summary>
    ''' An upper bound of 10 gives eleven elements, while Staffelindex only yields 0 to 9.
    ''' </summary>
    Private BS_VSU(10) As Decimal
    'Die Beitragssätze müssen nach der Eingabe der Risikozone und -gruppe und anschließendem Aufruf
    'der Methode "LadeBeitragsstaffel" neu gesetzt werden.
    Private MIN_VSU(10) As Decimal

    ''' <summary>
    ''' Kürzel für die Betriebsart.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Betriebsart </returns>
    ''' <remarks></remarks>
    Public Property BANR As String

    ''' <summary>
    ''' Die Variable hält den Wert, ob für das Risiko bereits eine Anfrage vorliegt
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HatAnfrage As Boolean

    ''' <summary>
    ''' Hier wird die Beitragsstaffel weitergegeben
    ''' </summary>
    ''' <value></value>
    ''' <returns>(Reinbeitragssatz nach Beitragsstaffel, Individueller Reinbeitragssatz</returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property BSTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            ' VB "And" evaluates every operand, and a Nothing BANR compares equal to "", so it
            ' counts as no business type. With a business type, no inquiry and no fixed rate, the
            ' rate comes from gTarifwerk by BANR, Zone and VSU.
            If (BANR <> "" And Not HatAnfrage And Not BeitragssatzDurchBetriebsartFixiert) Then
                gTarifwerk.Load_InhED(BANR, Zone)
                Return gTarifwerk.BS_InhED(VSU)
            Else
                If (BeitragssatzDurchBetriebsartFixiert Or HatAnfrage) Then
                    ' With an inquiry BSindividuell is always used. With only a fixed rate, the
                    ' value stored through SetBaseBS wins unless it is 0.
                    If (MyBase.BSTarif = 0 Or HatAnfrage) Then Return BSindividuell Else Return MyBase.BSTarif
                Else
                    ' A band rate of 0 falls back to BSindividuell, which is itself 0 unless
                    ' entered.
                    If (BS_VSU(Staffelindex) = 0) Then Return BSindividuell Else Return BS_VSU(Staffelindex)
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Methode setzt den BSTarif.
    ''' </summary>
    ''' <param name="nBS"></param>
    ''' <remarks></remarks>
    Public Sub SetBaseBS(ByVal nBS As Decimal)
        ' Stores the base rate that MyBase.BSTarif returns, which BSTarif uses when the rate is
        ' fixed by the business type. Debug.Print only runs in debug builds.
        SetBSTarif(nBS)
        Debug.Print(MyBase.BSTarif)
    End Sub

    ''' <summary>
    ''' Die Staffelmindestbeiträge in Abhängigkeit von der VSU und dem Beitragssatz
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Rabatte werden hier abgezogen, da ein Mindesbeitrag nicht unterschritten werden kann.
    ''' Erst danach kommt der gruppenunabhängige Sockel oder falls vorhanden der Vertragsmindestbeitrag.</remarks>
    Public ReadOnly Property StaffelmindestbeitragTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            ' The deductible rebate is applied and rounded to cents before the security rebate,
            ' and the final product is not rounded. Worked: minimum 200, deductible 5 %, security
            ' 15 %. That gives 190.00, then 161.5.
            Return Round(MIN_VSU(Staffelindex) * (1 - SelbstbehaltRabattSatz / 100), 2) * (1 - SicherungsmassnahmeRabattsatz / 100)
        End Get
    End Property

    Public ReadOnly Property Staffelmindestbeitrag As Decimal
        Get
            ' Tariffaktor is applied after both rebates, and the result is rounded to cents once.
            Return Round(StaffelmindestbeitragTarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Hier wird der individuelle Reinbeitragssatz abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Falls kein individueller Reinbeitragssatz angegeben ist, entspricht er dem Grundbeitrag des
    ''' Produktes vor Abzug Bruchteil- und betriebsartabhängiger Rabatte. Sie werden für die Abfrage
    ''' von Einschlüssen benötigt.</remarks>
    Public Property BSindividuell As Decimal

    ''' <summary>
    ''' Hier wird der Nachlass in Prozent auf den Beitragssatz abgefragt. Der Nachlass
    ''' erfolgt vor Abzug Sicherungs- und Selbstbehaltsrabatt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BSNachlass As Decimal

    ''' <summary>
    ''' Hier wird der Zuschlag in Prozent auf den Beitragssatz abgefragt. Der Zuschlag
    ''' erfolgt vor Abzug Sicherungs- und Selbstbehaltsrabatt. Er geht aber vor dem Nachlass in
    ''' die Berechnung ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BSZuschlag As Decimal

    ''' <summary>
    ''' Hier wird der "Basisbeitragssatz" (=Tarif-Rohbeitragssatz ohne Rabatte, Zuschläge, etc) für einen
    ''' Beitragssatz jenseits der obersten Beitragsstaffel berechnet. Alle Rabatte und Zuschläge auf den
    ''' Rohbeitragssatz sind hier 0!
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>Die Berechnung erfolgt in folgender Reihenfolge
    '''  - Taktung und Hochrechnung der Staffelbeiträge laut Tarif
    '''  - Zu- bzw. Nachlass auf das Beitragsergebnis
    '''  - Tarifänderung
    ''' </remarks>
    Public ReadOnly Property BSBasis As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            ' BSBasis ignores any individual rate, surcharge or discount. BSAbweichung compares BS
            ' against it.
            Return Round(BSTarif * Tariffaktor, Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Der individuelle oder sich aus der Staffel ergebehnde Beitragssatz wird entsprechend
    ''' festgelegt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property BS As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            Dim dBSseverelyDamage As Decimal
            ' Genauigkeit is 5 from the constructor, so every rate here carries five decimals.
            dBSseverelyDamage = Round(BSTarif * Tariffaktor, Genauigkeit)
            'Individueller Beitragssatz
            If (BSindividuell <> 0) Then dBSseverelyDamage = Round(BSindividuell * Tariffaktor, Genauigkeit)
            'Nachlass bzw. Zuschlag
            If (BSNachlass <> 0 Or BSZuschlag <> 0) Then
                ' The surcharge or discount is always taken from the tariff rate, even when an
                ' individual rate replaced it above, and it is used as a fraction. Worked: BSTarif
                ' 2, Tariffaktor 1.1, BSindividuell 3, BSZuschlag 0.1. That gives 3.3 + 0.22 =
                ' 3.52.
                dBSseverelyDamage += Round(Round(BSTarif * Tariffaktor, Genauigkeit) * (BSZuschlag - BSNachlass), Genauigkeit)
            End If
            Return dBSseverelyDamage
        End Get
    End Property

    ''' <summary>
    ''' Hier wird die Abweichung zum Durchschnittsbeitragssatz der Gruppe abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Abweichung</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property BSAbweichung As Decimal
        Get
            ' Ratio minus one: BS 2.42 against BSBasis 2.2 gives 0.1. A BSBasis of 0 returns 0
            ' instead of dividing by zero.
            If (BSBasis <> 0) Then Return BS / BSBasis - 1 Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Hier wird die Beitragsbemessung abgefragt, die für die Einstellung der BU als
    ''' Nebengefahr verwendet werden muss.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Beitragsbemessung für BU als Nebengefahr</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property BeitragBasisFuerBU As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            'Individueller Beitragssatz
            Dim dBSseverelyDamage As Decimal = BSTarif
            If (BSindividuell <> 0) Then dBSseverelyDamage = BSindividuell
            'Nachlass bzw. Zuschlag
            If (BSNachlass <> 0 Or BSZuschlag <> 0) Then
                dBSseverelyDamage += Round(BSTarif * (BSZuschlag - BSNachlass), Genauigkeit)
            End If

            ' Neither the rate nor the rebates and surcharge carry Tariffaktor here. Those three
            ' amounts are computed on BSTarif, not on the individual or adjusted rate built above.
            Return dBSseverelyDamage - BSSicherungsrabattTarif + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif
        End Get
    End Property

#End Region

#Region "Sicherungsmaßnahmen"
    ''' <summary>
    ''' Die Sicherungsmaßnahme1 wird in Abhängigkeit der Sicherheitsklasse abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme1 As Boolean

    ''' <summary>
    ''' Die Sicherungsmaßnahme2 wird in Abhängigkeit der Sicherheitsklasse abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme2 As Boolean

    ''' <summary>
    ''' Die Sicherungsmaßnahme3 wird in Abhängigkeit der Sicherheitsklasse abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme3 As Boolean

    ''' <summary>
    ''' Die Sicherungsmaßnahme4 wird in Abhängigkeit der Sicherheitsklasse abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme4 As Boolean

    ''' <summary>
    ''' Die Sicherungsmaßnahme5 wird in Abhängigkeit der Sicherheitsklasse abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme5 As Boolean

    ''' <summary>
    ''' Die Sicherungsmaßnahme6 besagt, dass das Risiko einem anderen Risiko zugerechnet werden kann,
    ''' sodass ein individueller Rabatt gewährt wird (z.B weil der Kunde ein weiteres Risiko besitzt,
    ''' das höhere Sicherheiten aufweist. In diesem Fall wird der individuelle Sicherungsrabatt
    ''' durch den Versicherer vorgenommen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme6 As Boolean

    ''' <summary>
    ''' Der individuelle Sicherungsrabatt wird für Sicherungsmaßnahme6 entsprechend abgefragt.
    ''' Der Versicherer kann einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme
    ''' vornehmen (vgl. "SicherheitKlasse" für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Über- bzw. Unterschreitung bei Wert von 15 prüfen)</returns>
    ''' <remarks></remarks>
    Public Property Sicherungsmassnahme6Rabattsatz As Decimal

    ''' <summary>
    ''' Der Sicherungsmaßnahmenrabattsatz1 wird entsprechend zurückgegeben. Der Versicherer kann
    ''' einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme vornehmen (vgl. "SicherheitKlasse"
    ''' für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent</returns>
    ''' <remarks></remarks>
    ReadOnly Property Sicherungsmassnahme1Rabattsatz As Decimal
        Get
            If (Not Sicherungsmassnahme1) Then Return 0
            Return SICHERUNGSRABATTE(1)
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsmaßnahmenrabattsatz2 wird entsprechend zurückgegeben. Der Versicherer kann
    ''' einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme vornehmen (vgl. "SicherheitKlasse"
    ''' für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent</returns>
    ''' <remarks></remarks>
    ReadOnly Property Sicherungsmassnahme2Rabattsatz As Decimal
        Get
            If (Not Sicherungsmassnahme2) Then Return 0
            Return SICHERUNGSRABATTE(2)
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsmaßnahmenrabattsatz3 wird entsprechend zurückgegeben. Der Versicherer kann
    ''' einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme vornehmen (vgl. "SicherheitKlasse"
    ''' für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent</returns>
    ''' <remarks></remarks>
    ReadOnly Property Sicherungsmassnahme3Rabattsatz As Decimal
        Get
            If (Not Sicherungsmassnahme3) Then Return 0
            Return SICHERUNGSRABATTE(3)
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsmaßnahmenrabattsatz4 wird entsprechend zurückgegeben. Der Versicherer kann
    ''' einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme vornehmen (vgl. "SicherheitKlasse"
    ''' für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Über- bzw. Unterschreitung bei Wert > 25 prüfen)</returns>
    ''' <remarks></remarks>
    ReadOnly Property Sicherungsmassnahme4Rabattsatz As Decimal
        Get
            If (Not Sicherungsmassnahme4) Then Return 0
            Return SICHERUNGSRABATTE(4)
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsmaßnahmenrabattsatz5 wird entsprechend zurückgegeben. Der Versicherer kann
    ''' einen Sicherungsrabatt für die vom Kunden verlangte Maßnahme vornehmen (vgl. "SicherheitKlasse"
    ''' für nähere Angaben).
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Über- bzw. Unterschreitung bei Wert > 25 prüfen)</returns>
    ''' <remarks></remarks>
    ReadOnly Property Sicherungsmassnahme5Rabattsatz As Decimal
        Get
            If (Not Sicherungsmassnahme5) Then Return 0
            Return SICHERUNGSRABATTE(5)
        End Get
    End Property


    ''' <summary>
    ''' Der Gesamtwert an summierten Sicherungsmaßnahmerabatten wird zurückgegeben.
    '''  Der Höchstwert beträgt 15%.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SicherungsmassnahmeRabattsatz As Decimal
        Get
            Dim dRabattsatz As Decimal = 0

            ' Each per-measure rate property already returns 0 when its measure is not chosen.
            If (Sicherungsmassnahme1) Then dRabattsatz += Sicherungsmassnahme1Rabattsatz
            If (Sicherungsmassnahme2) Then dRabattsatz += Sicherungsmassnahme2Rabattsatz
            If (Sicherungsmassnahme3) Then dRabattsatz += Sicherungsmassnahme3Rabattsatz
            If (Sicherungsmassnahme4) Then dRabattsatz += Sicherungsmassnahme4Rabattsatz
            If (Sicherungsmassnahme5) Then dRabattsatz += Sicherungsmassnahme5Rabattsatz
            If (Sicherungsmassnahme6) Then dRabattsatz += Sicherungsmassnahme6Rabattsatz
            ' The sum of all chosen measures, including the freely entered rate of measure 6, is
            ' capped at 15. For example, measures 1 and 2 give 10 + 15 = 25, returned as 15.
            If (dRabattsatz > 15) Then dRabattsatz = 15
            Return dRabattsatz
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsrabatt auf Basis des Reinbeitragssatzes wird auf den Tarifbeiträgen berechnet.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property BSSicherungsrabattTarif
        Get
            ' Computed on BSTarif, so this amount ignores an individual rate and the surcharge or
            ' discount.
            Return Round(BSTarif * (SicherungsmassnahmeRabattsatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Der Sicherungsrabatt auf Basis des Reinbeitragssatzes wird auf den Beiträgen berechnet.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property BSSicherungsrabatt
        Get
            ' Computed on BS, so an individual rate and the surcharge or discount change this
            ' amount.
            Return Round(BS * (SicherungsmassnahmeRabattsatz / 100), Genauigkeit)
        End Get
    End Property

#End Region

#Region "Besondere Gefahren"
    ''' <summary>
    '''  Der Zuschlag wird abgefragt, ob besondere Gefahren beaufsichtigt bzw. unbeaufsichigt gelagert werden.
    '''  Es kann hier der Beitragssatz um 0%, 50% oder 100% erhöht werden. Dabei wird auf den
    '''  Beitrag abzgl Sicherungsmaßnahmerabatte aufgeschlagen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Unterschreitung bei Wert % < 100 prüfen)</returns>
    ''' <remarks></remarks>
    Public Property Zuschlag2 As Boolean

    ''' <summary>
    '''  Der Zuschlag wird abgefragt, ob grobe Fahrlässigkeit versichert werden soll.
    '''  Es kann hier der Beitragssatz um 0%, 50% oder 100% erhöht werden. Dabei wird auf den
    '''  Beitrag abzgl Sicherungsmaßnahmerabatte aufgeschlagen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Unterschreitung bei Wert % < 100 prüfen)</returns>
    ''' <remarks></remarks>
    Public Property Zuschlag3 As Boolean

    ''' <summary>
    '''  Der Zuschlag wird abgefragt, ob Elementargefahren mitversichert werden sollen.
    '''  Es kann hier der Beitragssatz um 0%, 50% oder 100% erhöht werden. Dabei wird auf den
    '''  Beitrag abzgl Sicherungsmaßnahmerabatte aufgeschlagen
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent (Erhebliche Unterschreitung bei Wert % < 100 prüfen)</returns>
    ''' <remarks></remarks>
    Public Property Zuschlag6 As Boolean

    ''' <summary>
    ''' Der Zuschlagsatz für die zweite Besondere Gefahr wird abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zuschlagssatz in Prozent</returns>
    Public Property Zuschlagssatz2 As Decimal

    ''' <summary>
    ''' Der Zuschlagsatz für die dritte Besondere Gefahr wird abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zuschlagssatz in Prozent</returns>
    Public Property Zuschlagssatz3 As Decimal

    ''' <summary>
    ''' Der Zuschlagsatz für die sechste Besondere Gefahr wird abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Zuschlagssatz in Prozent</returns>
    Public Property Zuschlagssatz6 As Decimal

    ''' <summary>
    ''' Es wird die Summe an Zuschlagssätzen für besondere Gefahren zurückgegeben.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Summe an Zuschlagsätzen in Prozent</returns>
    ReadOnly Property Zuschlagssatz As Decimal
        Get
            Dim dZuschlag As Decimal
            If Zuschlag2 Then dZuschlag += Zuschlagssatz2
            If Zuschlag3 Then dZuschlag += Zuschlagssatz3
            If Zuschlag6 Then dZuschlag += Zuschlagssatz6
            Return dZuschlag
        End Get
    End Property

    ''' <summary>
    ''' Der Beitragszuschlag für die Absicherung besonderer Gefahren auf Basis des Reinbeitragssatzes wird auf den Tarifbeiträgen berechnet.
    ''' Als Berechnungsgrundlage dient der Tarifbetrag unter Berücksichtigung der Sicherungsmaßnahmenrabatte.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property BSZuschlagBesGefahrenTarif
        Get
            ' The surcharge base is the rate after the security rebate. BSTarif 2 with a 15 %
            ' rebate leaves 1.7, and a 50 % surcharge on that is 0.85.
            Return Round((BSTarif - BSSicherungsrabattTarif) * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Der Beitragszuschlag für die Absicherung besonderer Gefahren auf Basis des Reinbeitragssatzes wird auf den Beiträgen berechnet.
    ''' Als Berechnungsgrundlage dient der Beitrag unter Berücksichtigung der Sicherungsmaßnahmenrabatte.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property BSZuschlagBesGefahren
        Get
            ' Same base rule as the Tarif variant, applied to BS.
            Return Round((BS - BSSicherungsrabatt) * (Zuschlagssatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Prüfung, ob Zuschlag in den Berechnungen berücksichtigt werden.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property KalkulationUngueltigBesondereGefahren As Boolean
        Get
            ' True when a surcharge is chosen but its rate is 0, so the chosen hazard would add
            ' nothing to the premium.
            Return ProduktAktiv And ((Zuschlag2 And Zuschlagssatz2 = 0) _
                                     Or (Zuschlag3 And Zuschlagssatz3 = 0) _
                                     Or (Zuschlag6 And Zuschlagssatz6 = 0))
        End Get
    End Property

#End Region

#Region "Selbstbehalt"
    Public Property Selbstbehalt As String

    ''' <summary>
    ''' Der Selbstbehaltsrabattsatz wird zurückgegeben.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Wert in Prozent</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelbstbehaltRabattSatz() As Decimal
        Get
            ' Matching is on exact text, so every listed spelling must be kept. Any other value,
            ' Nothing included, gives index 0, which is no rebate.
            Select Case Selbstbehalt
                Case "500 €", "500 EUR", "500"
                    Return SELBSTBEHALTRABATTE(1)
                Case "1.000 €", "1.000 EUR", "1.000", "1000"
                    Return SELBSTBEHALTRABATTE(2)
                Case "2.500 €", "2.500 EUR", "2.500", "2500"
                    Return SELBSTBEHALTRABATTE(3)
                Case Else
                    Return SELBSTBEHALTRABATTE(0)
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Der Selbstbehaltsrabatt auf Basis des Reinbeitragssatzes wird auf den Tarifbeiträgen berechnet.
    ''' Als Berechnungsbasis dient der Tarifbeitrag unter Berücksichtigung der
    ''' Sicherungsmaßnahmenrabatte und Zuschläge.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property BSSelbstbehaltRabattTarif
        Get
            ' The deductible rebate is taken from the rate after the security rebate and after the
            ' surcharge, so a surcharge also raises this rebate.
            Return Round((BSTarif - BSSicherungsrabattTarif + BSZuschlagBesGefahrenTarif) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

    ''' <summary>
    ''' Der Selbstbehaltsrabatt auf Basis des Reinbeitragssatzes wird auf den Beiträgen berechnet.
    ''' Als Berechnungsbasis dient der Beitrag unter Berücksichtigung der
    ''' Sicherungsmaßnahmenrabatte und Zuschläge.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property BSSelbstbehaltRabatt
        Get
            ' Same base rule as the Tarif variant, applied to BS.
            Return Round((BS - BSSicherungsrabatt + BSZuschlagBesGefahren) * (SelbstbehaltRabattSatz / 100), Genauigkeit)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Summe von zwei Summanden:
    '''  1.) Basis-Reinbeitrag (aktualisierte Tarifänderung mit auf die oberste Beitragsstaffel
    '''      hochgerechnetem Reinbeitrag)
    '''  2.) Zu- bzw. Nachlass auf das Beitragsergebnis
    ''' Vom so ermittelten Beitragssatz werden abhängig von den Finanzangaben
    '''  Sicherungsrabatt
    '''  Zuschlag auf den Beitragssatz für besondere Gefahren
    '''  Selbstbehaltsrabatt
    ''' abgezogen um so den effektiven Beitragssatz zu ermitteln.
    ''' </summary>
    ''' <returns>Beitragssatz nach Abzug des Sicherungs-, Zuschlags- und des Selbstbehaltsrabattes</returns>
    ''' <remarks></remarks>
    Public Function GetBS(nBS As Decimal, Optional ByVal bNachlass As Boolean = False, Optional ByVal bTarif As Boolean = False) As Decimal
        ' Unless bTarif is True, the rate is scaled by Tariffaktor and rounded to Genauigkeit
        ' places first. Every later step works on this scaled value, so the rebates and the
        ' surcharge scale with the factor as well. The Tarif sum passes bTarif and leaves the
        ' factor out.
        If (Not bTarif) Then nBS = Round(nBS * Tariffaktor, Genauigkeit)
        If (bNachlass) Then
            ' BSZuschlag and BSNachlass are used as fractions, not percent: 0.1 adds a tenth of
            ' the rate. This step runs only when bNachlass is True, so the Tarif sums, which call
            ' GetBS without it, never include them.
            If (BSNachlass <> 0 Or BSZuschlag <> 0) Then nBS += Round(nBS * (BSZuschlag - BSNachlass), Genauigkeit)
        End If

        ' Order is security rebate on the rate, then the special-hazard surcharge on the rate
        ' after that rebate, then the deductible rebate on the rate after the surcharge. Worked:
        ' nBS 18, Tariffaktor 1, security 15 %, surcharge 50 %, deductible 10 %. That gives 2.7,
        ' then 7.65 on 15.3, then 2.295 on 22.95, so 20.655. Reordering changes each base and the
        ' result.
        Dim dBSsicherung = Round(nBS * (SicherungsmassnahmeRabattsatz / 100), Genauigkeit)
        Dim dBSZuschlag = Round(((nBS - dBSsicherung) * (Zuschlagssatz / 100)), Genauigkeit)
        Dim dBSSB = Round(((nBS - dBSsicherung + dBSZuschlag) * (SelbstbehaltRabattSatz / 100)), Genauigkeit)
        Return nBS - dBSsicherung + dBSZuschlag - dBSSB
    End Function


    ''' <summary>
    ''' Summe der Teilbeiträge vor Vergleich mit Staffelmindestbeitrag.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Grundbeitrag des Produktes ohne Berücksichtigung des Staffelmindestbeitrages</returns>
    ''' <remarks>Bei SK 1 fließt jedoch Sicherungsrabatt, Selbstbehaltsrabatt und Zuschlag
    ''' in die Summierung ein.</remarks>
    Public ReadOnly Property GrundbeitragVorStaffelmindestbeitragTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0

            'Besonderheit bei Summenversicherung
            If (VSU_InEinerPosition <> 0) Then
                ' With one combined position the whole VSU is priced per mille at BSTarif less the
                ' security rebate, plus the surcharge, less the deductible rebate. The
                ' per-position lines below are then not evaluated.
                Return Round(VSU * ((BSTarif - BSSicherungsrabattTarif) + BSZuschlagBesGefahrenTarif - BSSelbstbehaltRabattTarif) / 1000, 2)
            End If

            Dim m As Decimal = 0

            ' Each position is priced at its own fixed per-mille base rate through GetBS, and
            ' BSTarif is not used on this path. Each line is rounded to cents before summing. For
            ' example, 100000 at 20.655 per mille gives 2065.50.
            m += Round((VSU_Betriebseinrichtung * GetBS(18, bTarif:=True) / 1000), 2)
            m += Round((VSU_21 * GetBS(1.1, bTarif:=True) / 1000), 2)
            m += Round((VSU_22 * GetBS(2.2, bTarif:=True) / 1000), 2)
            m += Round((VSU_23 * GetBS(1.3, bTarif:=True) / 1000), 2)
            m += Round((VSU_24 * GetBS(1.5, bTarif:=True) / 1000), 2)
            m += Round((VSU_25 * GetBS(3, bTarif:=True) / 1000), 2)
            m += Round((VSU_26 * GetBS(2.6, bTarif:=True) / 1000), 2)
            m += Round((VSU_27 * GetBS(7.5, bTarif:=True) / 1000), 2)
            m += Round((VSU_28 * GetBS(27, bTarif:=True) / 1000), 2)
            m += Round((VSU_29 * GetBS(54, bTarif:=True) / 1000), 2)
            m += Round((VSU_Vorraete * GetBS(18, bTarif:=True) / 1000), 2)

            Return m

        End Get
    End Property

    ''' <summary>
    ''' Summe der Teilbeiträge vor Vergleich mit Staffelmindestbeitrag.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Grundbeitrag des Produktes ohne Berücksichtigung des Staffelmindestbeitrages</returns>
    ''' <remarks>Bei SK 1 fließt jedoch Sicherungsrabatt, Selbstbehaltsrabatt und Zuschlag
    ''' in die Summierung ein.</remarks>
    Public ReadOnly Property GrundbeitragVorStaffelmindestbeitrag As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0

            'Besonderheit bei Summenversicherung
            If (VSU_InEinerPosition <> 0) Then
                ' Same as the Tarif variant but based on BS, which carries Tariffaktor, an
                ' individual rate and the surcharge or discount.
                Return Round(VSU * ((BS - BSSicherungsrabatt) + BSZuschlagBesGefahren - BSSelbstbehaltRabatt) / 1000, 2)
            End If

            Dim m As Decimal = 0

            ' Same positions and base rates as the Tarif sum, but with bNachlass True, so
            ' BSZuschlag and BSNachlass apply here and not there.
            m += Round((VSU_Betriebseinrichtung * GetBS(18, True) / 1000), 2)
            m += Round((VSU_21 * GetBS(1.1, True) / 1000), 2)
            m += Round((VSU_22 * GetBS(2.2, True) / 1000), 2)
            m += Round((VSU_23 * GetBS(1.3, True) / 1000), 2)
            m += Round((VSU_24 * GetBS(1.5, True) / 1000), 2)
            m += Round((VSU_25 * GetBS(3, True) / 1000), 2)
            m += Round((VSU_26 * GetBS(2.6, True) / 1000), 2)
            m += Round((VSU_27 * GetBS(7.5, True) / 1000), 2)
            m += Round((VSU_28 * GetBS(27, True) / 1000), 2)
            m += Round((VSU_29 * GetBS(54, True) / 1000), 2)
            m += Round((VSU_Vorraete * GetBS(18, True) / 1000), 2)

            Return m

        End Get
    End Property

    ''' <summary>
    ''' Summe der Teilbeiträge laut Tarifrobotmappe geprüft nach Staffelmindestbeitrag.
    ''' </summary>
    ''' <returns>Grundbeitrag des Produktes</returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property GrundbeitragTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            If (GrundbeitragVorStaffelmindestbeitragTarif < StaffelmindestbeitragTarif) And False Then
                Return StaffelmindestbeitragTarif
            Else
                Return GrundbeitragVorStaffelmindestbeitragTarif
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property Grundbeitrag As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            If (GrundbeitragVorStaffelmindestbeitrag < Staffelmindestbeitrag) And False Then
                Return Staffelmindestbeitrag
            Else
                Return GrundbeitragVorStaffelmindestbeitrag
            End If
        End Get
    End Property

#Region "Bruchteilrabatte"
    ''' <summary>
    ''' Bei Versicherung nicht ausstehender zusammenhängender Gebäude oder eines Teils,
    ''' das mehr als 50% des Gebäudewertes ausmacht, kann ein Bruchteilrabatt gewährt werden.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Bruchteil in Prozent: 25%, 20%, 15%, 10%, 5%, 2%</returns>
    Public Property Bruchteilrabatt As String

    ''' <summary>
    ''' Der Bruchteilrabattsatz wird in Abhängigkeit des Bruchteilrabattes bestimmt und
    ''' dann zurückgegeben.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Rabattsatz in Prozent: 00%, 10%, 12%, 15%, 17%, 20%, 30%</returns>
    ReadOnly Property BruchteilRabattSatz As Decimal
        Get
            ' The 5 % and 2 % keys carry a leading space and must match exactly; "5%" without it
            ' gives no rebate. Worked: "20%" maps to a 12 % rebate.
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
                Case Else
                    Return BRUCHTEILRABATTE(0)
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Abfrage ob der Bruchteil oder ein Rabatt zutrifft.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Bruchteil</returns>
    ''' <remarks></remarks>
    ReadOnly Property Bruchteil As Decimal
        Get
            Select Case Bruchteilrabatt
                Case "25%"
                    Return 0.25
                Case "20%"
                    Return 0.2
                Case "15%"
                    Return 0.15
                Case "10%"
                    Return 0.1
                Case " 5%"
                    Return 0.05
                Case " 2%"
                    Return 0.02
                Case Else
                    ' 1 means no fractional insurance, which BruchteilVSU turns into 0.
                    Return 1
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Berechnung der Versicherungssumme, wenn Bruchteilrabatt gegeben ist.
    ''' </summary>
    ''' <value></value>
    ''' <returns>VSU der bruchteilversicherten Position</returns>
    ''' <remarks></remarks>
    ReadOnly Property BruchteilVSU As Decimal
        Get
            ' "Or" evaluates both sides, and the result is 0 when the product is inactive or no
            ' fraction is chosen.
            If Not ProduktAktiv Or Bruchteil = 1 Then Return 0

            ' For example, VSU 400000 at "10%" gives 40000.00.
            Return Round(VSU * Bruchteil, 2)

        End Get
    End Property

    ''' <summary>
    ''' Berechnung des (Bruchteils-)Rabattes.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Rabatt des Gesamtbeitrages</returns>
    ''' <remarks></remarks>
    ReadOnly Property BruchteilRabattBetragTarif As Decimal
        Get
            ' The rebate applies only to the base premium: 1000 at "20%" gives 120.00.
            Return Round(GrundbeitragTarif * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property

    ''' <summary>
    ''' Berechnung des (Bruchteils-)Rabattes.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Rabatt des Gesamtbeitrages</returns>
    ''' <remarks></remarks>
    ReadOnly Property BruchteilRabattBetrag As Decimal
        Get
            Return Round(Grundbeitrag * (BruchteilRabattSatz / 100), 2)
        End Get
    End Property

#End Region

#Region "Einschlüsse"
    ''' <summary>
    ''' Der Einschluss 1.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Einschluss1 As Boolean

    ''' <summary>
    ''' Der Einschluss 5.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Einschluss5 As Boolean

    ''' <summary>
    ''' Der Einschluss 6.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Einschluss6 As Boolean

    ''' <summary>
    ''' Beitragssatz für den Einschluss 1.
    ''' </summary>
    Private ReadOnly m_bsEinschluss1 As Decimal = 231 / 100

    ''' <summary>
    ''' Der Beitragssatz wird für den Einschluss 1 zurückgegeben.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public ReadOnly Property BSEinschluss1 As Decimal
        Get
            ' 231 / 100 is 2.31 per mille: a cover of 50000 gives 115.50.
            Return If(Einschluss1, m_bsEinschluss1, 0)
        End Get
    End Property

    ''' <summary>
    ''' Der Beitragssatz für den Einschluss 5.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property BSEinschluss5 As Decimal

    ''' <summary>
    ''' Der Beitragssatz für den Einschluss 6.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property BSEinschluss6 As Decimal


    ''' <summary>
    ''' Die VSU wird für den Einschluss 1 entsprechend abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property VSUEinschluss1 As Decimal

    ''' <summary>
    ''' Die VSU wird für den Einschluss 5 entsprechend abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property VSUEinschluss5 As Decimal

    ''' <summary>
    ''' Die VSU wird für den Einschluss 6 entsprechend abgefragt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property VSUEinschluss6 As Decimal

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Tarifbeitragssatzes für den Einschluss 1.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss1Tarif As Decimal
        Get
            If (Einschluss1) Then Return Round(VSUEinschluss1 * BSEinschluss1 / 1000, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Beitragssatzes für den Einschluss 1.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss1 As Decimal
        Get
            ' Tariffaktor is applied after the per-mille step, and the result is rounded to cents
            ' once.
            If (Einschluss1) Then Return Round(VSUEinschluss1 * BSEinschluss1 / 1000 * Tariffaktor, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Tarifbeitragssatzes für den Einschluss 5.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss5Tarif As Decimal
        Get
            If (Einschluss5) Then Return Round(VSUEinschluss5 * BSEinschluss5 / 1000, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Beitragssatzes für den Einschluss 5.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss5 As Decimal
        Get
            If (Einschluss5) Then Return Round(VSUEinschluss5 * BSEinschluss5 / 1000 * Tariffaktor, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Tarifbeitragssatzes für den Einschluss 6.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss6Tarif As Decimal
        Get
            If (Einschluss6) Then Return Round(VSUEinschluss6 * BSEinschluss6 / 1000, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Beitragsermittlung auf Basis des Beitragssatzes für den Einschluss 6.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Konkreter Beitrag der Zusatzdeckung</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluss6 As Decimal
        Get
            If (Einschluss6) Then Return Round(VSUEinschluss6 * BSEinschluss6 / 1000 * Tariffaktor, 2) Else Return 0
        End Get
    End Property

    ''' <summary>
    ''' Kalkulation mit Tarif-Beitragssätzen für alle Einschlüsse zusammen.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Summe aller Beitragsanteile der Einschlüsse</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluesseTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            ' Each cover already returns 0 when not chosen, so the sum holds only chosen covers.
            Return BeitragEinschluss1Tarif + BeitragEinschluss5Tarif + BeitragEinschluss6Tarif
        End Get
    End Property

    ''' <summary>
    ''' Kalkulation mit  Beitragssätzen für alle Einschlüsse zusammen.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Summe aller Beitragsanteile der Einschlüsse</returns>
    ''' <remarks></remarks>
    ReadOnly Property BeitragEinschluesse As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0
            Return BeitragEinschluss1 + BeitragEinschluss5 + BeitragEinschluss6
        End Get
    End Property

    ''' <summary>
    ''' Prüfung, ob Einschlüsse in den Berechnungen berücksichtigt werden.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property KalkulationUngueltigBesondereEinschl As Boolean
        Get
            ' This checks the factored contributions. A chosen cover with a VSU of 0, a rate of 0
            ' or a Tariffaktor of 0 therefore counts as invalid.
            Return ProduktAktiv And ((Einschluss1 And BeitragEinschluss1 = 0) _
                                      Or (Einschluss5 And BeitragEinschluss5 = 0) _
                                      Or (Einschluss6 And BeitragEinschluss6 = 0))
        End Get
    End Property
#End Region

#Region "Pauschaldeklaration"
    ''' <summary>
    ''' Die Pauschaldeklaration wird bei Aktivierung bei der Berechnung des Entschädigungsgrenzüberbaus
    ''' berücksichtigt.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PauschaldeklarationBeruecksichtigen As Boolean

    ''' <summary>
    ''' Der tarifliche Erhöhungsbeitrag zu Entschädigungsgrenzen wird zurückgegeben.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ErhoehungEntschaedigungsgrenzenTarif As Decimal

    ''' <summary>
    ''' Der Erhöhungsbetrag zu Entschädigungsgrenzen (inkl. Tariffaktor) wird zurückgegeben
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks> 
    Public ReadOnly Property ErhoehungEntschaedigungsgrenzen As Decimal
        Get
            If (Not ProduktAktiv Or Not PauschaldeklarationBeruecksichtigen) Then Return 0
            ' The raise counts only when the lump-sum declaration is taken into account, and it is
            ' rounded to cents after the factor.
            Return Round(ErhoehungEntschaedigungsgrenzenTarif * Tariffaktor, 2)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Hier werden Grundbeitrag abzgl. Bruchteilsrabatt, die Beiträge der Einschlüsse und die
    ''' Erhöhung der Entschädigungsgrenzen summiert.
    ''' </summary>
    ''' <value></value>
    ''' <returns>Gesamtbeitrag des Produktes</returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property GesamtbeitragTarif As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0

            ' The fractional rebate reduces only the base premium, not the covers or the raise of
            ' indemnity limits. The raise counts, as in Gesamtbeitrag, only when the lump-sum
            ' declaration is taken into account.
            Return GrundbeitragTarif _
                   - BruchteilRabattBetragTarif _
                   + BeitragEinschluesseTarif _
                   + If(PauschaldeklarationBeruecksichtigen, ErhoehungEntschaedigungsgrenzenTarif, 0D)
        End Get
    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag As Decimal
        Get
            If (Not ProduktAktiv) Then Return 0

            ' Same composition as the Tarif total, built from the factored amounts.
            Return Grundbeitrag _
                   - BruchteilRabattBetrag _
                   + BeitragEinschluesse _
                   + ErhoehungEntschaedigungsgrenzen
        End Get
    End Property

    Public ReadOnly Property BUZuschlagsatz As Decimal
        Get
            Return m_perZuschlagBU
        End Get
    End Property

    Public Property VertragsmindestbeitragFaktor As Decimal

    Public Overrides ReadOnly Property NettojahresBeitrag As Decimal
        Get
            ' Only a factor above 1 takes effect; 0, 1 or anything below leaves the base result
            ' unchanged. Worked: 300 at 1.2 gives 360.00.
            If VertragsmindestbeitragFaktor > 1 Then
                Return Round(MyBase.NettojahresBeitrag * VertragsmindestbeitragFaktor, 2)
            Else
                Return MyBase.NettojahresBeitrag
            End If
        End Get
    End Property

    Public ReadOnly Property NettojahresBeitragVorVertragsmindestbeitrag As Decimal
        Get
            ' The base result before VertragsmindestbeitragFaktor, for showing both values side by
            ' side.
            Return MyBase.NettojahresBeitrag
        End Get
    End Property

End Class
