''' <summary>
''' Computes an accident insurance premium per person and for a group. It copies its own settings
''' into the shared gUnfallTarif object, reads that object's rates, and applies them to the insured
''' sums. Risikoklasse is kept in gUnfallTarif rather than in this class, so any other code using
''' that object sees and changes the same value.
''' </summary>
Public Class clsKalkulationSportverein
    Enum DeckungsumfangEnum
        Uneingeschränkt
        BerufsunfälleMitWeg
        BerufsunfälleOhneWeg
    End Enum
    Public Property GesamtAnzahlPersonen As Short
    Public Property Gefahrenklasse As clsUnfall.GefahrenklasseEnum
    Private m_iAnzahlPersonen As Short
    Public Property AnzahlPersonen() As Short
        Get
            AnzahlPersonen = m_iAnzahlPersonen
        End Get
        Set(ByVal value As Short)
            If m_iAnzahlPersonen <> value Then m_iAnzahlPersonen = value
        End Set
    End Property
    Public Property Risikoklasse As clsUnfall.RisikoklasseEnum
        Get
            Risikoklasse = gUnfallTarif.Risikoklasse
        End Get
        Set(ByVal value As clsUnfall.RisikoklasseEnum)
            ' Writes straight through to the shared tariff object.
            If gUnfallTarif.Risikoklasse <> value Then gUnfallTarif.Risikoklasse = value
        End Set
    End Property
    Public Property VSUInvalidität As Decimal
    Public Property Progression As clsUnfall.ProgressionEnum
    Public Property VSUUnfallTod As Decimal
    Public Property VSUUnfallRente As Decimal
    Public Property Partnerrente As Boolean
    Public Property VSUÜbergangsleistung As Decimal
    Public Property VSUKrankenhaustagegeld As Decimal
    Public Property VSUTagegeld As Decimal
    Public Property TagegeldAb As clsUnfall.TagegeldEnum
    Public Property VSUKosmOperationen As Decimal
    Public Property Deckungsumfang As DeckungsumfangEnum
    Public Property VerbesserteGliedertaxe As Boolean
    Public Property StatWahlleistung As Boolean
    Public Property AnzStatWahlleistung As Short
    Public Property Druckkammerkosten As Boolean
    Public Property UnfallhilePLUS As Boolean
    Public Property ReisehilfeWeltweit As Boolean
    Public Property Verein As Boolean
    Function NettoBeitragGruppe() As Decimal
        ' Calls BeitragProPerson, so each call also pushes this object's settings into
        ' gUnfallTarif; zero persons gives zero.
        Return AnzahlPersonen * BeitragProPerson()
    End Function
    Function BeitragProPerson() As Decimal
        ' When both classes are ohne, no rate is read and nothing is written to gUnfallTarif.
        If Gefahrenklasse = clsUnfall.GefahrenklasseEnum.ohne And gUnfallTarif.Risikoklasse = clsUnfall.RisikoklasseEnum.ohne Then
            Return 0
        End If
        With gUnfallTarif
            ' All settings are assigned before any rate is read from the same object.
            .GesamtAnzahlPersonen = GesamtAnzahlPersonen
            .Gefahrenklasse = Gefahrenklasse
            .Verein = Verein
            .Progression = Progression
            .UnfallrenteMitPartnerrente = Partnerrente
            .Tagegeld = TagegeldAb
            ' The rate is per 1000 of sum; e.g. 100000 at rate 1.5 gives 150.
            BeitragProPerson = (VSUInvalidität * .BSInvalidität) / 1000
            ' The surcharge touches only the invalidity part; with 0.2 the 150 becomes 180.00.
            If VerbesserteGliedertaxe Then BeitragProPerson = Round((1 + .ZuschlagGliedertaxe) * BeitragProPerson, 2)
            BeitragProPerson += (VSUUnfallTod * .BSUnfalltod) / 1000
            ' Pension rates are per 100, unlike the per-1000 sums around it.
            BeitragProPerson += (VSUUnfallRente * .BSUnfallrente) / 100
            BeitragProPerson += (VSUÜbergangsleistung * .BSÜbergangsleistung) / 1000
            ' Daily amounts are multiplied by their rate directly, with no divisor.
            BeitragProPerson += VSUKrankenhaustagegeld * .BSKrankenhaustagegeld
            BeitragProPerson += VSUTagegeld * .BSTagegeld
            BeitragProPerson += VSUKosmOperationen * .BSKosmOperationen / 1000
            ' Flat add-ons that do not depend on any insured sum.
            If StatWahlleistung Then BeitragProPerson += .BSStatWahlleistung
            If Druckkammerkosten Then BeitragProPerson += .BSDruckkammerkosten
            If UnfallhilePLUS Then BeitragProPerson += .BSUnfallhilfePlus
            If ReisehilfeWeltweit Then BeitragProPerson += .BSReisehilfeWeltweit

            ' The reduction applies to the whole total, e.g. 0.3 on 200 gives 140.00;
            ' Uneingeschränkt leaves it unchanged.
            If Deckungsumfang = DeckungsumfangEnum.BerufsunfälleMitWeg Then
                BeitragProPerson = Round((1 - .AbschlagBerufsunfälleMitWeg) * BeitragProPerson, 2)
            ElseIf Deckungsumfang = DeckungsumfangEnum.BerufsunfälleOhneWeg Then
                BeitragProPerson = Round((1 - .AbschlagBerufsunfälleOhneWeg) * BeitragProPerson, 2)
            End If
        End With
    End Function
End Class
