Imports System.Xml
Imports System.Xml.XPath

''' <summary>
''' Rate calculator for group accident cover. The constructor reads every rate once into private
''' arrays. The BS properties then pick an entry by Verein, head count, hazard group, risk class,
''' progression, daily-allowance start and insured activity. Set those inputs before reading a BS
''' property.
''' </summary>
Public Class clsUnfall
#Region "Enum"
    ''' <summary>
    ''' Used only when Verein is True, where GetIndex maps each class to a slot in the club tables.
    ''' The default ohne makes GetIndex return 0, so club properties that read a table without an
    ''' offset get the unwritten slot 0, which holds 0.
    ''' </summary>
    Enum RisikoklasseEnum
        ohne
        RK0
        RK1
        RK2
        RK3
        RK4
        RK5
    End Enum
    ''' <summary>
    ''' Read only on the club path. The default ohne makes BSUnfalltod, BSInvalidität and
    ''' BSKrankenhaustagegeld read the risk-class tables. Every other member picks a flat rate
    ''' there. BSÜbergangsleistung and BSBergungskosten ignore this value entirely.
    ''' </summary>
    Enum VersicherteTätigkeitEnum
        ohne
        VerwaltungEhrenAmtlicheOrgane
        Desinfektoren
        Leichenträge
        Schülerlotsen
        KircheEhrenAmtlicheOrgane
        Ministranten
        Böllerschützen
        VereineEhrenAmtlicheOrgane
        AlleÜbrigen
        Prüflinge
    End Enum
    ''' <summary>
    ''' Private on purpose: the only way to set a head-count band is through GesamtAnzahlPersonen,
    ''' so the band always matches the stored count.
    ''' </summary>
    Private Enum PersonenklasseEnum
        ''' <summary>
        ''' This is value 0 and the starting state of every instance. It stays set until
        ''' GesamtAnzahlPersonen receives a count of 3 or more, and while it holds, GetIndex returns
        ''' 0 on the business path.
        ''' </summary>
        ohne
        Personen3Bis5
        Personen6bis20
        Personen21bis100
        PersonenUeber100
    End Enum
    ''' <summary>
    ''' Read only on the business path. A is the base block and B moves the index into the second
    ''' half of each eight-slot block. ohne, the default, makes GetIndex return 0, so a business
    ''' rate needs this set as well as a head count.
    ''' </summary>
    Enum GefahrenklasseEnum
        ohne
        A
        B
    End Enum
    ''' <summary>
    ''' The member order matches the order in which LoadUnfallBS fills the progression blocks.
    ''' BSInvalidität maps each member to a hard-coded offset. A member added or moved here needs a
    ''' matching block in both Invalidität arrays and a new offset case.
    ''' </summary>
    Enum ProgressionEnum
        ohne
        Mehrleistung
        Progression225
        Progression300
        Progression350
        Progression500
        Progression540
    End Enum
    ''' <summary>
    ''' There is no "ohne" member here, so a new instance defaults to Tag1 (value 0). BSTagegeld
    ''' then prices the from-day-1 allowance until Tagegeld is set.
    ''' </summary>
    Enum TagegeldEnum
        ''' <summary>
        ''' The member order runs opposite to the block order in m_dTagegeld, where the from-day-43
        ''' block comes first. BSTagegeld therefore maps each member to its offset explicitly
        ''' instead of using the enum value in arithmetic.
        ''' </summary>
        Tag1
        Tag8
        Tag15
        Tag43
    End Enum
