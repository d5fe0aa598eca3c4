''' <summary>
''' Calculates the annual contribution of a commercial liability tariff. The main premium is chosen
''' by risk basis (Lohnsumme, Schüler, Umsatzsumme, or any other basis through Wagnis 5), with an
''' optional office-staff addition on top. Private liability, dog and horse liability and three
''' vehicle classes can be added. Rates are looked up by the coverage tier index Deckungssumme:
''' fixed tables come from the main tariff data in the constructor, and per-business-type rates are
''' reloaded whenever Betriebsart is set, so Betriebsart must be assigned before any contribution is
''' read. Each risk has a "...Tarif" variant at list rates and a plain variant scaled by
''' Tariffaktor, or by TariffaktorPrivateRisiken for the private add-ons. Grundbeitrag and
''' Gesamtbeitrag sum these variants.
''' </summary>
Public Class clsGewerbeBHV
    Inherits clsVersicherung

#Region "Tarif-Daten"

    Private Const HAFT_BÜRO As String = "104600"
    ''' <summary>
    ''' Code returned as Wagnis5 when Bueropersonal is set; every office-staff branch below compares
    ''' Wagnis5 with this value to tell the office case from the "other basis" case.
    ''' </summary>
    Private Const HAFT_BÜRO_2 As String = "104602"

    ''' <summary>
    ''' Five elements each (indices 0 to 4), indexed by Deckungssumme. They are refilled by
    ''' LadeBeitragssaetze on every Betriebsart change and stay 0 until the first assignment.
    ''' </summary>
    Private BS_DECKUNG(4), MIN_DECKUNG(4) As Decimal 'Dimension 4!

    ''' <summary>
    ''' Tier tables that do not depend on the business type. The office, private, dog and horse
    ''' tables are read once in the constructor; the three Kfz tables are filled with literal rates
    ''' there.
    ''' </summary>
    Private ReadOnly BS_DECKUNG_BUERO(4), MIN_DECKUNG_BUERO(4), BS_PHV(4), BS_HUNDE_HV(4), BS_PFERDE_HV(4),
                     BS_KFZ1(4), BS_KFZ2(4), BS_KFZ3(4) As Decimal

    Private m_TarifnachlassPrivateRisiken As Decimal
    'Exponiert für GUI
    Public Property TarifnachlassPrivateRisiken() As Decimal
        Get
            Return m_TarifnachlassPrivateRisiken
        End Get
        Set(ByVal Value As Decimal)
            ' Only discounts or surcharges from -100 % to +100 % are accepted; any other value
            ' raises an error and keeps the previous value.
            If (Value < -1) Or (Value > 1) Then
                Err.Raise(vbObjectError, , MSG_PLUSMINUS1)
            Else
                m_TarifnachlassPrivateRisiken = Value
            End If

        End Set
    End Property
    ''' <summary>
    ''' Converts the discount into a multiplier: a Nachlass of 0.25 gives 0.75, and a surcharge
    ''' entered as -0.10 gives 1.10. Only the private add-ons (PHV, dog, horse) use it.
    ''' </summary>
    Friend ReadOnly Property TariffaktorPrivateRisiken() As Decimal
        Get
            Return 1 - TarifnachlassPrivateRisiken
        End Get
    End Property

#End Region

    Public Sub New()
        ' Loop index i maps to the VSU attribute i + 1 in the tariff data, so tier index 0 reads
        ' VSU='1'.
        For i As Short = 0 To 3
            BS_DECKUNG_BUERO(i) = MyDec(ReadNode(String.Format("/Haupttarif/Büropersonal/Haft[@VSU='{0}']/BS", i + 1)))
            BS_PHV(i) = MyDec(ReadNode(String.Format("/Haupttarif/Privathaft[@VSU='{0}']/Beitrag", i + 1)))
            BS_HUNDE_HV(i) = MyDec(ReadNode(String.Format("/Haupttarif/HundeHV[@VSU='{0}']/Beitrag", i + 1)))
            BS_PFERDE_HV(i) = MyDec(ReadNode(String.Format("/Haupttarif/PferdeHV[@VSU='{0}']/Beitrag", i + 1)))
            'Min Deckung wird über Multiplikation Anzahl Filialen * Mindestbeitrag berechnet 
        Next

        ' Kfz rates per tier index 0 to 3. BS_KFZ1 and BS_KFZ2 hold the same four values, filled
        ' in opposite order.
        BS_KFZ1(3) = 231.42D
        BS_KFZ1(2) = 196.09D
        BS_KFZ1(1) = 178.44D
        BS_KFZ1(0) = 160.78D
        BS_KFZ2(0) = 160.78D
        BS_KFZ2(1) = 178.44D
        BS_KFZ2(2) = 196.09D
        BS_KFZ2(3) = 231.42D
        BS_KFZ3(0) = 181.22D
        BS_KFZ3(1) = 200.75D
        BS_KFZ3(2) = 221.19D
        BS_KFZ3(3) = 261.16D

        'Spartenmindestbeitrag
        '^^^^^^^^^^^^^^^^^^^^^
        Spartenmindestbeitrag = 40D
    End Sub

