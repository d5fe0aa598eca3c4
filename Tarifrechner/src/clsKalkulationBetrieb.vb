' Computes annual accident-insurance premiums for a group of identical insured persons, and
' separately a text of per-component premium rates. Both BeitragProPerson and Beitragssätze first
' copy this object's classification (danger and risk class, insured activity, club flag,
' progression, partner pension, daily-allowance start) into the shared gUnfallTarif object, then
' read its rate properties. That copy must therefore come before any rate is read, and other users
' of gUnfallTarif see these values afterwards. NettoBeitragGruppe multiplies the per-person
' premium by the head count. The coverage scope (Deckungsumfang) reduces both results, while the
' two correction factors enter only the rate text, through Abschlagsfaktor.
Option Explicit On


Public Class clsKalkulationBetrieb


    Public Property AnzahlPersonen As Short       'Anzahl versicherte Personen
    ''' <summary>
    ''' Only copied into gUnfallTarif for its calculations; unlike AnzahlPersonen, it does not
    ''' multiply any premium here.
    ''' </summary>
    Public Property GesamtAnzahlPersonen As Short 'Gesamtanzahl versicherter Personen für Staffelrabatt
    Public Property Gefahrenklasse As clsUnfall.GefahrenklasseEnum 'Gefahrenklasse
    Public Property Risikoklasse As clsUnfall.RisikoklasseEnum 'Risikoklasse
    Public Property VersicherteTätigkeit As clsUnfall.VersicherteTätigkeitEnum
    Public Property VSUInvalidität As Decimal 'Versicherungssumme Invalidität in TEuro
    Public Property Progression As clsUnfall.ProgressionEnum
    Public Property VSUUnfallTod As Decimal 'Versicherungssumme Unfalltod in TEuro
    Public Property VSUUnfallRente As Decimal 'Versicherungssumme Unfallrente in TEuro
    Public Property Partnerrente As Boolean 'Partnerrente
    Public Property VSUÜbergangsleistung As Decimal 'Übergangsleistung
    Public Property VSUKrankenhaustagegeld As Decimal 'Krankenhaustagegeld
    Public Property VSUTagegeld As Decimal 'Tagegeld
    Public Property TagegeldAb As clsUnfall.TagegeldEnum
    Public Property VSUKosmOperationen As Decimal 'kosmetische Operationen
    Public Property Deckungsumfang As DeckungsumfangEnum 'Deckungsumfang
    Public Property VerbesserteGliedertaxe As Boolean 'Verbesserte Gliedertaxe
    Public Property StatWahlleistung As Boolean 'stationäre Wahlleistung
    Public Property AnzStatWahlleistung As Short 'Anzahl stationäre Wahlleistungen
    Public Property Druckkammerkosten As Boolean 'Zusatzbaustein Hyperbarische Druckkammerkosten
    Public Property VSUSchmerzengeld As Decimal '....Schmerzengeld....
    Public Property UnfallhilePLUS As Boolean '....Unfallhilfe PLUS....
    Public Property ReisehilfeWeltweit As Boolean '....Reisehilfe weltweit....
    Public Property Verein As Boolean 'Versicherungsnehmer ist Verein

    ''' <summary>
    ''' Both factors default to 1, so they leave Abschlagsfaktor unchanged until they are set;
    ''' BeitragProPerson does not use them.
    ''' </summary>
    Public Property SNL_RiZ_Faktor As Decimal = 1 'Schadensverlauf und Risikozahlfaktor
    Public Property DNL_Faktor As Decimal = 1 'Deckungsumfang bei Berufsunfällen mit Freizeitbezug

    Public Function NettoBeitragGruppe() As Decimal
        ' Calls BeitragProPerson, which also refreshes gUnfallTarif; for example, 3 persons at
        ' 120.50 give 361.50. If both classes are "ohne", the result is 0 whatever the head count.
        Dim b As Decimal = Me.AnzahlPersonen * Me.BeitragProPerson
        Debug.Print("Gruppenbeitrag " & b & " Anzahl Personen " & Me.AnzahlPersonen)

        Return b
    End Function

 

    Public Overloads ReadOnly Property Beitragssätze() As String
        Get
            ' Placeholders refer to argument positions, not to print order: SM is argument 11
            ' although it is printed before UHP (9) and RHL (10).
            Dim sString As String = "I {0:n4}; UT {1:n4}; UR {2:n4}; ÜL {3:n4}; KHTG {4:n4}; TG {5:n4}; KOP {6:n4}; SW {7:n4}; ZHKDK {8:n4}; SM {11:n4}; UHP {9:n4}; RHL {10:n4}"

            ' A club is shown only invalidity, accidental death, transition benefit and hospital
            ' daily allowance; String.Format ignores the unused arguments.
            If Verein Then sString = "I {0:n4}; UT {1:n4}; ÜL {3:n4}; KHTG {4:n4}"

            ' Must come before the Format calls, because every rate property below reads its base
            ' rate from gUnfallTarif.
            With gUnfallTarif
                .GesamtAnzahlPersonen = Me.GesamtAnzahlPersonen
                .Gefahrenklasse = Me.Gefahrenklasse
                .Risikoklasse = Me.Risikoklasse
                .VersicherteTätigkeit = Me.VersicherteTätigkeit
                .Verein = Me.Verein
                .Progression = Me.Progression
                .UnfallrenteMitPartnerrente = Me.Partnerrente
                .Tagegeld = Me.TagegeldAb
            End With


            ' Each rate property is evaluated twice here, once for the debug output and once for
            ' the return value.
            Debug.Print(String.Format(sString, Me.I, Me.UT, Me.UR, Me.ÜL, Me.KHTG, Me.TG, Me.KOP, Me.SW, Me.ZHKDK, Me.UHP, Me.RHL, Me.SM))
            Return String.Format(sString, Me.I, Me.UT, Me.UR, Me.ÜL, Me.KHTG, Me.TG, Me.KOP, Me.SW, Me.ZHKDK, Me.UHP, Me.RHL, Me.SM)

        End Get
    End Property

    'Beitragssätze (im Anzeiger Steigerung/Senkung)
    Private ReadOnly Property I() As Decimal
        Get
            ' A component without a sum insured shows 0 rather than its tariff rate. With the
            ' improved limb table the rate is raised by the surcharge: surcharge 0.2, base 1.5 and
            ' factor 1 give 1.8.
            If VSUInvalidität = 0 Then
                Return 0
            ElseIf VerbesserteGliedertaxe Then
                Return (1 + gUnfallTarif.ZuschlagGliedertaxe) * gUnfallTarif.BSInvalidität * Abschlagsfaktor
            Else
                Return gUnfallTarif.BSInvalidität * Abschlagsfaktor
            End If
        End Get
    End Property
    ''' <summary>
    ''' The rate properties from here on share one pattern: 0 when the sum is 0 (or when the option
    ''' flag is off, for SW, ZHKDK, UHP and RHL), otherwise the base rate from gUnfallTarif times
    ''' Abschlagsfaktor.
    ''' </summary>
    Private ReadOnly Property UT() As Decimal
        Get
            If VSUUnfallTod = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSUnfalltod * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property UR() As Decimal
        Get
            If VSUUnfallRente = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSUnfallrente * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property ÜL() As Decimal
        Get
            If VSUÜbergangsleistung = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSÜbergangsleistung * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property KHTG() As Decimal
        Get
            If VSUKrankenhaustagegeld = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSKrankenhaustagegeld * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property TG() As Decimal
        Get
            If VSUTagegeld = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSTagegeld * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property KOP() As Decimal
        Get
            If VSUKosmOperationen = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSKosmOperationen * Abschlagsfaktor

            End If
        End Get
    End Property
    Private ReadOnly Property SW() As Decimal
        Get
            If StatWahlleistung = False Then
                Return 0
            Else
                Return gUnfallTarif.BSStatWahlleistung * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property ZHKDK() As Decimal
        Get
            If Druckkammerkosten = False Then
                Return 0
            Else
                Return gUnfallTarif.BSDruckkammerkosten * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property SM() As Decimal
        Get
            If VSUSchmerzengeld = 0 Then
                Return 0
            Else
                Return gUnfallTarif.BSSchmerzengeld * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property UHP() As Decimal
        Get
            If UnfallhilePLUS = False Then
                Return 0
            Else
                Return gUnfallTarif.BSUnfallhilfePlus * Abschlagsfaktor
            End If
        End Get
    End Property
    Private ReadOnly Property RHL() As Decimal
        Get
            If ReisehilfeWeltweit = False Then
                Return 0
            Else
                Return gUnfallTarif.BSReisehilfeWeltweit * Abschlagsfaktor
            End If
        End Get
    End Property

    ''' <summary>
    ''' Combines the coverage discount with both correction factors, rounding the remaining share 1
    ''' - discount to two decimals first. Example: discount 0.25, SNL_RiZ_Faktor 1.1 and DNL_Faktor
    ''' 1 give 0.75 × 1.1 = 0.825; unrestricted coverage gives just 1.1.
    ''' </summary>
    Private ReadOnly Property Abschlagsfaktor() As Decimal 'Deckungsumfanganpassung
        Get
            'Abschläge nehmen wir unter folgenden Bedingungen:
            If Me.Deckungsumfang = DeckungsumfangEnum.BerufsunfälleMitWeg Then
                'Berücksichtigung der 'Schadensverlauf- und Risikozahl' sowie 'Deckungsumfang bei Berufsunfällen mit Freizeitbezug'
                Return (Round(1 - gUnfallTarif.AbschlagBerufsunfälleMitWeg, 2) * SNL_RiZ_Faktor * DNL_Faktor)
            ElseIf Me.Deckungsumfang = DeckungsumfangEnum.BerufsunfälleOhneWeg Then
                Return (Round(1 - gUnfallTarif.AbschlagBerufsunfälleOhneWeg, 2) * SNL_RiZ_Faktor * DNL_Faktor)
            Else 'Uneingeschränkter Deckungsumfang
                'Berücksichtung der 'Schadensverlauf- und Risikozahl' sowie 'Deckungsumfang bei Berufsunfällen mit Freizeitbezug'
                Return Me.SNL_RiZ_Faktor * Me.DNL_Faktor
            End If
        End Get
    End Property

    'Beitragkalkulation:
    ''' <summary>
    ''' Berechnet den Beitrag je Person
    ''' </summary>
    ''' <returns>Jahresbeitrag je Person in Euro</returns>
    Public Function BeitragProPerson() As Decimal

        ' With neither a danger class nor a risk class there is nothing to rate, and gUnfallTarif
        ' is left untouched.
        If Gefahrenklasse = Tarifrechner.clsUnfall.GefahrenklasseEnum.ohne And Risikoklasse = Tarifrechner.clsUnfall.RisikoklasseEnum.ohne Then Return 0

        ' The same copy as in Beitragssätze, so gUnfallTarif reflects this object before its rates
        ' are read.
        With gUnfallTarif
            .GesamtAnzahlPersonen = Me.GesamtAnzahlPersonen
            .Gefahrenklasse = Me.Gefahrenklasse
            .Risikoklasse = Me.Risikoklasse
            .VersicherteTätigkeit = Me.VersicherteTätigkeit
            .Verein = Me.Verein
            .Progression = Me.Progression
            .UnfallrenteMitPartnerrente = Me.Partnerrente
            .Tagegeld = Me.TagegeldAb
            ' Each component is rounded to cents before summing, so the total is a sum of rounded
            ' parts. Example: sum 100 and rate 1.5 give 100 × 1.5 / 1000 = 0.15.
            Dim nBeitrag As Decimal = Round(Me.VSUInvalidität * .BSInvalidität / 1000, 2)

            ' The surcharge applies only to the invalidity part, which is why it comes before the
            ' other components are added.
            If VerbesserteGliedertaxe Then nBeitrag = Round((1 + .ZuschlagGliedertaxe) * nBeitrag, 2)
            nBeitrag += Round(Me.VSUUnfallTod * .BSUnfalltod / 1000, 2)
            ' Accident pension divides by 100 instead of 1000, and hospital and daily allowance
            ' (221) are multiplied with no divisor, so their rates are scaled differently from the
            ' others.
            nBeitrag += Round(Me.VSUUnfallRente * .BSUnfallrente / 100, 2)
            nBeitrag += Round(Me.VSUÜbergangsleistung * .BSÜbergangsleistung / 1000, 2)
            nBeitrag += Round(Me.VSUKrankenhaustagegeld * .BSKrankenhaustagegeld, 2)
            nBeitrag += Round(Me.VSUTagegeld * .BSTagegeld, 2)
            nBeitrag += Round(Me.VSUKosmOperationen * .BSKosmOperationen / 1000, 2)

            'optionale Leistungen:
            If StatWahlleistung Then nBeitrag += Round(.BSStatWahlleistung, 2)
            ' Flag options add their flat base rate whatever the sums insured; pain money on the
            ' next line is instead scaled by its sum.
            If Druckkammerkosten Then nBeitrag += Round(.BSDruckkammerkosten, 2)
            nBeitrag += Round(Me.VSUSchmerzengeld * .BSSchmerzengeld / 1000, 2)
            If UnfallhilePLUS Then nBeitrag += Round(.BSUnfallhilfePlus, 2)
            If ReisehilfeWeltweit Then nBeitrag += Round(.BSReisehilfeWeltweit, 2)
  

            ' The coverage discount is applied once to the whole sum, without first rounding the
            ' share 1 - discount as Abschlagsfaktor does, and the correction factors are not
            ' applied here. For example, 200.00 with discount 0.25 becomes 150.00.
            If Deckungsumfang = DeckungsumfangEnum.BerufsunfälleMitWeg Then
                nBeitrag = Round((1 - .AbschlagBerufsunfälleMitWeg) * nBeitrag, 2)
            ElseIf Deckungsumfang = DeckungsumfangEnum.BerufsunfälleOhneWeg Then
                nBeitrag = Round((1 - .AbschlagBerufsunfälleOhneWeg) * nBeitrag, 2)
            End If


            Debug.Print("Beitrag pro Person " & nBeitrag)
            Return nBeitrag
        End With



    End Function

    ''' <summary>
    ''' Uneingeschränkt is the first member and so the default value, so a new object gets no
    ''' coverage discount unless Deckungsumfang is set.
    ''' </summary>
    Enum DeckungsumfangEnum
        Uneingeschränkt
        BerufsunfälleMitWeg
        BerufsunfälleOhneWeg
    End Enum


   
    End Class