#End Region
    ''' <summary>
    ''' Holds the decrypted tariff only while LoadUnfallBS runs. CloseUnfallTarif sets it to Nothing
    ''' afterwards, so a later OpenUnfallTarif on the same instance would call LoadXml on Nothing.
    ''' </summary>
    Private oXMLDoc As New XmlDocument
    ''' <summary>
    ''' Holds the raw count as entered. Only the Set block below writes it, and it never touches
    ''' Personenklasse directly.
    ''' </summary>
    Private m_iAnzahlPersonen As Short
    ''' <summary>
    ''' This is the only way to change Personenklasse, so a business rate needs it set before any BS
    ''' property is read. Changing Verein later does not clear the band, which then takes effect
    ''' again on the business path.
    ''' </summary>
    Public Property GesamtAnzahlPersonen() As Short
        Get
            Return m_iAnzahlPersonen
        End Get
        Set(ByVal value As Short)
            ' The count is stored as given, even when it falls outside every band.
            m_iAnzahlPersonen = value
            ' The bands match the Personen_3_5, Personen_6_20 and Personen_21_100 rows of the
            ' tariff file. Above 100 there is no file row; the class over 100 is derived in
            ' LoadUnfallBS.
            If value >= 3 And value <= 5 Then
                Me.Personenklasse = PersonenklasseEnum.Personen3Bis5
            ElseIf value >= 6 And value <= 20 Then
                Me.Personenklasse = PersonenklasseEnum.Personen6bis20
            ElseIf value >= 21 And value <= 100 Then
                Me.Personenklasse = PersonenklasseEnum.Personen21bis100
            ElseIf value > 100 Then
                Me.Personenklasse = PersonenklasseEnum.PersonenUeber100
            Else
                ' Counts from 0 to 2 and negative counts land here. GetIndex then returns 0 for
                ' businesses, and business properties without an offset read slot 0, which holds
                ' 0.
                Me.Personenklasse = PersonenklasseEnum.ohne
            End If
        End Set
    End Property
    ''' <summary>
    ''' All rates are loaded here, so constructing an instance needs the tariff file to be present
    ''' and decryptable.
    ''' </summary>
    Public Sub New()
        ' LoadUnfallBS can use oXMLDoc here because VB runs field initializers before the body of
        ' Sub New. Every rate array is therefore filled before the constructor returns.
        LoadUnfallBS()
        ' ohne is already the default value. This assignment leaves club pricing on the risk-class
        ' tables until a caller picks an activity.
        Me.VersicherteTätigkeit = VersicherteTätigkeitEnum.ohne
    End Sub
#Region "BS-Nachlesen"
#Region "Properties"
    Private Sub OpenUnfallTarif()
        Dim sFile As String

        ' Runs once per instance, from LoadUnfallBS. The path stays in a local and is not kept
        ' after loading.
        sFile = FileUnfallTarif()
        ' LoadXml throws XmlException if the decrypted text is not well-formed XML. Nothing here
        ' catches it, so it propagates out of the constructor.
        oXMLDoc.LoadXml(GetEncryptedString(sFile))

    End Sub
    ''' <summary>
    ''' Rates live only in the arrays from here on; the XML document is not kept.
    ''' </summary>
    Private Sub CloseUnfallTarif()
        ' CreateNavigator in ReadNodeUnfall runs before its Try. Any call to it after this line
        ' would therefore throw instead of returning an empty string.
        oXMLDoc = Nothing
    End Sub
    ''' <summary>
    ''' Returns the text of the first child of the matched element, or an empty string when nothing
    ''' matches. Every result goes through MyDec before it is used.
    ''' </summary>
    Private Function ReadNodeUnfall(ByVal sNode As String) As String
        Dim oNav As XPathNavigator
        oNav = oXMLDoc.CreateNavigator()
        ' This starting value stays the result when the expression matches no element.
        ReadNodeUnfall = ""
        Try
            Dim oNodes As XPathNodeIterator
            ' Select compiles the expression on each call. A malformed expression throws here, and
            ' the Catch below turns that into a debug message and an empty result.
            oNodes = oNav.Select(sNode)
            ' When several elements match, each one overwrites the result, so the last match in
            ' document order wins.
            While oNodes.MoveNext()
                Dim oNav1 As XPathNavigator
                oNav1 = oNodes.Current.Clone()
                ' Moves onto the element's content so that Value is taken from its first child
                ' rather than from the element as a whole.
                oNav1.MoveToFirstChild()
                ' Value is a string here. An element without children leaves the navigator in
                ' place, because MoveToFirstChild returns False, and its empty string value is
                ' taken.
                ReadNodeUnfall = oNav1.Value
            End While
        Catch ex As Exception
            ' Debug.Print runs only in debug builds, so in a release build a failure leaves the
            ' empty result without any trace. MyDec in the caller then decides which rate an empty
            ' string becomes.
            Debug.Print(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Fills every rate array once. Slot layouts set here must match the index arithmetic in
    ''' GetIndex and the BS properties. Slot 0 of every array is never written.
    ''' </summary>
    Private Sub LoadUnfallBS()
        ' Must come before the first ReadNodeUnfall call, because every read navigates the
        ' document this loads.
        OpenUnfallTarif()
        ' Allgemeine Angaben
        VersicherungssteuersatzUnfall = MyDec(ReadNodeUnfall("/Haupttarif/Versicherungssteuersatz")) / 100
        AbschlagBerufsunfälleMitWeg = MyDec(ReadNodeUnfall("/Haupttarif/AbschlagBerufsunfälleMitWeg")) / 100
        AbschlagBerufsunfälleOhneWeg = MyDec(ReadNodeUnfall("/Haupttarif/AbschlagBerufsunfälleOhneWeg")) / 100
        ZuschlagGliedertaxe = MyDec(ReadNodeUnfall("/Haupttarif/ZuschlagGliedertaxe")) / 100

        ' Betriebe Haupttarif
        'Unfalltod
        m_dUnfalltod(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_3_5[@Gefahrengruppe='A']"))
        m_dUnfalltod(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_6_20[@Gefahrengruppe='A']"))
        m_dUnfalltod(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_21_100[@Gefahrengruppe='A']"))
        ' The band over 100 persons has no row in the file. It is 85 % of the 3–5 rate, rounded to
        ' two places, e.g. 2.40 × 0.85 = 2.04.
        m_dUnfalltod(4) = Round(CDbl(m_dUnfalltod(1)) * 0.85, 2)
        ' Group B starts at slot 5, which is the +4 that GetIndex adds for hazard group B.
        m_dUnfalltod(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_3_5[@Gefahrengruppe='B']"))
        m_dUnfalltod(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_6_20[@Gefahrengruppe='B']"))
        m_dUnfalltod(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfalltod/Personen_21_100[@Gefahrengruppe='B']"))
        ' Derived from slot 5, the group B 3–5 rate, not from slot 1, so each hazard group takes
        ' 85 % of its own base rate.
        m_dUnfalltod(8) = Round(CDbl(m_dUnfalltod(5)) * 0.85, 2)

        'Invalidität 0%
        m_dInvalidität(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(4) = Round(CDbl(m_dInvalidität(1)) * 0.85, 2)
        m_dInvalidität(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='0']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(8) = Round(CDbl(m_dInvalidität(5)) * 0.85, 2)
        ' The Mehrleistung block fills slots 9–16 and is reached through offset 8.
        m_dInvalidität(9) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(10) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(11) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(12) = Round(CDbl(m_dInvalidität(9)) * 0.85, 2)
        m_dInvalidität(13) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(14) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(15) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='Mehrleistung']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(16) = Round(CDbl(m_dInvalidität(13)) * 0.85, 2)
        ' The 225 block fills slots 17–24 through offset 16. The remaining blocks continue in
        ' steps of eight.
        m_dInvalidität(17) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(18) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(19) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(20) = Round(CDbl(m_dInvalidität(17)) * 0.85, 2)
        m_dInvalidität(21) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(22) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(23) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='225']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(24) = Round(CDbl(m_dInvalidität(21)) * 0.85, 2)
        m_dInvalidität(25) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(26) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(27) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(28) = Round(CDbl(m_dInvalidität(25)) * 0.85, 2)
        m_dInvalidität(29) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(30) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(31) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='300']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(32) = Round(CDbl(m_dInvalidität(29)) * 0.85, 2)
        m_dInvalidität(33) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(34) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(35) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(36) = Round(CDbl(m_dInvalidität(33)) * 0.85, 2)
        m_dInvalidität(37) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(38) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(39) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='350']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(40) = Round(CDbl(m_dInvalidität(37)) * 0.85, 2)
        m_dInvalidität(41) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(42) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(43) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(44) = Round(CDbl(m_dInvalidität(41)) * 0.85, 2)
        m_dInvalidität(45) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(46) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(47) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='500']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(48) = Round(CDbl(m_dInvalidität(45)) * 0.85, 2)
        ' The 540 block fills slots 49–56, which uses the array's upper bound exactly.
        m_dInvalidität(49) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dInvalidität(50) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dInvalidität(51) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dInvalidität(52) = Round(CDbl(m_dInvalidität(49)) * 0.85, 2)
        m_dInvalidität(53) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dInvalidität(54) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dInvalidität(55) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Invalidität[@Progression='540']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dInvalidität(56) = Round(CDbl(m_dInvalidität(53)) * 0.85, 2)
        'UnfallRente
        'ohne PartnerRente
        m_dUnfallrente(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dUnfallrente(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dUnfallrente(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dUnfallrente(4) = Round(CDbl(m_dUnfallrente(1)) * 0.85, 2)
        m_dUnfallrente(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dUnfallrente(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dUnfallrente(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='nein']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dUnfallrente(8) = Round(CDbl(m_dUnfallrente(5)) * 0.85, 2)
        'mit PartnerRente
        m_dUnfallrente(9) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dUnfallrente(10) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dUnfallrente(11) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dUnfallrente(12) = Round(CDbl(m_dUnfallrente(9)) * 0.85, 2)
        m_dUnfallrente(13) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dUnfallrente(14) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dUnfallrente(15) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Unfallrente[@Partnerrente='ja']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dUnfallrente(16) = Round(CDbl(m_dUnfallrente(13)) * 0.85, 2)
        'Übergangsleistung
        m_dÜbergangsleistung(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_3_5[@Gefahrengruppe='A']"))
        m_dÜbergangsleistung(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_6_20[@Gefahrengruppe='A']"))
        m_dÜbergangsleistung(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_21_100[@Gefahrengruppe='A']"))
        m_dÜbergangsleistung(4) = Round(CDbl(m_dÜbergangsleistung(1)) * 0.85, 2)
        m_dÜbergangsleistung(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_3_5[@Gefahrengruppe='B']"))
        m_dÜbergangsleistung(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_6_20[@Gefahrengruppe='B']"))
        m_dÜbergangsleistung(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Übergangsleistung/Personen_21_100[@Gefahrengruppe='B']"))
        m_dÜbergangsleistung(8) = Round(CDbl(m_dÜbergangsleistung(5)) * 0.85, 2)
        'Kosmetische Operationen
        m_dKosmOperationen(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_3_5[@Gefahrengruppe='A']"))
        m_dKosmOperationen(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_6_20[@Gefahrengruppe='A']"))
        m_dKosmOperationen(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_21_100[@Gefahrengruppe='A']"))
        m_dKosmOperationen(4) = Round(CDbl(m_dKosmOperationen(1)) * 0.85, 2)
        m_dKosmOperationen(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_3_5[@Gefahrengruppe='B']"))
        m_dKosmOperationen(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_6_20[@Gefahrengruppe='B']"))
        m_dKosmOperationen(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/KosmOperationen/Personen_21_100[@Gefahrengruppe='B']"))
        m_dKosmOperationen(8) = Round(CDbl(m_dKosmOperationen(5)) * 0.85, 2)
        'Krankenhaustagegeld
        m_dKrankenhaustagegeld(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_3_5[@Gefahrengruppe='A']"))
        m_dKrankenhaustagegeld(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_6_20[@Gefahrengruppe='A']"))
        m_dKrankenhaustagegeld(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_21_100[@Gefahrengruppe='A']"))
        m_dKrankenhaustagegeld(4) = Round(CDbl(m_dKrankenhaustagegeld(1)) * 0.85, 2)
        m_dKrankenhaustagegeld(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_3_5[@Gefahrengruppe='B']"))
        m_dKrankenhaustagegeld(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_6_20[@Gefahrengruppe='B']"))
        m_dKrankenhaustagegeld(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Krankenhaustagegeld/Personen_21_100[@Gefahrengruppe='B']"))
        m_dKrankenhaustagegeld(8) = Round(CDbl(m_dKrankenhaustagegeld(5)) * 0.85, 2)
        'Tagegeld ab 43 Tage
        m_dTagegeld(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dTagegeld(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dTagegeld(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dTagegeld(4) = Round(CDbl(m_dTagegeld(1)) * 0.85, 2)
        m_dTagegeld(5) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dTagegeld(6) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dTagegeld(7) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='43']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dTagegeld(8) = Round(CDbl(m_dTagegeld(5)) * 0.85, 2)
        'Tagegeld ab 15 Tage
        m_dTagegeld(9) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dTagegeld(10) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dTagegeld(11) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_21_100[@Gefahrengruppe='A']"))
        ' From day 15 and shorter, the over-100 band takes the 3–5 rate unchanged, without the 85
        ' % factor applied to the from-day-43 block.
        m_dTagegeld(12) = Round(m_dTagegeld(9), 2)
        m_dTagegeld(13) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dTagegeld(14) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dTagegeld(15) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='15']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dTagegeld(16) = Round(m_dTagegeld(13), 2)
        'Tagegeld ab 8 Tage
        m_dTagegeld(17) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dTagegeld(18) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dTagegeld(19) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dTagegeld(20) = Round(m_dTagegeld(17), 2)
        m_dTagegeld(21) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dTagegeld(22) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dTagegeld(23) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='8']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dTagegeld(24) = Round(m_dTagegeld(21), 2)
        'Tagegeld ab 1 Tag
        m_dTagegeld(25) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_3_5[@Gefahrengruppe='A']"))
        m_dTagegeld(26) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_6_20[@Gefahrengruppe='A']"))
        m_dTagegeld(27) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_21_100[@Gefahrengruppe='A']"))
        m_dTagegeld(28) = Round(m_dTagegeld(25), 2)
        m_dTagegeld(29) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_3_5[@Gefahrengruppe='B']"))
        m_dTagegeld(30) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_6_20[@Gefahrengruppe='B']"))
        m_dTagegeld(31) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Tagegeld[@Ab='1']/Personen_21_100[@Gefahrengruppe='B']"))
        m_dTagegeld(32) = Round(m_dTagegeld(29), 2)
        'Druckkammerkosten
        m_dDruckkammerkosten(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Druckkammerkosten/Personen_3_5"))
        m_dDruckkammerkosten(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Druckkammerkosten/Personen_6_20"))
        m_dDruckkammerkosten(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Druckkammerkosten/Personen_21_100"))
        m_dDruckkammerkosten(4) = Round(m_dDruckkammerkosten(1), 2)
        ' Slots 5–7 copy slots 1–3 so that the +4 for group B lands on the same rates. Hazard
        ' group therefore does not change this benefit.
        m_dDruckkammerkosten(5) = m_dDruckkammerkosten(1)
        m_dDruckkammerkosten(6) = m_dDruckkammerkosten(2)
        m_dDruckkammerkosten(7) = m_dDruckkammerkosten(3)
        m_dDruckkammerkosten(8) = Round(m_dDruckkammerkosten(5), 2)
        'Stationäre Wahlleistung
        m_dStatWahlleistung(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/StatWahlleistung/Personen_3_5"))
        m_dStatWahlleistung(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/StatWahlleistung/Personen_6_20"))
        m_dStatWahlleistung(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/StatWahlleistung/Personen_21_100"))
        m_dStatWahlleistung(4) = Round(m_dStatWahlleistung(1), 2)
        m_dStatWahlleistung(5) = m_dStatWahlleistung(1)
        m_dStatWahlleistung(6) = m_dStatWahlleistung(2)
        m_dStatWahlleistung(7) = m_dStatWahlleistung(3)
        ' Slot 5 was just set equal to slot 1, so rounding slot 1 gives the same result as the
        ' other blocks.
        m_dStatWahlleistung(8) = Round(m_dStatWahlleistung(1), 2)
        'Bergungskosten
        m_dBergungskosten(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Bergungskosten/Personen_3_5"))
        m_dBergungskosten(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Bergungskosten/Personen_6_20"))
        m_dBergungskosten(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/Bergungskosten/Personen_21_100"))
        m_dBergungskosten(4) = Round(m_dBergungskosten(1), 2)
        m_dBergungskosten(5) = m_dBergungskosten(1)
        m_dBergungskosten(6) = m_dBergungskosten(2)
        m_dBergungskosten(7) = m_dBergungskosten(3)
        m_dBergungskosten(8) = Round(m_dBergungskosten(5), 2)
        'UnfallhilfePlus
        m_dUnfallhilfePlus(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/UnfallhilfePlus/Personen_3_5"))
        m_dUnfallhilfePlus(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/UnfallhilfePlus/Personen_6_20"))
        m_dUnfallhilfePlus(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/UnfallhilfePlus/Personen_21_100"))
        m_dUnfallhilfePlus(4) = Round(m_dUnfallhilfePlus(1), 2)
        m_dUnfallhilfePlus(5) = m_dUnfallhilfePlus(1)
        m_dUnfallhilfePlus(6) = m_dUnfallhilfePlus(2)
        m_dUnfallhilfePlus(7) = m_dUnfallhilfePlus(3)
        m_dUnfallhilfePlus(8) = Round(m_dUnfallhilfePlus(5), 2)
        'ReisehilfeWeltweit
        m_dReisehilfeWeltweit(1) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/ReisehilfeWeltweit/Personen_3_5"))
        m_dReisehilfeWeltweit(2) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/ReisehilfeWeltweit/Personen_6_20"))
        m_dReisehilfeWeltweit(3) = MyDec(ReadNodeUnfall("/Haupttarif/Betriebe/ReisehilfeWeltweit/Personen_21_100"))
        m_dReisehilfeWeltweit(4) = Round(m_dReisehilfeWeltweit(1), 2)
        m_dReisehilfeWeltweit(5) = m_dReisehilfeWeltweit(1)
        m_dReisehilfeWeltweit(6) = m_dReisehilfeWeltweit(2)
        m_dReisehilfeWeltweit(7) = m_dReisehilfeWeltweit(3)
        m_dReisehilfeWeltweit(8) = Round(m_dReisehilfeWeltweit(5), 2)
        'Schmerzengeld
        m_dSchmerzengeld(1) = 9.25D
        m_dSchmerzengeld(2) = 9.25D
        m_dSchmerzengeld(3) = 9.25D
        m_dSchmerzengeld(4) = 9.25D
        m_dSchmerzengeld(5) = 12.5D
        m_dSchmerzengeld(6) = 12.5D
        m_dSchmerzengeld(7) = 12.5D
        m_dSchmerzengeld(8) = 12.5D

        ' Verein Haupttarif
        'Unfalltod
        m_dUnfalltodVerein(1) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Unfalltod/Beitrag[@Risikoklasse='0']"))
        m_dUnfalltodVerein(2) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Unfalltod/Beitrag[@Risikoklasse='1-3']"))
        m_dUnfalltodVerein(4) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Unfalltod/Beitrag[@Risikoklasse='4']"))
        m_dUnfalltodVerein(5) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Unfalltod/Beitrag[@Risikoklasse='5']"))

        'Invalidität 0%
        m_dInvaliditätVerein(1) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='0']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(2) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='0']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(4) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='0']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(5) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='0']/Beitrag[@Risikoklasse='5']"))

        ' The Mehrleistung block fills slots 6, 7, 9 and 10 and is reached through offset 5.
        m_dInvaliditätVerein(6) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='Mehrleistung']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(7) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='Mehrleistung']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(9) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='Mehrleistung']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(10) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='Mehrleistung']/Beitrag[@Risikoklasse='5']"))

        m_dInvaliditätVerein(11) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='225']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(12) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='225']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(14) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='225']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(15) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='225']/Beitrag[@Risikoklasse='5']"))

        m_dInvaliditätVerein(16) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='300']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(17) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='300']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(19) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='300']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(20) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='300']/Beitrag[@Risikoklasse='5']"))

        m_dInvaliditätVerein(21) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='350']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(22) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='350']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(24) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='350']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(25) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='350']/Beitrag[@Risikoklasse='5']"))

        m_dInvaliditätVerein(26) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='500']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(27) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='500']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(29) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='500']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(30) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='500']/Beitrag[@Risikoklasse='5']"))

        ' The 540 block fills slots 31, 32, 34 and 35, which reaches the array's upper bound of
        ' 35.
        m_dInvaliditätVerein(31) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='540']/Beitrag[@Risikoklasse='0']"))
        m_dInvaliditätVerein(32) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='540']/Beitrag[@Risikoklasse='1-3']"))
        m_dInvaliditätVerein(34) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='540']/Beitrag[@Risikoklasse='4']"))
        m_dInvaliditätVerein(35) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Invalidität[@Progression='540']/Beitrag[@Risikoklasse='5']"))

        'Übergangsleistung
        m_dÜbergangsleistungVerein(1) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Übergangsleistung/Beitrag[@Risikoklasse='0']"))
        m_dÜbergangsleistungVerein(2) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Übergangsleistung/Beitrag[@Risikoklasse='1-3']"))
        m_dÜbergangsleistungVerein(4) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Übergangsleistung/Beitrag[@Risikoklasse='4']"))
        m_dÜbergangsleistungVerein(5) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Übergangsleistung/Beitrag[@Risikoklasse='5']"))

        'Krankenhaustagegeld
        m_dKrankenhaustagegeldVerein(1) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Krankenhaustagegeld/Beitrag[@Risikoklasse='0']"))
        m_dKrankenhaustagegeldVerein(2) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Krankenhaustagegeld/Beitrag[@Risikoklasse='1-3']"))
        m_dKrankenhaustagegeldVerein(4) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Krankenhaustagegeld/Beitrag[@Risikoklasse='4']"))
        m_dKrankenhaustagegeldVerein(5) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Krankenhaustagegeld/Beitrag[@Risikoklasse='5']"))

        'Bergungskosten
        m_dBergungskostenVerein(1) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Bergungskosten/Beitrag[@Risikoklasse='0']"))
        m_dBergungskostenVerein(2) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Bergungskosten/Beitrag[@Risikoklasse='1-3']"))
        m_dBergungskostenVerein(4) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Bergungskosten/Beitrag[@Risikoklasse='4']"))
        m_dBergungskostenVerein(5) = MyDec(ReadNodeUnfall("/Haupttarif/Vereine/Bergungskosten/Beitrag[@Risikoklasse='5']"))

        ' Must stay after the last read, because ReadNodeUnfall navigates oXMLDoc.
        CloseUnfallTarif()
    End Sub

#End Region
#End Region

    'Bedingungssummen
    ' Betriebe Haupttarife
    Private m_dUnfalltod(8) As Decimal
    ''' <summary>
    ''' Upper bound 5, with slots 1, 2, 4 and 5 in use. The other club tables with bound 5 below
    ''' share this layout.
    ''' </summary>
    Private m_dUnfalltodVerein(5) As Decimal ' Vereine Haupttarif
    ''' <summary>
    ''' 56 is seven progression blocks times eight slots. Slot 0 is never written.
    ''' </summary>
    Private m_dInvalidität(56) As Decimal
    ''' <summary>
    ''' 35 is seven progression blocks times five club slots.
    ''' </summary>
    Private m_dInvaliditätVerein(35) As Decimal ' Vereine Haupttarif
    ''' <summary>
    ''' 16 is two partner-pension options times eight slots.
    ''' </summary>
    Private m_dUnfallrente(16) As Decimal
    Private m_dÜbergangsleistung(8) As Decimal
    Private m_dÜbergangsleistungVerein(5) As Decimal ' Vereine Haupttarif
    Private m_dKosmOperationen(8) As Decimal
    Private m_dKrankenhaustagegeld(8) As Decimal
    Private m_dKrankenhaustagegeldVerein(5) As Decimal ' Vereine Haupttarif
    ''' <summary>
    ''' 32 is four start days times eight slots.
    ''' </summary>
    Private m_dTagegeld(32) As Decimal
    Private m_dDruckkammerkosten(8) As Decimal
    Private m_dStatWahlleistung(8) As Decimal
    Private m_dBergungskosten(8) As Decimal
    Private m_dBergungskostenVerein(5) As Decimal ' Vereine Haupttarif
    Private m_dUnfallhilfePlus(8) As Decimal
    ''' <summary>
    ''' Filled from constants in LoadUnfallBS, not from the tariff file.
    ''' </summary>
    Private m_dSchmerzengeld(8) As Decimal
    Private m_dReisehilfeWeltweit(8) As Decimal

#Region "Properties"
    'Haupttarif
    Public Property VersicherteTätigkeit As VersicherteTätigkeitEnum
    ''' <summary>
    ''' Private, so only the GesamtAnzahlPersonen setter writes it. GetIndex reads it only on the
    ''' business path.
    ''' </summary>
    Private Property Personenklasse As PersonenklasseEnum
    ''' <summary>
    ''' Ignored when Verein is True, because GetIndex then looks only at the risk class.
    ''' </summary>
    Public Property Gefahrenklasse As GefahrenklasseEnum
    ''' <summary>
    ''' Ignored for businesses. GetIndex reads it only when Verein is True.
    ''' </summary>
    Public Property Risikoklasse As RisikoklasseEnum
    ''' <summary>
    ''' Read only by BSInvalidität, on both the club path and the business path.
    ''' </summary>
    Public Property Progression As ProgressionEnum
    ''' <summary>
    ''' Read only by BSUnfallrente, which adds 8 to the index when this is True.
    ''' </summary>
    Public Property UnfallrenteMitPartnerrente As Boolean
    ''' <summary>
    ''' Read only by BSTagegeld, to pick one of four eight-slot blocks.
    ''' </summary>
    Public Property Tagegeld As TagegeldEnum
    ''' <summary>
    ''' These match the lowest and highest bands in the file. The setter still accepts counts above
    ''' 100 and prices them in the derived band.
    ''' </summary>
    Public Const UNTERGRENZE_PERSONEN As Short = 3
    Public Const OBERGRENZE_PERSONEN As Short = 100
    ''' <summary>
    ''' Holds a fraction, because LoadUnfallBS divides the file percentage by 100. This class only
    ''' stores it and never uses it in any rate.
    ''' </summary>
    Public Property VersicherungssteuersatzUnfall As Decimal
    Public Property AbschlagBerufsunfälleMitWeg As Decimal
    Public Property AbschlagBerufsunfälleOhneWeg As Decimal
    ''' <summary>
    ''' Typed Object, so it holds the boxed Decimal that LoadUnfallBS assigns after dividing by 100.
    ''' </summary>
    Public Property ZuschlagGliedertaxe As Object
    ''' <summary>
    ''' Switches every BS property between its club branch and its business branch. It also switches
    ''' GetIndex between risk class and head count with hazard group. The default False means
    ''' business pricing.
    ''' </summary>
    Public Property Verein As Boolean

#End Region

    ''' <summary>
    ''' Maps the current inputs to a slot in a rate array. For clubs this is 1, 2, 4 or 5 by risk
    ''' class, with classes 1–3 sharing slot 2. For businesses it is the head-count band 1–4, plus 4
    ''' for hazard group B. It returns 0 when a needed input is unset.
    ''' </summary>
    Private Function GetIndex() As Short
        Dim ind As Short

        ' 0 is also the result for any unset input, and it points at slot 0 of every array, which
        ' is never written.
        ind = 0

        ' On the club path Gefahrenklasse and the head count are never read.
        If Me.Verein = True Then
            Select Case Me.Risikoklasse
                Case RisikoklasseEnum.RK0 : ind = 1
                Case RisikoklasseEnum.RK1 : ind = 2
                Case RisikoklasseEnum.RK2 : ind = 2
                Case RisikoklasseEnum.RK3 : ind = 2
                Case RisikoklasseEnum.RK4 : ind = 4
                Case RisikoklasseEnum.RK5 : ind = 5
                ' A club without a risk class cannot be rated from the tables.
                Case Else : Return 0 ' Ohne geht nicht
            End Select
        Else 'BetriebeHaupttarife
            ' Needs GesamtAnzahlPersonen to have set a band first. A new instance starts at ohne
            ' and returns 0 here.
            Select Case Me.Personenklasse
                Case PersonenklasseEnum.Personen3Bis5 : ind = 1
                Case PersonenklasseEnum.Personen6bis20 : ind = 2
                Case PersonenklasseEnum.Personen21bis100 : ind = 3
                ' This band reads the derived 85 % slot for benefits where LoadUnfallBS applies
                ' that factor.
                Case PersonenklasseEnum.PersonenUeber100 : ind = 4
                Case Else : Return 0
            End Select
            Select Case Me.Gefahrenklasse
                ' The empty case keeps the band index as it is. Without it, group A would fall
                ' through to Case Else and return 0.
                Case GefahrenklasseEnum.A
                ' Example: the 21–100 band gives 3, and group B turns it into 7. LoadUnfallBS
                ' fills slot 7 with the group B 21–100 rate.
                Case GefahrenklasseEnum.B : ind = ind + 4
                Case Else : Return 0
            End Select
        End If

        ' Ranges from 1 to 8 for businesses and takes the values 1, 2, 4 or 5 for clubs. Callers
        ' with an offset add it to this value.
        Return ind

    End Function

#Region "BS-Aktuelle Angebot"
#Region "Properties"
    'Tarif Unfall - Betriebe
    Public ReadOnly Property BSUnfalltod As Decimal
        Get
            ' For clubs with an insured activity, a flat rate replaces the table and ignores risk
            ' class. Only "ohne" reads the risk-class table.
            If Verein = True Then
                Select Case VersicherteTätigkeit
                    ' If no risk class is set, GetIndex returns 0 and this reads slot 0, which
                    ' holds 0.
                    Case VersicherteTätigkeitEnum.ohne : Return m_dUnfalltodVerein(GetIndex())
                    ' Each flat rate is a Double literal and is converted to Decimal on return.
                    Case VersicherteTätigkeitEnum.VerwaltungEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.Desinfektoren : Return 0.9
                    Case VersicherteTätigkeitEnum.Leichenträge : Return 0.3
                    Case VersicherteTätigkeitEnum.Schülerlotsen : Return 0.3
                    ' 5 / 100 is 0.05.
                    Case VersicherteTätigkeitEnum.KircheEhrenAmtlicheOrgane : Return 5 / 100
                    Case VersicherteTätigkeitEnum.Ministranten : Return 0.2
                    Case VersicherteTätigkeitEnum.Böllerschützen : Return 0.9
                    Case VersicherteTätigkeitEnum.VereineEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.AlleÜbrigen : Return 0.1
                    Case VersicherteTätigkeitEnum.Prüflinge : Return 5 / 100
                    ' Reached only by numeric values outside the declared members, because an enum
                    ' variable can hold any Integer.
                    Case Else : Return 0
                End Select
            End If
            ' Businesses reach this after the club branch. The index runs from 1 to 8, with 0 when
            ' the band or the hazard group is unset.
            Return m_dUnfalltod(GetIndex())
        End Get
    End Property

    ''' <summary>
    ''' The only property that combines GetIndex with a progression offset for clubs and for
    ''' businesses. The block sizes, 5 for clubs and 8 for businesses, must match the layouts in
    ''' LoadUnfallBS.
    ''' </summary>
    Public ReadOnly Property BSInvalidität As Decimal
        Get
            Dim IndexOffset As Short

            IndexOffset = 0

            ' Offsets step by 5 because each club progression block has five slots. Example:
            ' Progression300 with risk class 4 gives 15 + 4 = 19, the 300/class-4 entry.
            If Verein = True Then
                Select Case Progression
                    Case ProgressionEnum.ohne : IndexOffset = 0
                    Case ProgressionEnum.Mehrleistung : IndexOffset = 5
                    Case ProgressionEnum.Progression225 : IndexOffset = 10
                    Case ProgressionEnum.Progression300 : IndexOffset = 15
                    Case ProgressionEnum.Progression350 : IndexOffset = 20
                    Case ProgressionEnum.Progression500 : IndexOffset = 25
                    Case ProgressionEnum.Progression540 : IndexOffset = 30
                    Case Else : Return 0
                End Select
                ' The progression is checked first, so an out-of-range progression returns 0 even
                ' when an activity would set a flat rate. For an activity, the progression does
                ' not change the rate.
                Select Case VersicherteTätigkeit
                    ' Example: Mehrleistung with risk class 2 gives GetIndex 2 plus offset 5,
                    ' which is 7, the Mehrleistung entry for classes 1–3.
                    Case VersicherteTätigkeitEnum.ohne : Return m_dInvaliditätVerein(GetIndex() + IndexOffset)
                    Case VersicherteTätigkeitEnum.VerwaltungEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.Desinfektoren : Return 0.9
                    Case VersicherteTätigkeitEnum.Leichenträge : Return 0.3
                    Case VersicherteTätigkeitEnum.Schülerlotsen : Return 0.3
                    Case VersicherteTätigkeitEnum.KircheEhrenAmtlicheOrgane : Return 5 / 100
                    Case VersicherteTätigkeitEnum.Ministranten : Return 0.2
                    Case VersicherteTätigkeitEnum.Böllerschützen : Return 0.9
                    Case VersicherteTätigkeitEnum.VereineEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.AlleÜbrigen : Return 0.1
                    Case VersicherteTätigkeitEnum.Prüflinge : Return 5 / 100
                    Case Else : Return 0
                End Select
            End If
            ' Offsets step by 8 because each business progression block has eight slots. Example:
            ' Progression350, 6–20 persons, group B gives 32 + (2 + 4) = 38.
            Select Case Progression
                Case ProgressionEnum.ohne : IndexOffset = 0
                Case ProgressionEnum.Mehrleistung : IndexOffset = 8
                Case ProgressionEnum.Progression225 : IndexOffset = 16
                Case ProgressionEnum.Progression300 : IndexOffset = 24
                Case ProgressionEnum.Progression350 : IndexOffset = 32
                Case ProgressionEnum.Progression500 : IndexOffset = 40
                Case ProgressionEnum.Progression540 : IndexOffset = 48
                Case Else : Return 0
            End Select
            ' Example: no progression, 3–5 persons, group A gives 1 + 0 = 1, the first file value
            ' read for Invalidität.
            Return m_dInvalidität(GetIndex() + IndexOffset)
        End Get
    End Property

    ''' <summary>
    ''' Priced only for businesses. The index is the GetIndex slot plus 8 for the block with partner
    ''' pension.
    ''' </summary>
    Public ReadOnly Property BSUnfallrente As Decimal
        Get
            Dim ind As Short
            ' This benefit is not offered to clubs.
            If Verein = True Then Return 0
            ind = 0
            ' Example: with partner pension, 3–5 persons, group B gives 8 + 5 = 13.
            If UnfallrenteMitPartnerrente = True Then
                ind = ind + 8
            End If
            ' Example: without partner pension, 21–100 persons, group A reads slot 3.
            Return m_dUnfallrente(GetIndex() + ind)
        End Get
    End Property

    Public ReadOnly Property BSÜbergangsleistung As Decimal
        Get
            ' For clubs this reads the risk-class table whatever insured activity is set.
            If Verein = True Then Return m_dÜbergangsleistungVerein(GetIndex()) ' Vereine Haupttarif

            ' Plain eight-slot lookup. Over 100 persons reads the 85 % derived slot, 4 or 8.
            Return m_dÜbergangsleistung(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSKosmOperationen As Decimal
        Get
            If Verein = True Then Return 0
            ' Example: 6–20 persons in group B reads slot 6.
            Return m_dKosmOperationen(GetIndex())
        End Get
    End Property

    ''' <summary>
    ''' Clubs with an insured activity get a flat rate here. Clubs without one get the risk-class
    ''' table, and businesses get the eight-slot table.
    ''' </summary>
    Public ReadOnly Property BSKrankenhaustagegeld As Decimal
        Get
            ' The activity rates here differ from those for death and disability for some
            ' activities. For example, Prüflinge is 0.1 here and 0.05 there, and AlleÜbrigen is
            ' 0.15 here and 0.1 there.
            If Verein = True Then
                Select Case VersicherteTätigkeit
                    ' Example: a club with risk class 5 reads slot 5.
                    Case VersicherteTätigkeitEnum.ohne : Return m_dKrankenhaustagegeldVerein(GetIndex()) ' Vereine Haupttarif
                    Case VersicherteTätigkeitEnum.VerwaltungEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.Desinfektoren : Return 0.9
                    Case VersicherteTätigkeitEnum.Leichenträge : Return 0.3
                    Case VersicherteTätigkeitEnum.Schülerlotsen : Return 0.3
                    Case VersicherteTätigkeitEnum.KircheEhrenAmtlicheOrgane : Return 0.1
                    Case VersicherteTätigkeitEnum.Ministranten : Return 0.2
                    Case VersicherteTätigkeitEnum.Böllerschützen : Return 0.9
                    Case VersicherteTätigkeitEnum.VereineEhrenAmtlicheOrgane : Return 0.2
                    Case VersicherteTätigkeitEnum.AlleÜbrigen : Return 0.15
                    Case VersicherteTätigkeitEnum.Prüflinge : Return 0.1
                    ' Reached only by values outside the declared enum members.
                    Case Else : Return 0
                End Select
            End If
            ' Plain eight-slot business lookup with the 85 % slot for over 100 persons.
            Return m_dKrankenhaustagegeld(GetIndex())
        End Get

    End Property

    Public ReadOnly Property BSTagegeld As Decimal
        Get
            Dim ind As Short

            ' Daily allowance is not offered to clubs.
            If Verein = True Then Return 0
            ind = 0
            ' Example: Tag8 with 21–100 persons in group A gives 16 + 3 = 19, the from-day-8 entry
            ' for that band.
            Select Case Tagegeld
                Case TagegeldEnum.Tag43 : ind = 0
                Case TagegeldEnum.Tag15 : ind = 8
                Case TagegeldEnum.Tag8 : ind = 16
                Case TagegeldEnum.Tag1 : ind = 24
                Case Else : Return 0
            End Select
            ' Example: Tag43, over 100 persons, group B gives 0 + 8 = 8, the 85 % derived rate.
            ' Tag1 with the same inputs gives 24 + 8 = 32, a plain copy of slot 29.
            Return m_dTagegeld(GetIndex() + ind)
        End Get
    End Property

    Public ReadOnly Property BSDruckkammerkosten As Decimal
        Get
            ' This benefit and the others that return 0 for clubs below are priced only for
            ' businesses.
            If Verein = True Then Return 0
            ' Slots 5–7 copy slots 1–3, so group A and group B give the same rate for each band.
            Return m_dDruckkammerkosten(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSStatWahlleistung As Decimal
        Get
            If Verein = True Then Return 0
            ' Example: 3–5 persons in group B reads slot 5, which LoadUnfallBS set equal to slot
            ' 1.
            Return m_dStatWahlleistung(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSBergungskosten As Decimal
        Get
            ' For clubs this reads the risk-class table whatever insured activity is set.
            If Verein = True Then Return m_dBergungskostenVerein(GetIndex()) ' Vereine Haupttarif

            ' Businesses use the group-independent layout, so only the head-count band changes the
            ' result.
            Return m_dBergungskosten(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSUnfallhilfePlus As Decimal
        Get
            If Verein = True Then Return 0
            ' Over 100 persons reads slot 4 or slot 8, and both equal the 3–5 rate.
            Return m_dUnfallhilfePlus(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSSchmerzengeld As Decimal
        Get
            ' Clubs get 0. For businesses only the hazard group matters: group A gives 9.25 and
            ' group B gives 12.5.
            If Verein = True Then Return 0
            ' Uses the fixed amounts from LoadUnfallBS rather than tariff file values.
            Return m_dSchmerzengeld(GetIndex())
        End Get
    End Property

    Public ReadOnly Property BSReisehilfeWeltweit As Decimal
        Get
            If Verein = True Then Return 0
            ' Same group-independent lookup as BSUnfallhilfePlus. The index is 0 when the band or
            ' the hazard group is unset.
            Return m_dReisehilfeWeltweit(GetIndex())
        End Get
    End Property


#End Region
#End Region

End Class