#Region "Eigenschaften"


    Private m_sBetriebsart As String
    Public Property Betriebsart As String
        Get
            Return m_sBetriebsart
        End Get
        Set(value As String)
            ' The value is stored first because LadeBeitragssaetze builds its lookup paths from
            ' the Betriebsart property.
            m_sBetriebsart = value
            ' Every assignment, including one that repeats the same value, reloads all rates for
            ' the business type.
            LadeBeitragssaetze()
        End Set
    End Property

    'Bei Betriebsartenwechsel aktualisieren
    Private Sub LadeBeitragssaetze()
        ' Reads the rate (BS) and the minimum contribution (MB) for all five tiers of the current
        ' business type; both are written into the same index i.
        For i As Short = 0 To BS_DECKUNG.Length - 1
            BS_DECKUNG(i) = MyDec(ReadNodeBetriebsart(String.Format("/Risiko/Betriebsart[@Name='{0}']/Haft[@VSU='{1}']/BS", Betriebsart, i + 1)))
            MIN_DECKUNG(i) = MyDec(ReadNodeBetriebsart(String.Format("/Risiko/Betriebsart[@Name='{0}']/Haft[@VSU='{1}']/MB", Betriebsart, i + 1)))
        Next
    End Sub

    Public Property WagnisNummer As String
    Public Property RisikoGrundlage() As String

    Public Property Bueropersonal As Boolean
    ''' <summary>
    ''' Tier index into all rate tables; -1 means no tier, and every lookup then returns 0. An
    ''' unassigned Short is 0, so the first tier applies until something else is set.
    ''' </summary>
    Public Property Deckungssumme As Short 'Index Haftpflichtdeckung

    ''' <summary>
    ''' List rate per mille for the main risk in the chosen tier, taken from the business-type
    ''' table.
    ''' </summary>
    Public Overrides ReadOnly Property BSTarif As Decimal
        Get
            If Deckungssumme <> -1 Then
                Return BS_DECKUNG(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    Public ReadOnly Property BSBueroTarif As Decimal
        Get
            If Deckungssumme <> -1 Then
                Return BS_DECKUNG_BUERO(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    ''' <summary>
    ''' Office rate scaled by Tariffaktor and rounded to cents, e.g. 1.50 × 0.90 = 1.35.
    ''' </summary>
    Public ReadOnly Property BSBuero As Decimal
        Get
            Return Round(BSBueroTarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Business-type minimum contribution multiplied by the branch factor. For example, MB 60 with
    ''' 2 branches gives 60 × 2 = 120.00.
    ''' </summary>
    Public ReadOnly Property MinDeckungTarif As Decimal
        Get
            If Deckungssumme <> -1 Then
                Return Round(MIN_DECKUNG(Deckungssumme) * FaktorMBFilialen(), 2)
            End If
            Return 0D
        End Get
    End Property

    Public ReadOnly Property MinBueroTarif As Decimal
        Get
            If Deckungssumme <> -1 Then
                Return MIN_DECKUNG_BUERO(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    Public ReadOnly Property MinBuero As Decimal
        Get
            Return Round(MinBueroTarif * Tariffaktor, 2)
        End Get
    End Property

    ''' <summary>
    ''' Each branch adds half of the base minimum: no branches gives 1, 1 branch gives 1.5, 3
    ''' branches give 2.5. AnzFilialen only counts when FilialenVorhanden is True.
    ''' </summary>
    Private Function FaktorMBFilialen() As Decimal
        If FilialenVorhanden = False Then
            Return 1D
        Else 'Filialen erhöhen die Mindestbeiträge
            Return 1D + (AnzFilialen / 2)
        End If
    End Function

    'Wagnis 1: Mitarbeiter in Betrieben (LGS)
    '========================================
    Public ReadOnly Property Wagnis1 As String
        Get
            ' Wagnis 1, 3 and 4 each test a different RisikoGrundlage, so at most one of them is
            ' non-empty at a time.
            If RisikoGrundlage = "Lohnsumme" Then
                Return WagnisNummer
            End If
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Payroll sum; the contribution is charged per mille of this amount.
    ''' </summary>
    Public Property VSU1 As Decimal
    Public ReadOnly Property Mindestbeitrag1Tarif As Decimal
        Get
            If (Wagnis1 = "") Or (ProduktAktiv = False) Then
                Return 0D
            Else
                Return MinDeckungTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' List-rate main premium for the payroll basis. It is computed as VSU1 × BSTarif / 1000, then
    ''' raised to the minimum only if the office-staff addition does not already close the gap.
    ''' </summary>
    Public ReadOnly Property Beitrag1Tarif As Decimal
        Get
            Dim Bsatz, Beitrag, BeitragB As Decimal
            If (Wagnis1 = "") Or (ProduktAktiv = False) Then
                Return 0D
            End If
            'BS 
            Bsatz = BSTarif

            'Prämie
            Beitrag = Round(VSU1 * Bsatz / 1000, 2)
            ' The office contribution is computed here only so it can count toward the minimum
            ' below; it is not part of the returned value.
            If Wagnis5 = HAFT_BÜRO_2 Then BeitragB = Round(VSU5 * BSBueroTarif / 1000, 2)
            'Mindestprämie
            If (Beitrag < Mindestbeitrag1Tarif) And (Mindestbeitrag1Tarif <> 0) And (VSU1 <> 0) Then
                Beitrag = Mindestbeitrag1Tarif
                ' Reverse-calculates the rate the minimum would imply. For example, minimum 150 on
                ' VSU1 50000 gives 3.000.
                Bsatz = Round(Beitrag / VSU1 * 1000, 3)

                ' Together these two comparisons leave Bsatz equal to BSTarif, so Beitrag returns
                ' to the plain per-mille amount. Example: 50000 × 2.5 / 1000 = 125.00.
                If Bsatz > BSTarif Then Bsatz = BSTarif
                If Bsatz < BSTarif Then Bsatz = BSTarif
                Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                ' The minimum is applied only when main plus office contribution stays below it.
                ' With 125 + 15 < 150 the result is 150; with 125 + 30 it stays 125 and the office
                ' part is charged separately by Beitrag5Tarif.
                If (Beitrag + BeitragB) < Mindestbeitrag1Tarif Then Beitrag = Mindestbeitrag1Tarif
            End If

            Return Beitrag
        End Get
    End Property


    Public ReadOnly Property BS1Tarif As Decimal
        Get
            If Wagnis1 = "" Then Return Math.Round(0, 3)
            Return BSTarif
        End Get
    End Property


    ''' <summary>
    ''' Same logic as Beitrag1Tarif with the rate and the minimum both scaled by Tariffaktor. Unlike
    ''' the list variant, it returns 0 as soon as VSU1 is 0.
    ''' </summary>
    Public ReadOnly Property Beitrag1 As Decimal
        Get
            Dim Bsatz, Beitrag, BeitragB As Decimal
            'Nur bei VSU Eintrag kalkulieren
            If (Wagnis1 = "") Or (VSU1 = 0) Or (ProduktAktiv = False) Then
                Return Math.Round(0, 2)
            End If
            'BS 
            Bsatz = Round(BSTarif * Tariffaktor, 3)

            'Prämie
            Beitrag = Round(VSU1 * Bsatz / 1000, 2)
            If Wagnis5 = HAFT_BÜRO_2 Then BeitragB = Round(VSU5 * BSBuero / 1000, 2)
            'Mindestprämie
            If (Beitrag < Round(Mindestbeitrag1Tarif * Tariffaktor, 2)) And (Round(Mindestbeitrag1Tarif * Tariffaktor, 2) <> 0) And (VSU1 <> 0) Then
                ' Example with BSTarif 2.5 and Tariffaktor 0.9: the rate is 2.250, VSU1 50000
                ' gives 112.50, which is below the minimum 150 × 0.9 = 135.00, so this branch is
                ' taken.
                Beitrag = Round(Mindestbeitrag1Tarif * Tariffaktor, 2)
                Bsatz = Round(Beitrag / VSU1 * 1000, 3)

                ' The implied rate 2.700 is clamped between the discounted rate 2.250 and the list
                ' rate 2.500, giving 2.500 and a Beitrag of 125.00.
                If Bsatz > BSTarif Then Bsatz = BSTarif
                If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)
                Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                ' The office addition decides whether 135.00 applies: with BeitragB 0 the result
                ' is 135.00, with BeitragB 20 it stays 125.00.
                If (Beitrag + BeitragB) < Round(Mindestbeitrag1Tarif * Tariffaktor, 2) Then Beitrag = Round(Mindestbeitrag1Tarif * Tariffaktor, 2)
            End If

            Return Beitrag
        End Get
    End Property

    ''' <summary>
    ''' Effective per-mille rate for Wagnis 1 as shown to the user, using the same minimum
    ''' adjustment as Beitrag1 but without the final office-staff check.
    ''' </summary>
    Public ReadOnly Property BS1 As Decimal
        Get
            Dim Bsatz, Beitrag, BeitragB As Decimal
            If Wagnis1 = "" Then Return Math.Round(0, 3)
            ' Returns the discounted list rate directly when there is no payroll, which also keeps
            ' the division below from dividing by zero.
            If VSU1 = 0 Then Return Round(BSTarif * Tariffaktor, 3)

            Bsatz = Round(BSTarif * Tariffaktor, 3)
            Beitrag = Round(VSU1 * Bsatz / 1000, 2)
            If Wagnis5 = HAFT_BÜRO_2 Then BeitragB = Round(VSU5 * BSBuero / 1000, 2)
            If (Beitrag < Round(Mindestbeitrag1Tarif * Tariffaktor, 2)) And (Round(Mindestbeitrag1Tarif * Tariffaktor, 2) <> 0) Then
                Beitrag = Round(Mindestbeitrag1Tarif * Tariffaktor, 2)
                ' With the example above (minimum 135 on 50000) the implied rate is 2.700, which
                ' the next lines cap at the list rate 2.500.
                Bsatz = Round(Beitrag / VSU1 * 1000, 3)

                If Bsatz > BSTarif Then Bsatz = BSTarif
                If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)
            End If
            Return Bsatz
        End Get
    End Property

    Public ReadOnly Property Mindestbeitrag1 As Decimal
        Get
            ' Displays at most the actual contribution: if Beitrag1 is below the tariff minimum,
            ' Beitrag1 itself is returned. For example, Beitrag1 125 against minimum 150 shows
            ' 125.
            If (Wagnis1 = "") Or (ProduktAktiv = False) Then Return 0.0#
            'Mindestbeitrag bei Aktiven Tarif eine Eigenschaft, die Logik wird im Form behandelt 
            If (Beitrag1 < Mindestbeitrag1Tarif) And (Mindestbeitrag1Tarif <> 0) Then Return Beitrag1
            Return Mindestbeitrag1Tarif
        End Get
    End Property


    'Wagnis 3: Schüler
    '=================
    Public ReadOnly Property Wagnis3 As String
        Get
            ' Pupil basis; here VSU3 is a count, not an amount.
            If RisikoGrundlage = "Schüler" Then
                Return WagnisNummer
            End If
            Return ""
        End Get
    End Property

    Public Property VSU3 As Decimal
    Public ReadOnly Property Mindestbeitrag3Tarif As Decimal
        Get
            If (Wagnis3 = "") Or (ProduktAktiv = False) Then
                Return 0D
            Else
                Return MinDeckungTarif
            End If
        End Get
    End Property

    Public ReadOnly Property Beitrag3Tarif As Decimal
        Get
            Dim Beitrag, Minbeitrag As Decimal

            If (Wagnis3 = "") Or (ProduktAktiv = False) Then Return Math.Round(0, 2)

            ' No division by 1000: the rate is per pupil, e.g. 120 × 1.80 = 216.00, which is then
            ' raised to Mindestbeitrag3Tarif if it is lower.
            Beitrag = Round(VSU3 * BSTarif, 2)
            Minbeitrag = Mindestbeitrag3Tarif

            If (Beitrag < Minbeitrag) And (Minbeitrag <> 0) Then Beitrag = Minbeitrag

            Return Beitrag
        End Get
    End Property
    Public ReadOnly Property BS3Tarif As Decimal
        Get
            'BS hier ist wichtig wegen Verlusterklärung
            If Wagnis3 = "" Then Return Math.Round(0, 3)
            Return BSTarif
        End Get
    End Property

    Public ReadOnly Property Beitrag3 As Decimal
        Get
            Dim Beitrag, Minbeitrag As Decimal

            If (Wagnis3 = "") Or (ProduktAktiv = False) Then Return Math.Round(0, 2)


            ' Uses BS where the list variant uses BSTarif, and compares against the minimum scaled
            ' by Tariffaktor.
            Beitrag = Round(VSU3 * BS, 2)
            Minbeitrag = Round(Mindestbeitrag3Tarif * Tariffaktor, 2)

            If (Beitrag < Minbeitrag) And (Minbeitrag <> 0) Then Beitrag = Minbeitrag

            Return Beitrag
        End Get
    End Property

    Public ReadOnly Property Mindestbeitrag3 As Decimal
        Get
            If (Wagnis3 = "") Or (ProduktAktiv = False) Then Return 0.0#

            'Mindestbeitrag bei Aktiven Tarif eine Eigenschaft, die Logik wird im Form behandelt 
            If (Beitrag3 < Mindestbeitrag3Tarif) And (Mindestbeitrag3Tarif <> 0) Then Return Beitrag3

            Return Mindestbeitrag3Tarif
        End Get
    End Property
    'Details für Vergleichstext
    Public ReadOnly Property BS3 As Decimal
        Get
            Dim Bsatz As Decimal

            If Wagnis3 = "" Then Return Math.Round(0, 3)
            If VSU3 = 0 Then Return Round(BSTarif * Tariffaktor, 3)

            ' Per-pupil rate implied by the charged contribution, clamped between the discounted
            ' and the list rate. Example: Beitrag3 36.00 on 10 pupils gives 3.600, which is capped
            ' to BSTarif 1.80.
            Bsatz = Round(Beitrag3 / VSU3, 3)

            If Bsatz > BSTarif Then Bsatz = BSTarif
            If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)

            Return Bsatz
        End Get
    End Property


    'Wagnis 4: Betriebe der Umsatzsteuer
    '===================================
    Public ReadOnly Property Wagnis4 As String
        Get
            ' Turnover basis, charged per mille like the payroll basis. There is no office-staff
            ' interplay here.
            If RisikoGrundlage = "Umsatzsumme" Then
                Return WagnisNummer
            End If
            Return ""
        End Get
    End Property

    Public Property VSU4 As Decimal
    Public ReadOnly Property Mindestbeitrag4Tarif As Decimal
        Get
            If (Wagnis4 = "") Or (ProduktAktiv = False) Then
                Return 0D
            Else
                Return MinDeckungTarif
            End If
        End Get
    End Property

    'Mindestbeitrag wurde von Tarifsatz umgestellt
    Public ReadOnly Property Beitrag4Tarif As Decimal
        Get
            Dim Beitrag, Minbeitrag As Decimal

            If (Wagnis4 = "") Or (ProduktAktiv = False) Then Return 0D

            ' Example: turnover 200000 at 0.8 ‰ gives 160.00, which is then raised to
            ' Mindestbeitrag4Tarif if it is lower.
            Beitrag = Round(VSU4 * BSTarif / 1000, 2)
            Minbeitrag = Mindestbeitrag4Tarif

            If (Beitrag < Minbeitrag) And (Minbeitrag <> 0) Then Beitrag = Minbeitrag

            Return Beitrag
        End Get
    End Property
    Public ReadOnly Property BS4Tarif As Decimal
        Get
            'BS hier ist wichtig wegen Verlusterklärung
            If Wagnis4 = "" Then Return Math.Round(0, 3)
            Return BSTarif
        End Get
    End Property
    Public ReadOnly Property Beitrag4 As Decimal
        Get
            Dim Beitrag, Minbeitrag As Decimal

            If (Wagnis4 = "") Or (ProduktAktiv = False) Then Return 0D

            ' Uses BS where the list variant uses BSTarif; the minimum is scaled by Tariffaktor
            ' before the comparison.
            Beitrag = Round(VSU4 * BS / 1000, 2)
            Minbeitrag = Round(Mindestbeitrag4Tarif * Tariffaktor, 2)

            If (Beitrag < Minbeitrag) And (Minbeitrag <> 0) Then Beitrag = Minbeitrag

            Return Beitrag
        End Get
    End Property

    Public ReadOnly Property Mindestbeitrag4 As Decimal
        Get
            ' Like Mindestbeitrag1, this returns the smaller of Beitrag4 and a non-zero tariff
            ' minimum.
            If (Wagnis4 = "") Or (ProduktAktiv = False) Then Return 0D
            'Mindestbeitrag bei Aktiven Tarif eine Eigenschaft, die Logik wird im Form behandelt 
            If (Beitrag4 < Mindestbeitrag4Tarif) And (Mindestbeitrag4Tarif <> 0) Then Return Beitrag4

            Return Mindestbeitrag4Tarif
        End Get
    End Property

    Public ReadOnly Property BS4 As Decimal
        Get
            Dim Bsatz As Decimal
            If Wagnis4 = "" Then Return Math.Round(0, 3)
            If VSU4 = 0 Then Return Round(BSTarif * Tariffaktor, 3)

            ' Per-mille rate implied by Beitrag4, clamped to the range from the discounted to the
            ' list rate. VSU4 = 0 is handled above to avoid dividing by zero.
            Bsatz = Round(Beitrag4 / VSU4 * 1000, 3)

            If Bsatz > BSTarif Then Bsatz = BSTarif
            If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)

            Return Bsatz
        End Get
    End Property

    'Wagnis 5: Büropersonal
    '======================
    Public ReadOnly Property Wagnis5 As String
        Get
            ' With office staff, this risk is the office code, whatever the RisikoGrundlage is, so
            ' it can coexist with Wagnis 1, 3 or 4.
            If Bueropersonal = True Then
                Return HAFT_BÜRO_2
            Else
                ' Without office staff, this picks up every RisikoGrundlage that Wagnis 1, 3 and 4
                ' do not handle.
                If (RisikoGrundlage <> "Lohnsumme") And (RisikoGrundlage <> "Schüler") And (RisikoGrundlage <> "Umsatzsumme") Then
                    Return WagnisNummer
                End If
            End If

            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Label shown for Wagnis 5: a fixed text for office staff, otherwise the risk basis itself.
    ''' </summary>
    Public ReadOnly Property Wagnis5Label As String
        Get
            If Wagnis5 = "" Then
                Return ""
            Else
                If Bueropersonal = True Then
                    Return "LGS für Büro-, Verkaufs- und Lagerpersonal"
                Else
                    Return RisikoGrundlage
                End If
            End If
        End Get
    End Property

    Public Property VSU5 As Decimal
    Public ReadOnly Property Mindestbeitrag5Tarif As Decimal
        Get
            If (Wagnis5 = "") Or (ProduktAktiv = False) Then
                Return 0D

            ElseIf Wagnis5 = HAFT_BÜRO_2 Then
                ' The office minimum is the plain tier value; unlike MinDeckungTarif, branches do
                ' not raise it.
                Return MinBueroTarif
            Else
                Return MinDeckungTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' In the office case this returns only the office part, and returns 0 when the main payroll
    ''' premium has already been raised to the minimum. Beitrag1Tarif + Beitrag5Tarif therefore
    ''' equals the larger of the minimum and main plus office.
    ''' </summary>
    Public ReadOnly Property Beitrag5Tarif As Decimal
        Get
            Dim Bsatz, Beitrag, BeitragB As Decimal

            If (Wagnis5 = "") Or (ProduktAktiv = False) Then Return Math.Round(0, 2)
            ' The payroll premium of Wagnis 1 is recalculated here so this branch reaches the same
            ' decision as Beitrag1Tarif.
            If (Wagnis5 = HAFT_BÜRO_2) Then 'Mindestbeitrag Büro
                'BS 
                Bsatz = BSTarif
                'Prämie
                Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                If Wagnis5 = HAFT_BÜRO_2 Then BeitragB = Round(VSU5 * BSBueroTarif / 1000, 2)
                'Mindestprämie
                If (Beitrag < Mindestbeitrag1Tarif) And (Mindestbeitrag1Tarif <> 0) And (VSU1 <> 0) Then
                    Beitrag = Mindestbeitrag1Tarif
                    Bsatz = Round(Beitrag / VSU1 * 1000, 3)

                    If Bsatz > BSTarif Then Bsatz = BSTarif
                    If Bsatz < BSTarif Then Bsatz = BSTarif
                    Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                    If (Beitrag + BeitragB) < Mindestbeitrag1Tarif Then
                        ' Nothing assigned to a Decimal is 0: the office part is absorbed because
                        ' Beitrag1Tarif already charges the full minimum.
                        Beitrag = Nothing
                    Else
                        ' Main plus office reaches the minimum, so the office part is charged on
                        ' its own, e.g. 10000 × 1.5 / 1000 = 15.00.
                        Beitrag = Round(VSU5 * BSBueroTarif / 1000, 2)
                    End If
                Else
                    ' Also reached when Wagnis 1 is empty, because Mindestbeitrag1Tarif is then 0
                    ' and the minimum test fails.
                    Beitrag = Round(VSU5 * BSBueroTarif / 1000, 2)
                End If

                Return Beitrag
            Else

                Dim BeitragTarif, MinBeitragTarif As Decimal

                ' Other-basis case: VSU5 is multiplied by the rate without dividing by 1000, then
                ' raised to the minimum if needed.
                BeitragTarif = Round(VSU5 * Me.BSTarif, 2)
                MinBeitragTarif = Mindestbeitrag5Tarif

                If (BeitragTarif < MinBeitragTarif) And (MinBeitragTarif <> 0) Then BeitragTarif = MinBeitragTarif

                Return BeitragTarif

            End If

        End Get
    End Property

    ''' <summary>
    ''' List rate shown for Wagnis 5: the office table in the office case, otherwise the
    ''' business-type table.
    ''' </summary>
    Public ReadOnly Property BS5Tarif As Decimal
        Get
            If Wagnis5 = "" Then Return Math.Round(0, 3)

            If Wagnis5 = HAFT_BÜRO_2 Then
                Return BSBueroTarif
            Else
                Return BSTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' Discounted counterpart of Beitrag5Tarif; in the office case it mirrors Beitrag1 step by
    ''' step, so the two values together respect the discounted minimum.
    ''' </summary>
    Public ReadOnly Property Beitrag5 As Decimal
        Get
            Dim Bsatz, Beitrag, BeitragB As Decimal

            If (Wagnis5 = "") Or (ProduktAktiv = False) Then Return Math.Round(0, 2)
            If Wagnis5 = HAFT_BÜRO_2 Then 'Büro Personal
                'BS 
                Bsatz = Round(BSTarif * Tariffaktor, 3)
                'Prämie
                Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                If Wagnis5 = HAFT_BÜRO_2 Then BeitragB = Round(VSU5 * BSBuero / 1000, 2)
                'Mindestprämie
                If (Beitrag < Round(Mindestbeitrag1Tarif * Tariffaktor, 2)) And (Round(Mindestbeitrag1Tarif * Tariffaktor, 2) <> 0) And (VSU1 <> 0) Then
                    Beitrag = Round(Mindestbeitrag1Tarif * Tariffaktor, 2)
                    Bsatz = Round(Beitrag / VSU1 * 1000, 3)

                    If Bsatz > BSTarif Then Bsatz = BSTarif
                    If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)
                    Beitrag = Round(VSU1 * Bsatz / 1000, 2)
                    If (Beitrag + BeitragB) < Round(Mindestbeitrag1Tarif * Tariffaktor, 2) Then
                        ' The office part is folded into the minimum already returned by Beitrag1,
                        ' so it contributes 0 here.
                        Beitrag = Nothing
                    Else
                        Beitrag = Round(VSU5 * BSBuero / 1000, 2)
                    End If
                Else
                    Beitrag = Round(VSU5 * BSBuero / 1000, 2)
                End If

                Return Beitrag
            Else 'kalkuliertes  Sonstiges Personal
                Dim BeitragTarif, MinBeitragTarif As Decimal

                ' Other-basis case: BS per unit without dividing by 1000, against the minimum
                ' scaled by Tariffaktor.
                BeitragTarif = Round(VSU5 * BS, 2)
                MinBeitragTarif = Round(Mindestbeitrag5Tarif * Tariffaktor, 2)

                If (BeitragTarif < MinBeitragTarif) And (MinBeitragTarif <> 0) Then BeitragTarif = MinBeitragTarif

                Return BeitragTarif
            End If
        End Get
    End Property

    ''' <summary>
    ''' Office contribution at the discounted rate regardless of any minimum absorption; it is 0
    ''' unless office staff is selected.
    ''' </summary>
    Public ReadOnly Property BeitragSonstigesPersonal As Decimal
        Get
            If Wagnis5 = HAFT_BÜRO_2 Then
                Return Round(VSU5 * BSBuero / 1000, 2)
            Else
                Return Math.Round(0, 2)
            End If
        End Get
    End Property
    Public ReadOnly Property Mindestbeitrag5 As Decimal
        Get
            If (Wagnis5 = "") Or (ProduktAktiv = False) Then Return Math.Round(0, 2)
            ' For office staff the office minimum is returned as is, without comparing it to
            ' Beitrag5.
            If Wagnis5 = HAFT_BÜRO_2 Then Return MinBuero

            'Mindestbeitrag bei Aktiven Tarif eine Eigenschaft, die Logik wird im Form berücksichtigt 
            If (Beitrag5 < Mindestbeitrag5Tarif) And (Mindestbeitrag5Tarif <> 0) Then Return Beitrag5

            Return Mindestbeitrag5Tarif
        End Get
    End Property


    ''' <summary>
    ''' True only when Wagnis 5 comes from another risk basis, not from office staff.
    ''' </summary>
    Public ReadOnly Property HatMindestbeitrag5 As Boolean
        Get
            If Wagnis5 = "" Then Return False
            If Wagnis5 = HAFT_BÜRO_2 Then Return False
            Return True 'Default
        End Get
    End Property

    'Details für Vergleichstext
    Public ReadOnly Property BS5 As Decimal
        Get
            Dim Bsatz As Decimal
            If Wagnis5 = "" Then Return Math.Round(0, 3)
            ' Office staff shows the discounted office rate rounded to cents, with no minimum
            ' adjustment.
            If Wagnis5 = HAFT_BÜRO_2 Then Return BSBuero

            If VSU5 = 0 Then Return Round(BSTarif * Tariffaktor, 3)

            ' Per-unit rate implied by Beitrag5, clamped between the discounted and the list rate
            ' like BS3.
            Bsatz = Round(Beitrag5 / VSU5, 3)

            If Bsatz > BSTarif Then Bsatz = BSTarif
            If Bsatz < Round(BSTarif * Tariffaktor, 3) Then Bsatz = Round(BSTarif * Tariffaktor, 3)

            Return Bsatz
        End Get
    End Property

    'Private Haftpflichtversicherung
    '===============================

    Public Property PHV As Boolean
    ''' <summary>
    ''' Multiplier for the private liability rate; the contribution is VSUPHV × rate with no
    ''' per-mille division.
    ''' </summary>
    Public Property VSUPHV As Decimal

    Public ReadOnly Property WagnisPHV As String
        Get
            ' Both the flag and a chosen tier are required; the same pattern guards every add-on
            ' below.
            If PHV = True And Deckungssumme <> -1 Then
                Return "900100"
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property BSPHVTarif As Decimal
        Get
            If PHV = True And Deckungssumme <> -1 Then
                Return BS_PHV(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    ''' <summary>
    ''' Example: tier rate 80.00 with a Nachlass of 0.25 gives 60.00, and VSUPHV 1 then gives a
    ''' BeitragPHV of 60.00.
    ''' </summary>
    Public ReadOnly Property BSPHV As Decimal
        Get
            Return Round(BSPHVTarif * TariffaktorPrivateRisiken, 2)
        End Get
    End Property

    ''' <summary>
    ''' The add-ons have no minimum contribution; the list contribution is simply quantity × tier
    ''' rate.
    ''' </summary>
    Public ReadOnly Property BeitragPHVTarif As Decimal
        Get
            Return Round(VSUPHV * BSPHVTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragPHV As Decimal
        Get
            Return Round(VSUPHV * BSPHV, 2)
        End Get
    End Property

    'Hundehaftpflicht
    '================

    Public Property HundeHV As Boolean
    Public Property VSUHundeHV As Decimal

    Public ReadOnly Property WagnisHundeHV As String
        Get
            If HundeHV = True And Deckungssumme <> -1 Then
                Return "300100"
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property BSHundeHVTarif As Decimal
        Get
            If HundeHV = True And Deckungssumme <> -1 Then
                Return BS_HUNDE_HV(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    ''' <summary>
    ''' Dog and horse liability use the private-risk factor, not Tariffaktor.
    ''' </summary>
    Public ReadOnly Property BSHundeHV As Decimal
        Get
            Return Round(BSHundeHVTarif * TariffaktorPrivateRisiken, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragHundeHVTarif As Decimal
        Get
            Return Round(VSUHundeHV * BSHundeHVTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragHundeHV As Decimal
        Get
            Return Round(VSUHundeHV * BSHundeHV, 2)
        End Get
    End Property

    'Pferdehaftpflicht
    '=================
    Public Property PferdeHV As Boolean
    Public Property VSUPferdeHV As Decimal

    Public ReadOnly Property WagnisPferdeHV As String
        Get
            If PferdeHV = True And Deckungssumme <> -1 Then
                Return "301000"
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property BSPferdeHVTarif As Decimal
        Get
            If PferdeHV = True And Deckungssumme <> -1 Then
                Return BS_PFERDE_HV(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    Public ReadOnly Property BSPferdeHV As Decimal
        Get
            Return Round(BSPferdeHVTarif * TariffaktorPrivateRisiken, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragPferdeHVTarif As Decimal
        Get
            Return Round(VSUPferdeHV * BSPferdeHVTarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragPferdeHV As Decimal
        Get
            Return Round(VSUPferdeHV * BSPferdeHV, 2)
        End Get
    End Property

    'Kfz
    '===
    Public Property Kfz1 As Boolean
    ''' <summary>
    ''' Number of vehicles; each vehicle class is charged quantity × tier rate.
    ''' </summary>
    Public Property AnzKfz1 As Decimal

    Public ReadOnly Property WagnisKfz1 As String
        Get
            If Kfz1 = True And Deckungssumme <> -1 Then
                Return "630802"
            End If
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Index 4 of the Kfz tables is never assigned in the constructor, so the fifth tier yields 0.
    ''' </summary>
    Public ReadOnly Property BSKfz1Tarif As Decimal
        Get
            If Kfz1 = True And Deckungssumme <> -1 Then
                Return BS_KFZ1(Deckungssumme)
            End If
            Return 0D
        End Get
    End Property

    ''' <summary>
    ''' Unlike the private add-ons, vehicles are scaled by the general Tariffaktor. Example: 160.78
    ''' × 0.9 = 144.70.
    ''' </summary>
    Public ReadOnly Property BSKfz1 As Decimal
        Get
            Return Round(BSKfz1Tarif * Tariffaktor, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz1Tarif As Decimal
        Get
            Return Round(AnzKfz1 * BSKfz1Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz1 As Decimal
        Get
            Return Round(AnzKfz1 * BSKfz1, 2)
        End Get
    End Property

    Public Property Kfz2 As Boolean
    Public Property AnzKfz2 As Decimal

    Public ReadOnly Property WagnisKfz2 As String
        Get
            If Kfz2 = True And Deckungssumme <> -1 Then
                Return "630803"
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property BSKfz2Tarif As Decimal
        Get
            If Kfz2 = True And Deckungssumme <> -1 Then
                Return BS_KFZ2(Deckungssumme)
            End If
            Return 0.0#
        End Get
    End Property

    Public ReadOnly Property BSKfz2 As Decimal
        Get
            Return Round(BSKfz2Tarif * Tariffaktor, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz2Tarif As Decimal
        Get
            Return Round(AnzKfz2 * BSKfz2Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz2 As Decimal
        Get
            Return Round(AnzKfz2 * BSKfz2, 2)
        End Get
    End Property

    Public Property Kfz3 As Boolean
    Public Property AnzKfz3 As Decimal

    Public ReadOnly Property WagnisKfz3 As String
        Get
            If Kfz3 = True And Deckungssumme <> -1 Then
                Return "630900"
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property BSKfz3Tarif As Decimal
        Get
            If Kfz3 = True And Deckungssumme <> -1 Then
                Return BS_KFZ3(Deckungssumme)
            End If
            Return 0.0#
        End Get
    End Property

    Public ReadOnly Property BSKfz3 As Decimal
        Get
            Return Round(BSKfz3Tarif * Tariffaktor, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz3Tarif As Decimal
        Get
            Return Round(AnzKfz3 * BSKfz3Tarif, 2)
        End Get
    End Property

    Public ReadOnly Property BeitragKfz3 As Decimal
        Get
            Return Round(AnzKfz3 * BSKfz3, 2)
        End Get
    End Property

    ''' <summary>
    ''' Only when this is True does AnzFilialen raise the business-type minimums through
    ''' FaktorMBFilialen.
    ''' </summary>
    Public Property FilialenVorhanden As Boolean

    Public Property AnzFilialen As Decimal

#End Region

#Region "Prämie"
    ''' <summary>
    ''' At most one of Beitrag1, 3 and 4 is non-zero. Beitrag5 is non-zero either on its own for
    ''' another basis, or as the office addition next to one of them.
    ''' </summary>
    Public Overrides ReadOnly Property Grundbeitrag As Decimal
        Get
            Return Beitrag1 + Beitrag3 + Beitrag4 + Beitrag5
        End Get
    End Property
    Public Overrides ReadOnly Property GrundbeitragTarif As Decimal
        Get
            Return Beitrag1Tarif + Beitrag3Tarif + Beitrag4Tarif + Beitrag5Tarif
        End Get
    End Property

    ''' <summary>
    ''' Adds the discounted private and vehicle add-ons to the basic premium; these add-ons have no
    ''' minimum contribution.
    ''' </summary>
    Public Overrides ReadOnly Property Gesamtbeitrag As Decimal
        Get
            Return Grundbeitrag + BeitragPHV + BeitragHundeHV + BeitragPferdeHV + BeitragKfz1 + BeitragKfz2 + BeitragKfz3
        End Get
    End Property

    ''' <summary>
    ''' The same sum at list rates, built from the ...Tarif variants throughout.
    ''' </summary>
    Public Overrides ReadOnly Property GesamtbeitragTarif As Decimal
        Get
            Return GrundbeitragTarif + BeitragPHVTarif + BeitragHundeHVTarif + BeitragPferdeHVTarif + BeitragKfz1Tarif + BeitragKfz2Tarif + BeitragKfz3Tarif
        End Get
    End Property

#End Region

#Region "Zusatzinformationen - werden von GUI "
    ''' <summary>
    ''' True when a dog or horse add-on is selected and actually yields a non-zero contribution; a
    ''' selected add-on with VSU 0 does not count.
    ''' </summary>
    Public ReadOnly Property Tierhaftpflicht As Boolean
        Get
            Return (HundeHV And BeitragHundeHV <> 0) Or (PferdeHV And BeitragPferdeHV <> 0)
        End Get
    End Property

    ''' <summary>
    ''' Combines private liability with animal liability, using the same non-zero contribution test.
    ''' </summary>
    Public ReadOnly Property PrivathaftpflichtKalkuliert As Boolean
        Get
            Return (PHV And BeitragPHV <> 0) Or Tierhaftpflicht
        End Get
    End Property
#End Region

End Class
