' Works out liability premiums from XML rate tables. LadeBeitragssaetze reads every row for the
' chosen Betriebsart and accepts the row whose quantity band contains the entered amount. From
' that row it fills WNR, Tarif, Ziffer, the flag properties and the rate arrays, which are indexed
' by Grundversicherungssumme. Setting Betriebsart, or moving Risikosumme1 or Risikosumme2 out of
' the loaded band, triggers that reload, so the figures mean something only once Betriebsart is
' set. The *Tarif properties give list rates and minimums; the properties without that suffix add
' manual overrides and the combined reduction through CalcBeitragssatzAbgesenkt and
' CalcMindestbeitragAbgesenkt. BeitragRisiko1 and BeitragRisiko2 turn rates into amounts for
' Grundbeitrag and Gesamtbeitrag, and the term and eligibility rules are read from Tarif, Ziffer
' and WNR.
Imports System.Xml
Imports System.Xml.XPath

''' <summary>
''' Holds the inputs of one liability quote. None of the premium getters caches its result: each one
''' recomputes from the current tables, quantities and switches every time it is read.
''' </summary>
Public Class clsHaft
    Inherits clsVersicherung
    '******************************************************************************
    '* clsHaft
    '******************************************************************************
    '* Funktionsumfang:
    '*                      als Parent-Klasse für alle untergeordneten Haftpflicht-
    '*                      klassen...
    '******************************************************************************

#Region "Declarations"

    ''' <summary>
    ''' One rate row for a coverage level. It holds a rate and a minimum premium, plus a flag that
    ''' LadeBeitragssaetze sets when either value is non-zero. The main tariff getters return 0 when
    ''' the flag of the selected level is False.
    ''' </summary>
    Public Structure HaftBeitragMin
        Public Beitragssatz As Decimal              'SatzRisiko1
        Public Mindestbeitrag As Decimal            'MindestbeitragRisiko1
        Public IstTarifierbar As Boolean
    End Structure

    ''' <summary>
    ''' Rate tables indexed by the integer value of VERSICHERSUMFANG. HaftBeitragssatz holds the
    ''' main risk. Risiko270200 and Risiko270300 hold add-on rates for the slices of Risikosumme1
    ''' between 30 and 100 and above 100. BueroBeitragssatz holds the second-risk rates.
    ''' LadeBeitragssaetze writes indexes 0 to 3 only, and only the Beitragssatz field of the add-on
    ''' and second-risk rows.
    ''' </summary>
    Public HaftBeitragssatz(4) As HaftBeitragMin
    Private Risiko270200(4) As HaftBeitragMin
    Private Risiko270300(4) As HaftBeitragMin
    Private BueroBeitragssatz(4) As HaftBeitragMin

    ''' <summary>
    ''' Fixed tariff parameters. Season businesses pay 0.6 times the rate. Extended product
    ''' liability multiplies by 1.25 for I-1, I-2 and I-4 and by 1.5 for I-3, and raises the risk-1
    ''' minimum to at least 500.
    ''' </summary>
    Private Const NL_SAISONBETRIEB As Double = 0.4
    Private Const MB_ERW_PRODHAFT As Integer = 500
    Private Const ZU_ERW_PRODHAFT_I1I2I4 As Double = 0.25
    Private Const ZU_ERW_PRODHAFT_I3 As Double = 0.5

    ''' <summary>
    ''' Extra reduction added to both agricultural exclusion discounts; the NL_ERHOEHUNG property
    ''' below decides whether it applies.
    ''' </summary>
    Private Const NL_ERHOEHUNG_STD As Decimal = 0.05D

    ''' <summary>
    ''' Floors for the lowered risk-1 minimum under Tarif I-8. The higher floor applies when
    ''' Betriebsart mentions product liability, the lower one otherwise.
    ''' </summary>
    Private Const MB_TARIF_I8_MIT_PRODH As Decimal = 827D
    Private Const MB_TARIF_I8_OHNE_PRODH As Decimal = 496D

    ''' <summary>
    ''' Returns 0 under PLUS cover and 0.05 otherwise. The field-damage exclusion therefore works
    ''' with 0.10 + 0.05 = 0.15 under standard cover and with 0.10 under PLUS cover.
    ''' </summary>
    Private ReadOnly Property NL_ERHOEHUNG As Decimal
        Get
            If IstPlusDeckung Then
                Return 0
            Else
                Return NL_ERHOEHUNG_STD
            End If
        End Get
    End Property

    ''' <summary>
    ''' Raw risk number as loaded from the accepted row; the WNR getter may report a successor
    ''' number derived from it.
    ''' </summary>
    Private m_sWNR As String = ""

    ''' <summary>
    ''' Coverage level whose value indexes the rate arrays. KEINE_AUFWAHL (-1) makes every rate and
    ''' minimum getter ending in Tarif return 0 before it touches an array.
    ''' </summary>
    Public Enum VERSICHERSUMFANG
        KEINE_AUFWAHL = -1
        HAFT_PERS1SACH2 = 0
        HAFT_PAUSCH2 = 1
        HAFT_PAUSCH3 = 2
        HAFT_PAUSCH5 = 3
        HAFT_INDIVIDUELL = 4
    End Enum

#End Region

#Region "Properties und Methoden"

#Region "Risikomerkmale"

    Public Shared ReadOnly Property Produkt() As String
        Get
            Return "Firmenkundenhaftpflichtversicherung"
        End Get
    End Property

    Public Shared ReadOnly Property ProduktKurz() As String
        Get
            Return "Haft"
        End Get
    End Property


    ''' <summary>
    ''' Two risk numbers switch to a successor when the raw second quantity exceeds 110. With m_sWNR
    ''' 943700 and a raw Risikosumme2 of 120, the getter returns 943800. It reads the uncapped
    ''' field, because the Risikosumme2 getter never goes above 110 for motorboats. Every WNR
    ''' comparison elsewhere in the class sees this derived value.
    ''' </summary>
    Public Property WNR() As String
        Get
            If m_sWNR = "943700" And m_yRisikosumme2 > 110 Then
                Return "943800"

            ElseIf m_sWNR = "969800" And m_yRisikosumme2 > 110 Then
                Return "969900"

            Else
                Return m_sWNR

            End If

        End Get
        Set(ByVal value As String)
            m_sWNR = value
        End Set
    End Property

    ''' <summary>
    ''' Descriptors copied from the accepted XML row and cleared by ResetRisiko. Tarif, Ziffer and
    ''' WNR drive almost every rule property in the class.
    ''' </summary>
    Public Property Tarifbezeichnung As String = ""
    Public Property Ziffer As String = ""
    Public Property HaftTitel As String = ""
    Public Property WagnisInfo As String = ""
    Public Property Tarif As String = ""
    Public Property Mengeneinheit As String = ""
    Public Property Mengeneinheit2 As String = ""
    Public Property DimensionRisiko As String = ""         'DimensionMenge1
    Public Property DimensionBS As String = ""
    Private m_sProduktbeschreibung As String = ""
    ''' <summary>
    ''' While ErweiterteProdukthaftpflicht is set, the getter returns a fixed code in place of the
    ''' stored text. The stored value is kept and comes back as soon as the flag is cleared.
    ''' </summary>
    Public Property Produktbeschreibung As String
        Get
            If ErweiterteProdukthaftpflicht Then Return "AH7106"
            Return m_sProduktbeschreibung
        End Get
        Set(value As String)
            m_sProduktbeschreibung = value
        End Set
    End Property

    ''' <summary>
    ''' Multipliers on quantity times rate for risk 1 and risk 2. They are loaded from the row and
    ''' reset to 1. FaktorRisiko is also a divisor in the mixed-rate calculation, where a 0 leaves
    ''' the mixed rate at 0.
    ''' </summary>
    Public Property FaktorRisiko As Decimal
    Public Property DimensionRisiko2 As String = ""
    Public Property DimensionBS2 As String = ""
    Public Property FaktorRisiko2 As Decimal
    Public Property Beherbergungsbetrieb As Boolean
    Public Property Restaurationsbetrieb As Boolean
    Public Property GewerblichesRisiko As Boolean
    Public Property PrivatesRisiko As Boolean

    ''' <summary>
    ''' Set True only when LadeBeitragssaetze accepts a row. While False, all rate and minimum
    ''' getters ending in Tarif and both premium getters return 0.
    ''' </summary>
    Public Property TarifGueltig As Boolean = False
    ''' <summary>
    ''' Band bounds of the accepted row. When Staffel is True, the Risikosumme setters reload the
    ''' tables as soon as the new quantity leaves StaffelVon to StaffelBis, bounds included.
    ''' </summary>
    Private Property Staffel As Boolean = False
    Private Property StaffelVon As Decimal
    Private Property StaffelBis As Decimal
    ''' <summary>
    ''' DarfFilialen and KannErwProdHaft are derived during the reload from Tarif, Ziffer and WNR.
    ''' HatFilialen and AnzahlFilialen raise the tariff risk-1 minimum by half of it for each
    ''' branch.
    ''' </summary>
    Public Property DarfFilialen As Boolean
    Public Property HatFilialen As Boolean
    Public Property AnzahlFilialen As Short
    Public Property KannErwProdHaft As Boolean

    ''' <summary>
    ''' Returns all row-derived fields to neutral values: strings empty, factors 1, flags False
    ''' except DarfFilialen, which becomes True. It does not touch the rate arrays, the quantities,
    ''' the coverage level or the WNR flag properties, so their previous values remain until an
    ''' accepted row overwrites them.
    ''' </summary>
    Public Sub ResetRisiko()
        WNR = ""
        Tarifbezeichnung = ""
        Ziffer = ""
        HaftTitel = ""
        WagnisInfo = ""
        Tarif = ""
        Mengeneinheit = ""
        Mengeneinheit2 = ""
        DimensionRisiko = ""
        DimensionBS = ""
        Produktbeschreibung = ""
        FaktorRisiko = 1
        DimensionRisiko2 = ""
        DimensionBS2 = ""
        FaktorRisiko2 = 1
        Beherbergungsbetrieb = False
        Restaurationsbetrieb = False
        GewerblichesRisiko = False
        PrivatesRisiko = False
        TarifGueltig = False
        Staffel = False
        StaffelVon = 0
        StaffelBis = 0
        DarfFilialen = True
        HatFilialen = False
        AnzahlFilialen = 0
        KannErwProdHaft = False

        ' Manual risk rates are cleared too, so every reload, including one caused by a band
        ' change, discards them. The manual minimums are left as they are.
        ManuellerBeitragssatzRisiko1 = 0
        ManuellerBeitragssatzRisiko2 = 0
    End Sub

    Public Property ManuelleBeitragssätze As Boolean

    Private m_Risikozuschlagsatz As Decimal
    ''' <summary>
    ''' Surcharge as a fraction, for example 0.2 for 20 %. A negative value raises through Err.Raise
    ''' and the stored value stays unchanged. It enters BeitragsabsenkungSatz as the factor 1 +
    ''' surcharge.
    ''' </summary>
    Public Property RisikozuschlagSatz() As Decimal
        Get
            Return m_Risikozuschlagsatz
        End Get
        Set(ByVal value As Decimal)
            If value < 0 Then
                Err.Raise(vbObjectError, , MSG_NICHT_NEGATIV)
            Else
                m_Risikozuschlagsatz = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Special discount fraction, stored in the field of the base class. Values above 1 raise and
    ''' are not stored. Negative values are accepted and act as a surcharge through
    ''' BeitragsabsenkungSatz.
    ''' </summary>
    Public Property SondernachlassSatz() As Decimal
        Get
            Return m_SondernachlassSatz
        End Get
        Set(ByVal value As Decimal)
            If value > 1 Then
                Err.Raise(vbObjectError, , MSG_PLUSMINUS1)
            Else
                m_SondernachlassSatz = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Set during the reload from the row's Selbstbehalte attribute being "X".
    ''' </summary>
    Private m_bSelbstbehaltMoeglich As Boolean
    Public Property SelbstbehaltMoeglich As Boolean
        Get
            Return m_bSelbstbehaltMoeglich
        End Get
        Set(value As Boolean)
            m_bSelbstbehaltMoeglich = value
        End Set
    End Property

    ''' <summary>
    ''' Set from the row's Saisonbetrieb attribute being "X". The 40 % cut itself is applied through
    ''' the separate IstSaisonbetrieb flag.
    ''' </summary>
    Private m_bSaisonbetriebMoeglich As Boolean
    Public Property SaisonbetriebMoeglich As Boolean
        Get
            Return m_bSaisonbetriebMoeglich
        End Get
        Set(value As Boolean)
            m_bSaisonbetriebMoeglich = value
        End Set
    End Property

    ''' <summary>
    ''' Single-premium cases are Tarif XII with Ziffer starting with "2", Tarif VIII with Ziffer
    ''' 1.1, and Tarif XIV with WNR 860300. VB And does not short-circuit, so Substring runs
    ''' whatever Tarif holds. An empty Ziffer therefore throws on the first test, and the Catch
    ''' returns False.
    ''' </summary>
    Public ReadOnly Property Einmalbeitrag() As Boolean
        Get
            Try
                If Tarif = "XII" And Ziffer.Substring(0, 1) = "2" Then
                    Return True

                ElseIf Tarif = "VIII" And Ziffer = "1.1" Then
                    Return True

                ElseIf Tarif = "XIV" And WNR = "860300" Then
                    Return True

                Else
                    Return False

                End If

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Only WNR 860200 under Tarif XIV is restricted to annual payment.
    ''' </summary>
    Public ReadOnly Property ZahlweiseNurJährlich() As Boolean
        Get
            Try
                If Tarif = "XIV" And WNR = "860200" Then
                    Return True

                Else
                    Return False

                End If

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Every Tarif XIV row counts as hunting, whatever its WNR.
    ''' </summary>
    Public ReadOnly Property IstJagd() As Boolean
        Get
            Try
                If Tarif = "XIV" Then
                    Return True

                Else
                    Return False

                End If

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property


    'Konstante für Allgemeine Angaben - ist natürlich nur für tempRecord.
    Public ReadOnly Property HatAllgemeineAngaben() As Boolean
        Get
            ' Tariffs VIII, XIII and XIV skip the general questions. Every other tariff answers
            ' True, and so does the Catch.
            Try
                If Tarif = "VIII" Or Tarif = "XIII" Or Tarif = "XIV" Then
                    Return False
                Else
                    Return True
                End If
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property
#End Region

#Region "Risikoabfrage"

    ''' <summary>
    ''' Only Tarif VIII asks for a risk address.
    ''' </summary>
    Public ReadOnly Property HatRisikoanschrift() As Boolean
        Get
            Try
                If Tarif = "VIII" Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception

            End Try
        End Get
    End Property


    Public ReadOnly Property HatAusschlandsschäden() As Boolean
        Get
            Try
                If Tarif = "XII" And Ziffer.Substring(0, 1) = "2" Then
                    Return False
                Else
                    Return False
                End If
            Catch ex As Exception

            End Try
        End Get
    End Property

#End Region

#End Region

#Region "Hilfsvariablen"
    ''' <summary>
    ''' True when the accepted row flags any of the five listed risk numbers. These flags change
    ''' only when a reload accepts a row.
    ''' </summary>
    Public ReadOnly Property HatUmweltfragen As Boolean
        Get
            Return WNR021000_031000 Or WNR873200_2000 Or WNR873200_3000 Or WNR873300 Or WNR877000
        End Get
    End Property

    ''' <summary>
    ''' Case-insensitive substring test. InStr returns 0 when "MIT PRODH" is absent, so an empty
    ''' Betriebsart gives False.
    ''' </summary>
    Public ReadOnly Property MitProdHaft As Boolean
        Get
            Return (InStr(Betriebsart.ToUpper, "MIT PRODH") <> 0)
        End Get
    End Property

    ''' <summary>
    ''' Tarif II marks agriculture. It gates the flat inclusion amount and both exclusion discounts.
    ''' </summary>
    Public ReadOnly Property IstLandwirtschaft As Boolean
        Get
            Return (Tarif = "II")
        End Get
    End Property

    ''' <summary>
    ''' Detected the same way from "PLUS-DECKUNG". It removes the extra 5 % from NL_ERHOEHUNG and
    ''' selects the higher flat inclusion amount.
    ''' </summary>
    Public ReadOnly Property IstPlusDeckung As Boolean
        Get
            Return (InStr(Betriebsart.ToUpper, "PLUS-DECKUNG") <> 0)
        End Get
    End Property

    ''' <summary>
    ''' The four boat properties compare Betriebsart exactly. Motorboats cap Risikosumme2 at 110 and
    ''' price the excess separately, and all four boat types match their band on Risikosumme2 rather
    ''' than Risikosumme1.
    ''' </summary>
    Public ReadOnly Property IstMotorbootVerleih As Boolean
        Get
            Return (Betriebsart = "Bootsverleih Motorboote")
        End Get
    End Property

    Public ReadOnly Property IstSegelbootVerleih As Boolean
        Get
            Return (Betriebsart = "Bootsverleih Segelboote")
        End Get
    End Property

    Public ReadOnly Property IstMotorbootPrivat As Boolean
        Get
            Return (Betriebsart = "privat genutzte Wasserfahrzeuge: Motorboote")
        End Get
    End Property

    Public ReadOnly Property IstSegelbootPrivat As Boolean
        Get
            Return (Betriebsart = "privat genutzte Wasserfahrzeuge: Segelboote")
        End Get
    End Property

    ''' <summary>
    ''' Subcontractors are refused for the listed tariffs and for Tarif I-7 when Ziffer starts with
    ''' 1 or 2. Or does not short-circuit, so both Substring calls run for every tariff; an empty
    ''' Ziffer throws and the Catch returns False.
    ''' </summary>
    Public ReadOnly Property DarfSubunternehmer As Boolean
        Get
            Try
                If Tarif = "II" Or _
                   Tarif = "IV" Or _
                   Tarif = "V" Or _
                   Tarif = "VII" Or _
                   Tarif = "VIII" Or _
                   Tarif = "XII" Or _
                   Tarif = "XIII" Or _
                   Tarif = "XIV" Or _
                   (Tarif = "I-7" And (Ziffer.Substring(0, 1) = "1" Or Ziffer.Substring(0, 1) = "2")) Then
                    Return False

                Else
                    Return True

                End If
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A one-year term is refused for exactly the cases where IstLaufzeitIndividuell is True, since
    ''' CalcLaufzeitende computes those end dates itself.
    ''' </summary>
    Public ReadOnly Property DarfLaufzeit1Jahr() As Boolean
        Get
            If Tarif = "VIII" And Ziffer = "1.1" Then
                Return False

            ElseIf WNR = "465801" Then
                Return False

            ElseIf WNR = "860300" Then
                Return False

            ElseIf UnterjaehrigeVeranstaltung Then
                Return False

            Else
                Return True

            End If

        End Get
    End Property

    ''' <summary>
    ''' Same exclusions as DarfLaufzeit1Jahr, plus every case in which Laufzeitbegrenzung2Jahre
    ''' limits the term.
    ''' </summary>
    Public ReadOnly Property DarfLaufzeit3Jahre() As Boolean
        Get
            If Tarif = "VIII" And Ziffer = "1.1" Then
                Return False

            ElseIf WNR = "465801" Then
                Return False

            ElseIf WNR = "860300" Then
                Return False

            ElseIf UnterjaehrigeVeranstaltung Then
                Return False

            ElseIf Laufzeitbegrenzung2Jahre Then
                Return False

            Else
                Return True

            End If

        End Get
    End Property

    ''' <summary>
    ''' Returns False only for WNR 860200; every other risk allows an individual term.
    ''' </summary>
    Public ReadOnly Property DarfLaufzeitIndividuell() As Boolean
        Get
            If WNR = "860200" Then
                Return False

            ElseIf Laufzeitbegrenzung2Jahre Then
                Return True

            Else
                Return True

            End If

        End Get
    End Property

    ''' <summary>
    ''' The risks whose end date CalcLaufzeitende derives from the begin date alone: Tarif VIII with
    ''' Ziffer 1.1, WNR 465801, WNR 860300, and events shorter than a year.
    ''' </summary>
    Public ReadOnly Property IstLaufzeitIndividuell() As Boolean
        Get
            If Tarif = "VIII" And Ziffer = "1.1" Then
                Return True

            ElseIf WNR = "465801" Then
                Return True

            ElseIf WNR = "860300" Then
                Return True

            ElseIf UnterjaehrigeVeranstaltung Then
                Return True

            Else
                Return False

            End If

        End Get
    End Property

    ''' <summary>
    ''' Events shorter than a year are Tarif XII with Ziffer starting with "2". An empty Ziffer
    ''' throws in Substring, and the Catch turns that into False.
    ''' </summary>
    Public ReadOnly Property UnterjaehrigeVeranstaltung() As Boolean
        Get
            Try
                If Tarif = "XII" And Ziffer.Substring(0, 1) = "2" Then
                    Return True

                Else
                    Return False

                End If

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property

    ''' <summary>
    ''' The term is limited to two years with extended product liability, with agricultural PLUS
    ''' cover, and for Tarif I-8 when Betriebsart mentions product liability.
    ''' </summary>
    Public ReadOnly Property Laufzeitbegrenzung2Jahre() As Boolean
        Get
            Try
                If ErweiterteProdukthaftpflicht Or (IstLandwirtschaft And IstPlusDeckung) Or (Tarif = "I-8" And MitProdHaft) Then
                    Return True

                Else
                    Return False

                End If

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Exactly two years applies to IstBauherren and to WNR 465801. This matches the two branches
    ''' of CalcLaufzeitende that use AddYears(2).
    ''' </summary>
    Public ReadOnly Property LaufzeitbegrenzungExakt2Jahre() As Boolean
        Get
            Try
                If IstBauherren Or WNR = "465801" Then Return True

                Return False

            Catch ex As Exception
                Return False

            End Try

        End Get
    End Property

    ''' <summary>
    ''' InStr finds "I-" anywhere in Tarif, so the I-n tariffs qualify; "VIII" has no hyphen and
    ''' does not match. IV is added explicitly, and an empty Tarif gives False.
    ''' </summary>
    Public ReadOnly Property GDVUmrechnungMoeglich() As Boolean
        Get
            Return (InStr(Tarif, "I-") <> 0) Or (Tarif = "IV")
        End Get
    End Property

    ''' <summary>
    ''' Agricultural PLUS cover is tested first, so it never gets an automatic term even if a later
    ''' test would also match. The other cases are the fixed-end risks plus 860200.
    ''' </summary>
    Public ReadOnly Property AutomatischeLaufzeitberechnung() As Boolean
        Get
            If IstLandwirtschaft And IstPlusDeckung Then
                Return False

            ElseIf Tarif = "VIII" And Ziffer = "1.1" Then
                Return True

            ElseIf WNR = "465801" Then
                Return True

            ElseIf WNR = "860300" Then
                Return True

            ElseIf WNR = "860200" Then
                Return True

            ElseIf UnterjaehrigeVeranstaltung Then
                Return True

            Else
                Return False

            End If

        End Get
    End Property

    ''' <summary>
    ''' The same Tarif VIII, Ziffer 1.1 test that several term properties also write out inline.
    ''' </summary>
    Public ReadOnly Property IstBauherren As Boolean
        Get
            Return (Tarif = "VIII") And (Ziffer = "1.1")
        End Get
    End Property


    ''' <summary>
    ''' Returns the end date from the begin date; iLaufzeit matters only for WNR 860200. The branch
    ''' order matches the term properties, so a risk that meets an earlier test never reaches a
    ''' later one.
    ''' </summary>
    Public Function CalcLaufzeitende( _
        ByVal dBegin As Date, _
        ByVal iLaufzeit As Short) As Date

        'Automatik-Berechnung des Laufzeitendes, z.B. für nicht vergleichende Angebote
        'iLaufzeit: 0=Zweijahres-Ende, 1=Dreijahres-Ende, wenn individuelle Laufzeit möglich ist

        If Tarif = "VIII" And Ziffer = "1.1" Then
            'Baureinigung (einmalig)
            Return dBegin.AddYears(2)

        ElseIf WNR = "465801" Then
            'Motorfluggeräte (einmalig)
            Return dBegin.AddYears(2)

        ElseIf WNR = "860300" Then
            'jagd 14 Tage, unabhängig von vorgegebener Laufzeit
            Return dBegin.AddDays(14)

        ElseIf WNR = "860200" Then
            'jagd individuell möglich, aber vorerst besser 3 Jahre laufen lassen

            If iLaufzeit = 0 Then
                ' For WNR 860200 the term ends on the cutoff DateSerial(year, 4, 1). A begin
                ' before the cutoff of its own year ends at the cutoff one year later when
                ' iLaufzeit is 0, and three years later otherwise. A begin on or after the cutoff
                ' ends two years later, or four. So a begin in month 3 with iLaufzeit 0 ends at
                ' the next cutoff, and a begin in month 5 ends at the cutoff two years on.
                If dBegin < DateSerial(Year(dBegin), 4, 1) Then
                    Return DateSerial(Year(dBegin) + 1, 4, 1)
                Else
                    Return DateSerial(Year(dBegin) + 2, 4, 1)
                End If

            Else
                If dBegin < DateSerial(Year(dBegin), 4, 1) Then
                    Return DateSerial(Year(dBegin) + 3, 4, 1)
                Else
                    Return DateSerial(Year(dBegin) + 4, 4, 1)
                End If

            End If

        ElseIf UnterjaehrigeVeranstaltung Then
            'Unterjährige Veranstaltungen
            Return dBegin.AddDays(7)

        Else
            'Nicht vorgegeben, also 1 Jahr
            Return dBegin.AddYears(1)

        End If

    End Function

    ''' <summary>
    ''' Only WNR 860200 has a fixed term; its end comes from the cutoff rule in CalcLaufzeitende.
    ''' </summary>
    Public ReadOnly Property HatLaufzeitvorgabe() As Boolean
        Get
            If WNR = "860200" Then Return True

            'Alle anderen Haft.-Produkte haben KEINE starre Laufzeit
            Return False

        End Get
    End Property

    ''' <summary>
    ''' The USV add-on is refused for tariffs XIII and XIV, for private Tarif VIII rows and for WNR
    ''' 180700 and 465801. PrivatesRisiko comes from the row's PrivatGewerblich attribute.
    ''' </summary>
    Public ReadOnly Property DarfUSV() As Boolean
        Get
            If Tarif = "XIV" Or _
               Tarif = "XIII" Then
                Return False

            ElseIf Tarif = "VIII" And PrivatesRisiko Then
                Return False

            ElseIf WNR = "180700" _
            Or WNR = "465801" Then
                Return False

            Else
                Return True

            End If
        End Get
    End Property

    ''' <summary>
    ''' True for the three listed risk numbers and for private Tarif XIII rows. Because WNR is the
    ''' derived value, a successor number does not qualify.
    ''' </summary>
    Public ReadOnly Property HatZahlungsbonus() As Boolean
        Get
            'Abfrage auf WNR 801700, 801800 & 802300..
            'Bei D&O und EHV ist sogar ein WNR-Wechsel beim vergleichenden Angebot möglich,
            'wenn man den Zahlungsbonus unbedingt erhalten will.

            If WNR = "801700" _
            Or WNR = "801800" _
            Or WNR = "802300" _
            Or (Tarif = "XIII" And PrivatesRisiko) Then

                Return True
            Else

                Return False
            End If

        End Get
    End Property
#End Region

#Region "Umwelthaftpflichtversicherung - Risiko-WNR"

    ''' <summary>
    ''' Flags read during the reload from attributes of the same name, each True only when the value
    ''' is "X". WNRWHGAnlagendeckung reads the attribute WNRWHG_Anlagendeckung. ResetRisiko does not
    ''' clear these flags.
    ''' </summary>
    Public Property WNR300100 As Boolean
    Public Property WNR301000 As Boolean
    Public Property WNR900100 As Boolean
    Public Property WNR002400 As Boolean
    Public Property WNR630802 As Boolean
    Public Property WNR630803 As Boolean
    Public Property WNR630900 As Boolean
    Public Property WNR661300 As Boolean
    Public Property WNR608000 As Boolean
    Public Property WNR607100Tankstellen As Boolean
    Public Property WNR607100Garagen As Boolean
    Public Property WNR300102 As Boolean
    Public Property WNR301006 As Boolean
    Public Property WNR124000 As Boolean
    Public Property WNR124200 As Boolean
    Public Property WNR300200 As Boolean
    Public Property WNR419200 As Boolean
    Public Property WNR002600 As Boolean
    Public Property WNR441101_443100 As Boolean
    Public Property WNR449100 As Boolean
    Public Property WNR423200 As Boolean
    Public Property WNR423300 As Boolean
    Public Property WNR425200 As Boolean
    Public Property WNR425300 As Boolean
    Public Property WNR465702 As Boolean
    Public Property WNR465701 As Boolean
    Public Property WNR496200 As Boolean
    Public Property WNR400111 As Boolean
    Public Property WNR465800 As Boolean
    Public Property WNR465801 As Boolean
    Public Property WNR464300 As Boolean
    Public Property WNR300700 As Boolean
    Public Property WNR302606 As Boolean
    Public Property WNR302602 As Boolean
    Public Property WNR302603 As Boolean
    Public Property WNR302801 As Boolean
    Public Property WNR302604 As Boolean
    Public Property WNR302605 As Boolean
    Public Property WNR461300 As Boolean
    Public Property WNR235800 As Boolean
    Public Property WNR238701 As Boolean
    Public Property WNR240200 As Boolean
    Public Property WNR240600 As Boolean
    Public Property WNR183000 As Boolean
    Public Property WNR900100_TII As Boolean
    Public Property WNR901003 As Boolean
    Public Property WNR110700 As Boolean
    Public Property WNR706400 As Boolean
    Public Property WNR706800 As Boolean
    Public Property WNR707000 As Boolean
    Public Property WNR707900 As Boolean
    Public Property WNR197000 As Boolean
    Public Property WNR159901 As Boolean
    Public Property WNR466600 As Boolean
    Public Property WNR801001 As Boolean
    Public Property WNR466700 As Boolean
    Public Property WNR464000 As Boolean
    Public Property WNR138200 As Boolean
    Public Property WNR465600 As Boolean
    Public Property WNR420100 As Boolean
    Public Property WNRx00001 As Boolean
    Public Property WNRx00002 As Boolean
    Public Property WNR140800 As Boolean
    Public Property WNR196400 As Boolean
    Public Property WNR152407 As Boolean
    Public Property WNR969000 As Boolean
    Public Property WNR969400 As Boolean
    Public Property WNR969500 As Boolean
    Public Property WNR969200 As Boolean
    Public Property WNR969600 As Boolean
    Public Property WNR969700 As Boolean
    Public Property WNR969800 As Boolean
    Public Property WNR969900 As Boolean
    Public Property WNR945400 As Boolean
    Public Property WNR947400 As Boolean
    Public Property WNR947500 As Boolean
    Public Property WNR947600 As Boolean
    Public Property WNR947700 As Boolean
    Public Property WNR944800 As Boolean
    Public Property WNR945000 As Boolean
    Public Property WNR946300 As Boolean
    Public Property WNR306201 As Boolean
    Public Property WNR306301 As Boolean
    Public Property WNR392601 As Boolean
    Public Property WNR462400 As Boolean
    Public Property WNR462500 As Boolean
    Public Property WNR136400 As Boolean
    Public Property WNR136600 As Boolean
    Public Property WNR950101 As Boolean
    Public Property WNR950102 As Boolean
    Public Property WNR951001 As Boolean
    Public Property WNR951002 As Boolean
    Public Property WNR951500 As Boolean
    Public Property WNR956701 As Boolean
    Public Property WNR954701 As Boolean
    Public Property WNR953901 As Boolean
    Public Property WNR953902 As Boolean
    Public Property WNR953903 As Boolean
    Public Property WNR956501 As Boolean
    Public Property WNR956502 As Boolean
    Public Property WNR495000 As Boolean
    Public Property WNR021000_031000 As Boolean
    Public Property WNRWHGAnlagendeckung As Boolean
    Public Property WNR115101 As Boolean
    Public Property WNR115102 As Boolean
    Public Property WNR873200_2000 As Boolean
    Public Property WNR873200_3000 As Boolean
    Public Property WNR873300 As Boolean
    Public Property WNR877000 As Boolean

#End Region


    ''' <summary>
    ''' True when any of the three adjustments is non-zero. Only then do the effective rate and
    ''' minimum getters leave the tariff values and go through the lowering functions.
    ''' </summary>
    Public ReadOnly Property HatBeitragsabsenkung() As Boolean
        Get
            Return HatSondernachlass Or HatSelbstbehaltNachlass Or HatRisikozuschlag
        End Get
    End Property

    ''' <summary>
    ''' Discounts multiply and the surcharge works against them. A 10 % special discount and a 5 %
    ''' deductible discount give 1 − 0.9 × 0.95 = 0.145. Adding a 20 % surcharge gives 1 − 1.026 =
    ''' −0.026, and the lowering functions treat such a negative value as a plain increase.
    ''' </summary>
    Public ReadOnly Property BeitragsabsenkungSatz() As Decimal
        Get
            Return 1 - ((1 - (SondernachlassSatz)) * (1 - (SelbstbehaltNachlassSatz)) * (1 + (RisikozuschlagSatz)))
        End Get
    End Property

    Public ReadOnly Property HatSondernachlass() As Boolean
        Get
            Return (SondernachlassSatz <> 0)
        End Get
    End Property

    Public ReadOnly Property HatRisikozuschlag() As Boolean
        Get
            Return (RisikozuschlagSatz <> 0)
        End Get
    End Property

#Region "Beitragszuschläge"

    ''' <summary>
    ''' True when DimensionBS is the per-mille sign.
    ''' </summary>
    Public ReadOnly Property DimensionIsPromille() As Boolean
        Get
            Return (DimensionBS = "‰")
        End Get
    End Property

    ''' <summary>
    ''' Building-owner risks 800900 and 800800 are the only ones that receive the self-execution
    ''' surcharge.
    ''' </summary>
    Private ReadOnly Property IsBauherrenHaftpflicht() As Boolean
        Get
            Return WNR = "800900" Or WNR = "800800"
        End Get
    End Property

    Private m_pZuschlagssatzSelbstausführung As Decimal

    ''' <summary>
    ''' Returns the stored surcharge only for the two building-owner risks, and 0 otherwise. The
    ''' stored value survives a WNR change. Rates and minimums are multiplied by 1 + value and
    ''' rounded to 2 places.
    ''' </summary>
    Public Property ZuschlagssatzSelbstausführung() As Decimal
        Get
            If IsBauherrenHaftpflicht Then

                Return m_pZuschlagssatzSelbstausführung
            Else

                Return 0
            End If
        End Get
        Set(ByVal value As Decimal)
            m_pZuschlagssatzSelbstausführung = value
        End Set
    End Property

#End Region

#Region "Beitragsnachlässe"

    ''' <summary>
    ''' Agricultural exclusion discounts and flat inclusion amounts, one amount each for PLUS cover
    ''' and standard cover.
    ''' </summary>
    Private Const NL_FLURSCHAEDEN As Decimal = 10 / 100 'LW PLUS + Standard
    Private Const NL_GEWAHRSAMSSCHAEDEN As Decimal = 15 / 100 'LW PLUS + Standard

    Private Const BEITRAG_EINSCHLUSS_LW_PLUS As Decimal = 118.02D
    Private Const BEITRAG_EINSCHLUSS_LW_STD As Decimal = 105.37D

    ''' <summary>
    ''' Agricultural exclusion and inclusion switches. Each feeds its own amount property and leaves
    ''' the rates unchanged.
    ''' </summary>
    Public Property AusschlussFlurschaeden As Boolean
    Public Property AusschlussGewahrsamsschaeden As Boolean
    Public Property EinschlussGewahrsamsschaeden As Boolean

    ''' <summary>
    ''' The flat inclusion amount is reduced by the same net factor as the rates. Standard cover
    ''' with a 10 % reduction gives Round(105.37 × 0.9, 2) = 94.83, and a negative
    ''' BeitragsabsenkungSatz raises the amount.
    ''' </summary>
    Public ReadOnly Property CalcEinschlussLW() As Decimal
        Get
            If EinschlussGewahrsamsschaeden = True And IstLandwirtschaft Then

                If IstPlusDeckung Then
                    Return Round(BEITRAG_EINSCHLUSS_LW_PLUS * (1 - BeitragsabsenkungSatz), 2)

                Else
                    Return Round(BEITRAG_EINSCHLUSS_LW_STD * (1 - BeitragsabsenkungSatz), 2)

                End If

            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Negative amount computed from the effective BeitragssatzRisiko1. A rate of 3.00 under
    ''' standard cover gives −Round(3.00 × 0.15, 2) = −0.45. The result is 0 unless the exclusion is
    ''' set and Tarif is II.
    ''' </summary>
    Public ReadOnly Property CalcAusschlussFlurschaedenLW() As Decimal
        Get
            If AusschlussFlurschaeden = True And IstLandwirtschaft = True Then
                Return -Round(BeitragssatzRisiko1 * (NL_FLURSCHAEDEN + NL_ERHOEHUNG), 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same pattern at 15 %. Standard cover uses 0.20, so a rate of 3.00 gives −0.60.
    ''' </summary>
    Public ReadOnly Property CalcAusschlussGewahrsamsschaedenLW() As Decimal
        Get
            If AusschlussGewahrsamsschaeden = True And IstLandwirtschaft = True Then
                Return -Round(BeitragssatzRisiko1 * (NL_GEWAHRSAMSSCHAEDEN + NL_ERHOEHUNG), 2)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' In the rate getters IstSaisonbetrieb takes precedence, so extended product liability does
    ''' not raise a season business's rate. The tariff risk-1 minimum applies both adjustments, the
    ''' product-liability one first.
    ''' </summary>
    Public Property ErweiterteProdukthaftpflicht As Boolean
    Public Property IstSaisonbetrieb As Boolean
    ''' <summary>
    ''' Returns the 40 % season fraction while IstSaisonbetrieb is set, and 0 otherwise.
    ''' </summary>
    Public ReadOnly Property SaisonnachlassSatz() As Decimal
        Get
            If IstSaisonbetrieb Then
                Return NL_SAISONBETRIEB
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Deductible discount fraction set by callers. It acts only through BeitragsabsenkungSatz and
    ''' HatSelbstbehaltNachlass.
    ''' </summary>
    Public Property SelbstbehaltNachlassSatz() As Decimal

    Public ReadOnly Property HatSelbstbehaltNachlass() As Boolean
        Get
            Return (SelbstbehaltNachlassSatz <> 0)
        End Get
    End Property


#End Region


    Private m_sBetriebsart As String = ""

    ''' <summary>
    ''' A new value reloads all row-derived fields through LadeBeitragssaetze, which also clears the
    ''' manual rates. Assigning the same string again does nothing.
    ''' </summary>
    Public Property Betriebsart As String
        Get
            Return m_sBetriebsart
        End Get
        Set(ByVal value As String)
            If m_sBetriebsart <> value Then
                m_sBetriebsart = value
                LadeBeitragssaetze()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Coverage level chosen by the caller; the reload leaves it unchanged. HAFT_INDIVIDUELL
    ''' selects array index 4, which the reload does not write.
    ''' </summary>
    Public Property Grundversicherungssumme As VERSICHERSUMFANG          'Im engl. AdressRecord HaftungsSum

    ''' <summary>
    ''' Raw risk-1 quantity. The getter may cap it, while the 270200 and 270300 slice properties
    ''' read this field directly.
    ''' </summary>
    Private m_yRisikosumme1 As Decimal

    ''' <summary>
    ''' A non-zero manual rate, or a positive manual minimum, replaces the computed value outright
    ''' before any reduction.
    ''' </summary>
    Public Property ManuellerBeitragssatzRisiko1 As Decimal
    Public Property ManuellerMindestbeitragRisiko1 As Decimal
    ''' <summary>
    ''' Effective risk-1 rate. Precedence is: the manual rate; the tariff rate when nothing is
    ''' reduced; the mixed-rate route for WNR 170900; and otherwise CalcBeitragssatzAbgesenkt with
    ''' risk 2 as the partner.
    ''' </summary>
    Public ReadOnly Property BeitragssatzRisiko1() As Decimal
        Get
            If ManuellerBeitragssatzRisiko1 <> 0 Then
                Return ManuellerBeitragssatzRisiko1

            ElseIf Not HatBeitragsabsenkung Then
                Return BeitragssatzRisiko1Tarif

            ElseIf WNR = "170900" And BeitragssatzMischkalkWNR170900Tarif <> 0 Then
                ' For WNR 170900 both quantities are lowered together against the mixed rate, and
                ' the tariff rate is then scaled by the same ratio. A mixed rate of 1.667 lowered
                ' to 1.5 turns a tariff rate of 2 into Round(2 × 1.5 / 1.667, 3) = 1.800. The
                ' non-zero test on the mixed rate protects this division.
                Dim nBeitragssatzAbgesenkt As Decimal = CalcBeitragssatzAbgesenkt( _
                        Risikosumme1 + Risikosumme2, _
                        BeitragssatzMischkalkWNR170900Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        0, 0, 0, 0)

                Return Round(BeitragssatzRisiko1Tarif * (nBeitragssatzAbgesenkt / BeitragssatzMischkalkWNR170900Tarif), 3)

            Else
                ' Passing risk 2 as the partner lets the lowering pool both risks when only one of
                ' the two minimums is non-zero.
                Return CalcBeitragssatzAbgesenkt( _
                        Risikosumme1, _
                        BeitragssatzRisiko1Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        Risikosumme2, _
                        BeitragssatzRisiko2Tarif, _
                        MindestbeitragRisiko2Tarif, _
                        FaktorRisiko2)
            End If
        End Get
    End Property

    '#############################################################
    ' Name der Methode: BeitragssatzRisiko1Tarif
    ' Zweck: Berechnung des BS1 Tarif
    '
    ' Rückgabewert: Decimal
    '#############################################################

    Public ReadOnly Property BeitragssatzRisiko1Tarif As Decimal
        Get
            ' List rate for risk 1, before manual values and reductions. It is 0 with no coverage
            ' level, with an invalid tariff, or when the selected row is not tariffable.
            Dim target As Decimal

            If Grundversicherungssumme = VERSICHERSUMFANG.KEINE_AUFWAHL Or TarifGueltig = False Then
                Return 0
            End If

            If HaftBeitragssatz(Grundversicherungssumme).IstTarifierbar = True Then
                target = HaftBeitragssatz(Grundversicherungssumme).Beitragssatz
                ' The three routes are exclusive. A season business gets only the 40 % cut, so
                ' 2.50 becomes 1.50, with no 270200 or 270300 parts, no boat excess and no
                ' self-execution surcharge.
                If IstSaisonbetrieb Then
                    Return Round(target * (1 - NL_SAISONBETRIEB), 2)
                ElseIf ErweiterteProdukthaftpflicht Then
                    ' Extended product liability multiplies 2.00 to 2.50 for I-1, I-2 and I-4, and
                    ' to 3.00 for I-3. Any other tariff keeps the plain rate and likewise skips
                    ' the add-ons.
                    If Tarif = "I-1" Or Tarif = "I-2" Or Tarif = "I-4" Then
                        Return Round(target * (1 + ZU_ERW_PRODHAFT_I1I2I4), 2)
                    ElseIf Tarif = "I-3" Then
                        Return Round(target * (1 + ZU_ERW_PRODHAFT_I3), 2)
                    Else
                        Return target
                    End If
                Else
                    'Beitragssatz ergänzt R270200 und R270300.Beitrag uns Mindestbeitrag ermitteln.
                    target = target + Risikosumme1_Wagnis270200 * Risiko270200(Grundversicherungssumme).Beitragssatz
                    ' The slices are quantities multiplied by add-on rates. An agricultural
                    ' Risikosumme1 of 150 adds 70 times the 270200 rate and 50 times the 270300
                    ' rate to the base rate. For any other Betriebsart both slices are 0.
                    target = target + Risikosumme1_Wagnis270300 * Risiko270300(Grundversicherungssumme).Beitragssatz
                    ' Motorboats with a raw second quantity above 110 add the risk-2 rate once per
                    ' started block of 18. A raw 150 gives ceil(40 / 18) = 3 blocks.
                    If Risikosumme1_Wagnis943800 > 0 Then
                        target = target + Math.Ceiling(Risikosumme1_Wagnis943800 / 18) * BeitragssatzRisiko2Tarif
                    End If
                    ' The self-execution surcharge comes last and is rounded, so 2.40 with 0.1
                    ' becomes 2.64.
                    If IsBauherrenHaftpflicht Then
                        target = Round(target * (1 + (ZuschlagssatzSelbstausführung)), 2)
                    End If
                    Return target
                End If
            End If

            Return 0

        End Get
    End Property

    ''' <summary>
    ''' Unlike CalcAusschlussFlurschaedenLW, it checks neither Tarif II nor TarifGueltig. A base
    ''' rate of 2.00 with a 270200 slice of 70 × 0.02 gives 3.40, and 3.40 × 0.15 = 0.51 under
    ''' standard cover.
    ''' </summary>
    Public ReadOnly Property NachlassAusschlussFlurschaeden As Decimal
        Get
            ' A positive amount built from the raw table values, including the 270200 and 270300
            ' parts, with no season, product-liability or reduction adjustment. Midpoints are
            ' rounded away from zero. With Grundversicherungssumme at KEINE_AUFWAHL the
            ' result is 0.
            If AusschlussFlurschaeden = True And Grundversicherungssumme <> VERSICHERSUMFANG.KEINE_AUFWAHL Then

                Dim prämiensumme As Decimal

                'Beitragsbetrag
                prämiensumme = HaftBeitragssatz(Grundversicherungssumme).Beitragssatz
                'R270200
                prämiensumme = prämiensumme + Risikosumme1_Wagnis270200 * Risiko270200(Grundversicherungssumme).Beitragssatz
                'R270300
                prämiensumme = prämiensumme + Risikosumme1_Wagnis270300 * Risiko270300(Grundversicherungssumme).Beitragssatz
                'Beitrag * (Nachlass + Erhöhung)
                prämiensumme = Math.Round(prämiensumme * (NL_FLURSCHAEDEN + NL_ERHOEHUNG), 2, MidpointRounding.AwayFromZero)

                Return prämiensumme

            Else
                Return 0
            End If

        End Get
    End Property

    ''' <summary>
    ''' Same construction at 15 %. The same 3.40 gives 0.68 under standard cover and 0.51 under PLUS
    ''' cover.
    ''' </summary>
    Public ReadOnly Property NachlassAusschlussGewahrsamsschaeden As Decimal
        Get
            If AusschlussGewahrsamsschaeden = True And Grundversicherungssumme <> VERSICHERSUMFANG.KEINE_AUFWAHL Then

                Dim prämiensumme As Decimal

                'Beitragsbetrag
                prämiensumme = HaftBeitragssatz(Grundversicherungssumme).Beitragssatz
                'R270200
                prämiensumme = prämiensumme + Risikosumme1_Wagnis270200 * Risiko270200(Grundversicherungssumme).Beitragssatz
                'R270300
                prämiensumme = prämiensumme + Risikosumme1_Wagnis270300 * Risiko270300(Grundversicherungssumme).Beitragssatz
                'Beitrag * (Nachlass + Erhöhung)
                prämiensumme = Math.Round(prämiensumme * (NL_GEWAHRSAMSSCHAEDEN + NL_ERHOEHUNG), 2, MidpointRounding.AwayFromZero)

                Return prämiensumme

            Else
                Return 0
            End If

        End Get
    End Property


    ''' <summary>
    ''' Effective risk-1 minimum. Precedence is: a positive manual minimum; the tariff minimum when
    ''' nothing is reduced; the combined route for WNR 170900; fixed floors for I-8; and otherwise
    ''' CalcMindestbeitragAbgesenkt.
    ''' </summary>
    Public ReadOnly Property MindestbeitragRisiko1() As Decimal
        Get

            If ManuellerMindestbeitragRisiko1 > 0 Then
                Return ManuellerMindestbeitragRisiko1

            ElseIf Not HatBeitragsabsenkung Then
                Return MindestbeitragRisiko1Tarif

            ElseIf WNR = "170900" Then
                Return CalcMindestbeitragAbgesenkt( _
                        Risikosumme1 + Risikosumme2, _
                        BeitragssatzMischkalkWNR170900Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        0, 0, 0, 0)
            ElseIf Tarif = "I-8" Then

                Dim myMin As Decimal

                myMin = CalcMindestbeitragAbgesenkt( _
                        Risikosumme1, _
                        BeitragssatzRisiko1Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        Risikosumme2, _
                        BeitragssatzRisiko2Tarif, _
                        MindestbeitragRisiko2Tarif, _
                        FaktorRisiko2)

                ' The I-8 floors apply after lowering. A lowered 600 becomes 827 when Betriebsart
                ' mentions product liability and stays 600 otherwise, and anything below 496
                ' becomes 496.
                If myMin < MB_TARIF_I8_MIT_PRODH And MitProdHaft Then
                    Return MB_TARIF_I8_MIT_PRODH
                End If

                If myMin < MB_TARIF_I8_OHNE_PRODH Then
                    Return MB_TARIF_I8_OHNE_PRODH
                End If

                Return myMin

            Else
                Return CalcMindestbeitragAbgesenkt( _
                        Risikosumme1, _
                        BeitragssatzRisiko1Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        Risikosumme2, _
                        BeitragssatzRisiko2Tarif, _
                        MindestbeitragRisiko2Tarif, _
                        FaktorRisiko2)
            End If

        End Get
    End Property

    '###################################################################################
    ' Name der Methode: MindestbeitragRisiko1Tarif
    ' Zweck: Berechnung des Tarifs für MB1
    '
    ' Rückgabewert: Decimal
    '###################################################################################

    Public ReadOnly Property MindestbeitragRisiko1Tarif() As Decimal
        Get
            ' Tariff risk-1 minimum built in a fixed order: branch surcharge, extended product
            ' liability with its 500 floor, season cut, then self-execution surcharge.
            Dim target As Decimal
            If Grundversicherungssumme = VERSICHERSUMFANG.KEINE_AUFWAHL Or TarifGueltig = False Then
                Return 0
            End If

            If HaftBeitragssatz(Grundversicherungssumme).IstTarifierbar = True Then
                target = HaftBeitragssatz(Grundversicherungssumme).Mindestbeitrag
                ' Each branch adds half of the base minimum, so 200 with 3 branches gives 200 + 3
                ' × 100 = 500.
                If HatFilialen = True Then
                    target = Round(target + AnzahlFilialen * (target / 2), 2)
                End If

                If ErweiterteProdukthaftpflicht Then
                    If Tarif = "I-1" Or Tarif = "I-2" Or Tarif = "I-4" Then
                        target = Round(target * (1 + ZU_ERW_PRODHAFT_I1I2I4), 2)
                    ElseIf Tarif = "I-3" Then
                        target = Round(target * (1 + ZU_ERW_PRODHAFT_I3), 2)
                    End If

                    ' The 500 floor applies after the percentage: I-3 with 300 gives 450, which is
                    ' raised to 500.
                    If target < MB_ERW_PRODHAFT Then
                        target = MB_ERW_PRODHAFT
                    End If

                End If

                ' Here the season cut also applies on top of extended product liability, so 500
                ' becomes 300.
                If IstSaisonbetrieb Then
                    target = Round(target * (1 - NL_SAISONBETRIEB), 2)
                End If
                If IsBauherrenHaftpflicht Then
                    target = Round(target * (1 + (ZuschlagssatzSelbstausführung)), 2)
                End If

                Return target
            End If

            Return 0

        End Get
    End Property

    ''' <summary>
    ''' The cap applies only to the two agricultural Betriebsart strings. The parts above 30 are
    ''' priced through the 270200 and 270300 slice properties.
    ''' </summary>
    Public Property Risikosumme1() As Decimal
        Get
            '#############################################################################################################################################
            ' Mit diesen Zeilen (und den Korrespondierenden im clsHaft-Setter) muss die KB-Grundsumme gedeckelt werden auf 30 T-EUR.
            '#############################################################################################################################################
            If Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (PLUS-Deckung)" Or Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (Standard-Deckung)" Then
                If m_yRisikosumme1 <= 30 Then
                    Return m_yRisikosumme1
                Else
                    Return 30
                End If

            Else
                Return m_yRisikosumme1
            End If

        End Get
        Set(ByVal value As Decimal)
            ' Stores the raw value, then reloads when the row is banded, the type is not a boat
            ' (boats band on Risikosumme2) and the new value lies outside the band. That reload
            ' clears manual rates as well.
            If m_yRisikosumme1 <> value Then
                m_yRisikosumme1 = value
                If Staffel And Not _
                    (IstMotorbootVerleih Or _
                     IstSegelbootVerleih Or _
                     IstMotorbootPrivat Or _
                     IstSegelbootPrivat) _
                Then
                    If Not (value >= StaffelVon And value <= StaffelBis) Then
                        LadeBeitragssaetze()
                    End If
                End If
            End If
        End Set

    End Property


    ''' <summary>
    ''' Motorboat part of the raw second quantity above 110, and 0 for anything else. A raw 150
    ''' gives 40, which complements the 110 cap in the Risikosumme2 getter.
    ''' </summary>
    Public ReadOnly Property Risikosumme1_Wagnis943800 As Decimal
        Get
            If IstMotorbootPrivat Or IstMotorbootVerleih Then
                If m_yRisikosumme2 <= 110 Then
                    Return 0
                Else
                    Return m_yRisikosumme2 - 110
                End If
            Else
                Return 0
            End If

        End Get
    End Property

    ''' <summary>
    ''' Agricultural slice between 30 and 100 of the raw quantity: 20 gives 0, 75 gives 45, and
    ''' anything above 100 gives 70.
    ''' </summary>
    Public ReadOnly Property Risikosumme1_Wagnis270200 As Decimal
        Get

            If Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (PLUS-Deckung)" Or Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (Standard-Deckung)" Then

                If m_yRisikosumme1 <= 30 Then
                    Return 0

                ElseIf m_yRisikosumme1 <= 100 Then
                    Return m_yRisikosumme1 - 30

                Else
                    Return 70

                End If
            Else
                Return 0
            End If

        End Get
    End Property

    Public ReadOnly Property Risikosumme1_Wagnis270300 As Decimal
        Get
            '#############################################################################################################################################
            ' Anteil der KB-Grundsumme oberhalb von 100 T-EUR
            '#############################################################################################################################################
            If Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (PLUS-Deckung)" Or Betriebsart = "Landwirtschaft / Forstwirtschaftlicher Betrieb (Standard-Deckung)" Then

                ' 150 gives 50; 100 or less gives 0.
                If m_yRisikosumme1 <= 100 Then
                    Return 0
                Else
                    Return m_yRisikosumme1 - 100
                End If
            Else
                Return 0
            End If

        End Get
    End Property


    '###########################################################################
    ' Name der Methode: BeitragssatzMischkalkWNR170900Tarif
    ' Zweck: Berechnung des Tarifsatzes - Umkalkulation von in Einzelsätzen 
    '   zu einem Gesamtsatz zur Abzinsung mit einheitlicher Beitragsstruktur
    ' 
    ' Rückgabewert: Decimal
    '###########################################################################

    Public ReadOnly Property BeitragssatzMischkalkWNR170900Tarif() As Decimal
        Get
            ' Quantity-weighted average of both list rates, divided by FaktorRisiko so that it can
            ' be multiplied by it again. Quantities 100 and 50, rates 2 and 1 and factors 1 give
            ' 250 / 150 = 1.667. With no quantity, or a zero FaktorRisiko, the result stays 0.
            Dim result, mischkalk As Decimal

            '############################################################
            ' Risikosumme1 * BS1 * Faktor1 + Risikosumme2 * BS2 * Faktor2
            '############################################################

            mischkalk = (Risikosumme1 * BeitragssatzRisiko1Tarif * FaktorRisiko) + _
                        (Risikosumme2 * BeitragssatzRisiko2Tarif * FaktorRisiko2)

            '#######################################################################
            ' wenn Summe der Risikosummen und FaktorRisiko <> 0, dann Berechnung der result...
            '#######################################################################

            If ((Risikosumme1 + Risikosumme2) <> 0) And (FaktorRisiko <> 0) Then
                result = Round(mischkalk / (Risikosumme1 + Risikosumme2) / FaktorRisiko, 3)
            End If

            '#############################################################################################
            ' Return wird mit 3 Nachkommastellen übergeben.
            '#############################################################################################

            Return result

        End Get

    End Property

    ''' <summary>
    ''' Tariff amount for WNR 170900 from the mixed rate. With the numbers above it is 150 × 1.667 ×
    ''' 1 = 250.05, slightly more than 250 because of the 3-place rate.
    ''' </summary>
    Public ReadOnly Property BeitragzMischkalkWNR170900Tarif() As Decimal
        Get
            Return Round((Risikosumme1 + Risikosumme2) * (BeitragssatzMischkalkWNR170900Tarif) * FaktorRisiko, 2)
        End Get
    End Property

    ''' <summary>
    ''' Same averaging over the effective rates, which include manual values and reductions.
    ''' BeitragRisiko1 uses it through BeitragzMischkalkWNR170900.
    ''' </summary>
    Public ReadOnly Property BeitragssatzMischkalkWNR170900() As Decimal
        Get
            Dim tmpDbl As Decimal, dSumpreis As Decimal

            dSumpreis = Risikosumme1 * BeitragssatzRisiko1 * FaktorRisiko + Risikosumme2 * BeitragssatzRisiko2 * FaktorRisiko2

            If ((Risikosumme1 + Risikosumme2) <> 0) And (FaktorRisiko <> 0) Then
                tmpDbl = Round(dSumpreis / (Risikosumme1 + Risikosumme2) / FaktorRisiko, 3)
            End If

            Return tmpDbl
        End Get
    End Property

    Public ReadOnly Property BeitragzMischkalkWNR170900() As Decimal
        Get
            Return Round((Risikosumme1 + Risikosumme2) * (BeitragssatzMischkalkWNR170900) * FaktorRisiko, 2)
        End Get
    End Property

    '##############################################################################
    ' Name der Methode: BeitragRisiko1
    ' Zweck: Berechnung des Beitrags für Risiko1
    '
    ' Rückgabewert: Decimal
    '##############################################################################

    Public ReadOnly Property BeitragRisiko1() As Decimal
        Get
            ' Effective risk-1 amount. It is 0 when an alternative amount is set, when the tariff
            ' is invalid, or when the quantity is 0 without the whole-amount rule.
            Dim tmpDbl As Decimal
            Dim dSumpreis As Decimal
            Dim minBeitrag As Decimal

            '###################################################################
            ' keine Tarifierung wenn:
            '   Alternativberechnung vorhanden
            '   Risikosumme1 = 0 (ohne Mindestbetrag gegen Gesamtbetrag)
            '   TarifGueltig = False
            '###################################################################

            If (BeitragAlternativberechnung > 0) Or _
                (Risikosumme1 = 0 And Not MindestbetragGegenGesamtbetrag) Or _
                TarifGueltig = False Then

                Return 0

            End If

            '###################################################################
            ' Beitrag berechnen.
            '###################################################################

            tmpDbl = Risikosumme1 * BeitragssatzRisiko1 * FaktorRisiko

            ' The "€" unit means the rate is already an amount, so the quantity is left out: a
            ' rate of 120 with factor 1 gives 120 whatever Risikosumme1 is.
            If DimensionBS = "€" Then
                tmpDbl = BeitragssatzRisiko1 * FaktorRisiko
            End If

            ' The risk-2 amount is computed here only so that it can be absorbed below.
            dSumpreis = Risikosumme2 * BeitragssatzRisiko2 * FaktorRisiko2

            If DimensionBS2 = "€" Then
                dSumpreis = BeitragssatzRisiko2 * FaktorRisiko2
            End If

            ' For WNR 170900 the amount is the mixed amount over both quantities, and
            ' BeitragRisiko2 sets its own amount to 0 for that risk.
            If WNR = "170900" Then

                tmpDbl = BeitragzMischkalkWNR170900

            End If

            '####################################################################
            ' hier wird geprüft ob der ermittelte BeitragTarif-adäquat ist...
            ' Gegenprüfung Beitrag zum Mindestbetrag für das Risiko
            '####################################################################

            minBeitrag = MindestbeitragRisiko1

            ' Absorption: when the risk-1 amount misses its minimum, the risk-2 amount is added to
            ' it. With 20 for risk 1, 15 for risk 2 and a minimum of 50, the sum of 35 still
            ' misses, so 50 is returned. BeitragRisiko2 then drops its own amount because the
            ' minimum exceeds the risk-1 base.
            If Not MindestbetragGegenGesamtbetrag Then
                If minBeitrag > tmpDbl Then tmpDbl = tmpDbl + dSumpreis
            End If

            ' Under the whole-amount rule the minimum is compared with the risk-1 amount alone
            ' here; BeitragRisiko2 applies it to the sum.
            If tmpDbl < minBeitrag And Not MindestbetragGegenGesamtbetrag Then
                Return minBeitrag

            ElseIf tmpDbl < MindestbeitragRisiko1 And MindestbetragGegenGesamtbetrag Then
                Return MindestbeitragRisiko1

            End If

            Return tmpDbl
        End Get
    End Property

    ''' <summary>
    ''' A positive value makes both computed risk amounts return 0 and is added unchanged in
    ''' Grundbeitrag.
    ''' </summary>
    Public Property BeitragAlternativberechnung As Decimal

    Public ReadOnly Property BeitragRisiko1Tarif() As Decimal
        Get
            ' List-price counterpart of BeitragRisiko1, using tariff rates and minimums. It
            ' ignores the alternative amount, so GrundbeitragTarif still shows the tariff figure.
            Dim tmpDbl As Decimal
            Dim dSumpreis As Decimal
            Dim minBeitrag As Decimal

            '###################################################################
            ' keine Tarifierung wenn:
            '   Risikosumme1 = 0 (ohne Mindestbetrag gegen Gesamtbetrag)
            '   TarifGueltig = False
            '###################################################################

            If (Risikosumme1 = 0 And Not MindestbetragGegenGesamtbetrag) _
            Or TarifGueltig = False Then

                Return 0

            End If

            '###################################################################
            ' Beitrag berechnen.
            '###################################################################

            tmpDbl = Risikosumme1 * BeitragssatzRisiko1Tarif * FaktorRisiko

            If DimensionBS = "€" Then
                tmpDbl = BeitragssatzRisiko1Tarif * FaktorRisiko
            End If

            dSumpreis = Risikosumme2 * BeitragssatzRisiko2Tarif * FaktorRisiko2

            If DimensionBS2 = "€" Then
                dSumpreis = BeitragssatzRisiko2Tarif * FaktorRisiko2
            End If

            ' For WNR 170900 the tariff version adds the risk-2 amount to risk 1 directly.
            ' BeitragRisiko2Tarif sets its own amount to 0 for that risk.
            If WNR = "170900" Then

                tmpDbl = tmpDbl + (Risikosumme2 * BeitragssatzRisiko2Tarif * FaktorRisiko2)

            End If

            '####################################################################
            ' hier wird geprüft ob der ermittelte Beitrag Tarif-adäquat ist...
            ' Gegenprüfung Beitrag zum Mindestbetrag für das Risiko
            '####################################################################

            minBeitrag = MindestbeitragRisiko1Tarif

            ' Same absorption and minimum logic as BeitragRisiko1, measured against the tariff
            ' minimum.
            If Not MindestbetragGegenGesamtbetrag Then
                If minBeitrag > tmpDbl Then tmpDbl = tmpDbl + dSumpreis
            End If

            If tmpDbl < MindestbeitragRisiko1Tarif And Not MindestbetragGegenGesamtbetrag Then
                Return MindestbeitragRisiko1Tarif

            ElseIf tmpDbl < MindestbeitragRisiko1Tarif And MindestbetragGegenGesamtbetrag Then
                Return MindestbeitragRisiko1Tarif

            End If

            Return tmpDbl

        End Get
    End Property


    '#######################################################################
    ' Name der Methode: BeitragssatzRisiko2
    '
    ' Rückgabewert: Decimal
    '#######################################################################

    Public Property TarifierungBüropersonal As Boolean
    ''' <summary>
    ''' Effective risk-2 rate. It is the tariff rate when nothing is reduced, the scaled mixed rate
    ''' for WNR 170900, or CalcBeitragssatzAbgesenkt with the roles swapped so that risk 1 is the
    ''' partner.
    ''' </summary>
    Public ReadOnly Property BeitragssatzRisiko2() As Decimal
        Get
            If Not HatBeitragsabsenkung Then
                Return BeitragssatzRisiko2Tarif

            ElseIf WNR = "170900" And BeitragssatzMischkalkWNR170900Tarif <> 0 Then

                Dim nBeitragssatzAbgesenkt As Decimal = CalcBeitragssatzAbgesenkt( _
                        Risikosumme1 + Risikosumme2, _
                        BeitragssatzMischkalkWNR170900Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko, _
                        0, 0, 0, 0)

                ' Uses the same ratio as BeitragssatzRisiko1, so both rates fall in the same
                ' proportion.
                Return Round(BeitragssatzRisiko2Tarif * (nBeitragssatzAbgesenkt / BeitragssatzMischkalkWNR170900Tarif), 3)

            Else
                Return CalcBeitragssatzAbgesenkt( _
                        Risikosumme2, _
                        BeitragssatzRisiko2Tarif, _
                        MindestbeitragRisiko2Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko2, _
                        Risikosumme1, _
                        BeitragssatzRisiko1Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        FaktorRisiko)

            End If

        End Get

    End Property

    '#######################################################################
    ' Name der Methode: BeitragssatzRisiko2Tarif
    '
    ' Rückgabewert: Decimal
    '#######################################################################

    Public ReadOnly Property BeitragssatzRisiko2Tarif() As Decimal
        Get
            ' List rate for risk 2, taken from BueroBeitragssatz. It requires
            ' TarifierungBüropersonal, which is set when the row has a second quantity unit, and
            ' checks the tariffable flag of the main row, not of the second-risk row.
            Dim Satz As Decimal

            '###################################################################################################
            ' kein Tarif wenn:
            '   Grundversicherungssumme = keine_aufwahl
            '   TarifierungBüropersonal = False, sollte gar keine Büro bzw. Verwaltungsangestellte tarifieren
            '   TarifGueltig = False..
            '###################################################################################################

            If Grundversicherungssumme = VERSICHERSUMFANG.KEINE_AUFWAHL _
            Or TarifierungBüropersonal = False _
            Or TarifGueltig = False Then

                Return 0

            End If

            If HaftBeitragssatz(Grundversicherungssumme).IstTarifierbar Then
                Satz = BueroBeitragssatz(Grundversicherungssumme).Beitragssatz

                ' Season and extended product liability apply as for risk 1; the self-execution
                ' surcharge applies only when neither of them does.
                If IstSaisonbetrieb Then

                    Return Round(Satz * (1 - NL_SAISONBETRIEB), 2)

                ElseIf ErweiterteProdukthaftpflicht Then

                    If Tarif = "I-1" Or _
                       Tarif = "I-2" Or _
                       Tarif = "I-4" Then
                        Return Round(Satz * (1 + ZU_ERW_PRODHAFT_I1I2I4), 2)
                    ElseIf Tarif = "I-3" Then
                        Return Round(Satz * (1 + ZU_ERW_PRODHAFT_I3), 2)
                    Else
                        Return Satz
                    End If
                Else

                    If IsBauherrenHaftpflicht Then
                        Return Round(BueroBeitragssatz(Grundversicherungssumme).Beitragssatz * (1 + (ZuschlagssatzSelbstausführung)), 2)
                    Else

                        Return BueroBeitragssatz(Grundversicherungssumme).Beitragssatz

                    End If

                End If

            End If

            Return 0

        End Get
    End Property

    Public Property ManuellerMindestbeitragRisiko2 As Decimal

    ''' <summary>
    ''' Same precedence as the risk-1 minimum, but without the WNR 170900 and I-8 special cases.
    ''' </summary>
    Public ReadOnly Property MindestbeitragRisiko2() As Decimal
        Get
            If ManuellerMindestbeitragRisiko2 > 0 Then
                Return ManuellerMindestbeitragRisiko2

            ElseIf Not HatBeitragsabsenkung Then
                Return MindestbeitragRisiko2Tarif

            Else
                Return CalcMindestbeitragAbgesenkt( _
                        Risikosumme2, _
                        BeitragssatzRisiko2Tarif, _
                        MindestbeitragRisiko2Tarif, _
                        BeitragsabsenkungSatz, _
                        FaktorRisiko2, _
                        Risikosumme1, _
                        BeitragssatzRisiko1Tarif, _
                        MindestbeitragRisiko1Tarif, _
                        FaktorRisiko)
            End If

        End Get

    End Property

    ''' <summary>
    ''' Tariff risk-2 minimum with either the season cut or the self-execution surcharge, never
    ''' both. Extended product liability does not change it.
    ''' </summary>
    Public ReadOnly Property MindestbeitragRisiko2Tarif() As Decimal
        Get

            If Grundversicherungssumme = VERSICHERSUMFANG.KEINE_AUFWAHL _
                Or TarifierungBüropersonal = False _
                Or TarifGueltig = False Then
                Return 0

            End If

            If HaftBeitragssatz(Grundversicherungssumme).IstTarifierbar Then

                If IstSaisonbetrieb Then
                    Return Round(BueroBeitragssatz(Grundversicherungssumme).Mindestbeitrag * (1 - NL_SAISONBETRIEB), 2)

                ElseIf IsBauherrenHaftpflicht Then
                    Return Round(BueroBeitragssatz(Grundversicherungssumme).Mindestbeitrag * (1 + (ZuschlagssatzSelbstausführung)), 2)

                End If

                Return BueroBeitragssatz(Grundversicherungssumme).Mindestbeitrag

            End If

            Return 0

        End Get

    End Property

    ''' <summary>
    ''' Raw risk-2 quantity, which the WNR getter and the motorboat excess read directly.
    ''' </summary>
    Private m_yRisikosumme2 As Decimal

    ''' <summary>
    ''' Motorboat quantities are capped at 110 here. The excess is priced through
    ''' Risikosumme1_Wagnis943800 and also switches 943700 and 969800 to their successors.
    ''' </summary>
    Public Property Risikosumme2() As Decimal
        Get
            If IstMotorbootPrivat Or IstMotorbootVerleih Then
                If m_yRisikosumme2 <= 110 Then
                    Return m_yRisikosumme2
                Else
                    Return 110
                End If

            Else
                Return m_yRisikosumme2
            End If

        End Get
        Set(ByVal value As Decimal)
            ' Reloads only for banded boat types, and only when the new raw value leaves the band;
            ' this mirrors the Risikosumme1 setter.
            If m_yRisikosumme2 <> value Then
                m_yRisikosumme2 = value
                If Staffel And _
                    (IstMotorbootVerleih Or _
                     IstSegelbootVerleih Or _
                     IstMotorbootPrivat Or _
                     IstSegelbootPrivat) _
                Then
                    If Not (value >= StaffelVon And value <= StaffelBis) Then
                        LadeBeitragssaetze()
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' A positive manual value is returned as the risk-2 amount itself, skipping the quantity, the
    ''' minimum and the absorption.
    ''' </summary>
    Public Property ManuellerBeitragssatzRisiko2 As Decimal = 0

    Public ReadOnly Property BeitragRisiko2() As Decimal
        Get
            ' Effective risk-2 amount. It is 0 with an alternative amount, a zero quantity, no
            ' second risk, or an invalid tariff.
            Dim tmpDbl As Decimal
            Dim [myBase] As Decimal

            '###################################################################
            ' keine Tarifierung wenn:
            '   Alternativberechnung vorhanden
            '   Risikosumme2 = 0
            '   wenn TarifierungBüropersonal = False
            '   TarifGueltig = False
            '###################################################################
            If (BeitragAlternativberechnung > 0) Or Risikosumme2 = 0 Or TarifierungBüropersonal = False Or TarifGueltig = False Then

                Return 0

            End If

            '###################################################################
            ' Beitrag
            '###################################################################
            If (ManuellerBeitragssatzRisiko2 > 0) Then

                Return ManuellerBeitragssatzRisiko2

            End If

            tmpDbl = Risikosumme2 * BeitragssatzRisiko2 * FaktorRisiko2

            ' For these two numbers the amount is set to 0. The "€" override further down still
            ' replaces it afterwards.
            If WNR = "943700" Or WNR = "943800" Then
                'KFZ-Betrags.
                'Wagnis 1 Kfz ohne Firmenwagen => 0
                tmpDbl = 0

            End If

            If WNR = "170900" Then
                tmpDbl = 0
            End If

            If DimensionBS2 = "€" Then
                tmpDbl = (BeitragssatzRisiko2) * FaktorRisiko2
            End If

            ' The risk-1 base is computed as in BeitragRisiko1, so this test agrees with the
            ' absorption there.
            [myBase] = Risikosumme1 * BeitragssatzRisiko1 * FaktorRisiko

            If DimensionBS = "€" Then
                [myBase] = BeitragssatzRisiko1 * FaktorRisiko
            End If

            '##############################################################

            If Not MindestbetragGegenGesamtbetrag Then
                If MindestbeitragRisiko1 > [myBase] Then
                    tmpDbl = 0
                End If
            Else
                ' Under the whole-amount rule the test uses the sum of both amounts. Risk 1 of 30,
                ' risk 2 of 15 and a minimum of 50 give 45 < 50, so risk 2 drops to 0 and
                ' BeitragRisiko1 returns 50.
                If MindestbeitragRisiko1 > (tmpDbl + [myBase]) Then
                    tmpDbl = 0
                End If
            End If

            ' The risk-2 minimum still acts as a floor after absorption, so a zeroed amount
            ' becomes MindestbeitragRisiko2.
            If tmpDbl < MindestbeitragRisiko2 Then
                Return MindestbeitragRisiko2
            Else
                Return tmpDbl
            End If

        End Get

    End Property

    ''' <summary>
    ''' List-price counterpart of BeitragRisiko2; it ignores the alternative amount and the manual
    ''' values.
    ''' </summary>
    Public ReadOnly Property BeitragRisiko2Tarif() As Decimal
        Get
            Dim tmpDbl As Decimal
            Dim [myBase] As Decimal

            '###################################################################
            ' Keine Tarifierung wenn:
            '   wenn Risikosumme_ = 0
            '   wenn TarifierungBüropersonal = False
            '   wenn TarifGueltig = False
            '###################################################################
            If Risikosumme2 = 0 Or TarifierungBüropersonal = False Or TarifGueltig = False Then

                Return 0

            End If

            '###################################################################
            ' Beitrag
            '###################################################################


            tmpDbl = Risikosumme2 * BeitragssatzRisiko2Tarif * FaktorRisiko2

            If WNR = "943700" Or WNR = "943800" Then

                ' For these numbers the tariff amount counts started blocks of 18 without a
                ' factor. A capped quantity of 100 gives ceil(5.56) = 6 times the rate.
                tmpDbl = Math.Ceiling(Risikosumme2 / 18) * BeitragssatzRisiko2Tarif

            End If

            If WNR = "170900" Then
                tmpDbl = 0
            End If

            If DimensionBS2 = "€" Then
                tmpDbl = BeitragssatzRisiko2Tarif * FaktorRisiko2
            End If

            [myBase] = Risikosumme1 * BeitragssatzRisiko1Tarif * FaktorRisiko

            If DimensionBS = "€" Then
                [myBase] = BeitragssatzRisiko1Tarif * FaktorRisiko
            End If

            If Not MindestbetragGegenGesamtbetrag Then

                ' Mirrors the absorption test in BeitragRisiko1Tarif: once risk 1 has taken this
                ' amount over, it is dropped here.
                If MindestbeitragRisiko1Tarif > [myBase] Then
                    tmpDbl = 0
                End If

                ' A negative amount is raised to 0 only in this branch.
                If tmpDbl < 0 Then
                    tmpDbl = 0
                End If
            Else

                If MindestbeitragRisiko1Tarif > (tmpDbl + [myBase]) Then
                    tmpDbl = 0
                End If
            End If

            If tmpDbl < MindestbeitragRisiko2Tarif Then
                Return MindestbeitragRisiko2Tarif
            Else
                Return tmpDbl
            End If

        End Get

    End Property

    ''' <summary>
    ''' Reloads the rows for the current Betriebsart and selects one of them. It is called from the
    ''' Betriebsart setter and the two Risikosumme setters. It clears the row fields first, then
    ''' walks every matching element in document order.
    ''' </summary>
    Private Sub LadeBeitragssaetze()
        Dim nTmpRS1, nTmpRS2 As Decimal

        Dim XPathNL As XPathNodeIterator
        Dim Nav As XPathNavigator

        Dim xmlDoc As XmlDocument
        ' The file name comes from mdlCommonFunction. The string that GetEncryptedString returns
        ' for it is parsed as XML with no resolver, so external references are not resolved.
        Dim sFilename = mdlCommonFunction.FileHaftTarif()

        xmlDoc = New XmlDocument
        xmlDoc.XmlResolver = Nothing
        xmlDoc.LoadXml(GetEncryptedString(sFilename))
        Nav = xmlDoc.CreateNavigator

        ' Selects every row carrying the exact Betriebsart name. Several rows for one name act as
        ' bands or as add-on parts.
        XPathNL = Nav.Select(String.Format("/Risiko/Betriebsart[@Name='{0}']", Betriebsart))

        Dim alphaWNR As String
        Dim sBSRS1, sMBRS1, sBSRS2, sMBRS2 As String

        'Zurücksetzen
        TarifGueltig = False
        ' With TarifGueltig False, the loop sets it True only when it accepts a row.
        ResetRisiko()

        Do While XPathNL.MoveNext()

            ' Every attribute read starts from a fresh clone, because MoveToAttribute moves the
            ' navigator onto the attribute. When the attribute is missing, the navigator stays on
            ' the element and Value returns the element's text.
            Dim aNavigator As XPathNavigator = XPathNL.Current.Clone


            aNavigator.MoveToAttribute("WNR", "")
            Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
            ' WNR, Ziffer, HaftTitel, WagnisInfo and Staffel are read from every row visited,
            ' before the band test, so Ziffer, HaftTitel and WagnisInfo end up holding the last
            ' row's values. The property WNR is assigned only for an accepted row.
            alphaWNR = aNavigator.Value

            aNavigator = XPathNL.Current.Clone
            aNavigator.MoveToAttribute("Ziffer", "")
            Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
            Ziffer = aNavigator.Value

            aNavigator = XPathNL.Current.Clone
            aNavigator.MoveToAttribute("Antragstitel", "")
            Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
            HaftTitel = aNavigator.Value

            aNavigator = XPathNL.Current.Clone
            aNavigator.MoveToAttribute("Info", "")
            Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
            WagnisInfo = aNavigator.Value

            aNavigator = XPathNL.Current.Clone
            aNavigator.MoveToAttribute("Staffel", "")
            Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
            ' Staffel marks a banded row. CDec raises on a bound that is not numeric.
            Staffel = aNavigator.Value = "X"

            If Staffel = True Then
                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("StaffelVon", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                nTmpRS1 = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("StaffelBis", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                nTmpRS2 = CDec(aNavigator.Value)

            Else
                ' For an unbanded row the stored bounds are cleared.
                StaffelVon = 0
                StaffelBis = 0

            End If

            Dim myStaffel As Decimal

            ' The band is matched on the Risikosumme1 getter, which is capped at 30 for
            ' agriculture, or on the Risikosumme2 getter for the four boat types.
            myStaffel = Risikosumme1

            If Betriebsart = "Bootsverleih Motorboote" Or Betriebsart = "Bootsverleih Segelboote" Or Betriebsart = "privat genutzte Wasserfahrzeuge: Motorboote" Or Betriebsart = "privat genutzte Wasserfahrzeuge: Segelboote" Then
                myStaffel = Risikosumme2

            End If

            ' A row is accepted when it is unbanded or its band holds the quantity, bounds
            ' inclusive. With bands 0–50 and 50–100, a quantity of 50 matches both, and the later
            ' row overwrites the earlier one.
            If Not Staffel _
            Or (Staffel And myStaffel >= nTmpRS1 And myStaffel <= nTmpRS2) Then

                StaffelVon = nTmpRS1
                StaffelBis = nTmpRS2

                ' Goes through the WNR setter into m_sWNR; the getter may then report a successor
                ' number.
                WNR = alphaWNR

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Saisonbetrieb", "")
                SaisonbetriebMoeglich = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Selbstbehalte", "")
                SelbstbehaltMoeglich = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Saisonbetrieb", "")
                SaisonbetriebMoeglich = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Restauration", "")
                Restaurationsbetrieb = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Beherbergung", "")
                Beherbergungsbetrieb = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("PrivatGewerblich", "")
                ' PrivatGewerblich "P" or "G" sets exactly one of the two flags; any other value
                ' leaves both False.
                PrivatesRisiko = aNavigator.Value = "P"
                GewerblichesRisiko = aNavigator.Value = "G"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR300100", "")
                WNR300100 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR301000", "")
                WNR301000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR900100", "")
                WNR900100 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR002400", "")
                WNR002400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR630802", "")
                WNR630802 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR630803", "")
                WNR630803 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR630900", "")
                WNR630900 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR661300", "")
                WNR661300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR608000", "")
                WNR608000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR607100Tankstellen", "")
                WNR607100Tankstellen = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR607100Garagen", "")
                WNR607100Garagen = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR300102", "")
                WNR300102 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR301006", "")
                WNR301006 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR124000", "")
                WNR124000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR124200", "")
                WNR124200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR300200", "")
                WNR300200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR419200", "")
                WNR419200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR002600", "")
                WNR002600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR441101_443100", "")
                WNR441101_443100 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR449100", "")
                WNR449100 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR423200", "")
                WNR423200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR423300", "")
                WNR423300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR425200", "")
                WNR425200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR425300", "")
                WNR425300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR465702", "")
                WNR465702 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR465701", "")
                WNR465701 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR496200", "")
                WNR496200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR400111", "")
                WNR400111 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR465800", "")
                WNR465800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR465801", "")
                WNR465801 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR464300", "")
                WNR464300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR300700", "")
                WNR300700 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302606", "")
                WNR302606 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302602", "")
                WNR302602 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302603", "")
                WNR302603 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302801", "")
                WNR302801 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302604", "")
                WNR302604 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR302605", "")
                WNR302605 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR461300", "")
                WNR461300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR235800", "")
                WNR235800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR238701", "")
                WNR238701 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR240200", "")
                WNR240200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR240600", "")
                WNR240600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR183000", "")
                WNR183000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR900100_TII", "")
                WNR900100_TII = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR901003", "")
                WNR901003 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR110700", "")
                WNR110700 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR706400", "")
                WNR706400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR706800", "")
                WNR706800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR707000", "")
                WNR707000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR707900", "")
                WNR707900 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR197000", "")
                WNR197000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR159901", "")
                WNR159901 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR466600", "")
                WNR466600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR801001", "")
                WNR801001 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR466700", "")
                WNR466700 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR464000", "")
                WNR464000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR138200", "")
                WNR138200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR465600", "")
                WNR465600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR420100", "")
                WNR420100 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNRx00001", "")
                WNRx00001 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNRx00002", "")
                WNRx00002 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR140800", "")
                WNR140800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR196400", "")
                WNR196400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR152407", "")
                WNR152407 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969000", "")
                WNR969000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969400", "")
                WNR969400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969500", "")
                WNR969500 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969200", "")
                WNR969200 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969600", "")
                WNR969600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969700", "")
                WNR969700 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969800", "")
                WNR969800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR969900", "")
                WNR969900 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR945400", "")
                WNR945400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR947400", "")
                WNR947400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR947500", "")
                WNR947500 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR947600", "")
                WNR947600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR947700", "")
                WNR947700 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR944800", "")
                WNR944800 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR945000", "")
                WNR945000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR946300", "")
                WNR946300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR306201", "")
                WNR306201 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR306301", "")
                WNR306301 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR392601", "")
                WNR392601 = aNavigator.Value = "X"


                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR462400", "")
                WNR462400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR462500", "")
                WNR462500 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR136400", "")
                WNR136400 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR136600", "")
                WNR136600 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR950101", "")
                WNR950101 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR950102", "")
                WNR950102 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR951001", "")
                WNR951001 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR951002", "")
                WNR951002 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR951500", "")
                WNR951500 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR956701", "")
                WNR956701 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR954701", "")
                WNR954701 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR953901", "")
                WNR953901 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR953902", "")
                WNR953902 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR953903", "")
                WNR953903 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR956501", "")
                WNR956501 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR956502", "")
                WNR956502 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR495000", "")
                WNR495000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR021000_031000", "")
                WNR021000_031000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNRWHG_Anlagendeckung", "")
                WNRWHGAnlagendeckung = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR115101", "")
                WNR115101 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR115102", "")
                WNR115102 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR873200_2000", "")
                WNR873200_2000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR873200_3000", "")
                WNR873200_3000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR873300", "")
                WNR873300 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("WNR877000", "")
                WNR877000 = aNavigator.Value = "X"

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Tarifbezeichnung", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                Tarifbezeichnung = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Tarif", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                Tarif = aNavigator.Value

                ' No branches are allowed for 465801, tariffs VIII, II, XIII and XIV, XII with
                ' Ziffer starting 2 or 3, and I-7 with Ziffer starting 1. Or does not
                ' short-circuit, so the Substring calls run for every accepted row.
                DarfFilialen = Not (WNR = "465801" Or _
                    Tarif = "VIII" Or _
                    IstLandwirtschaft Or _
                    Tarif = "XIII" Or _
                    Tarif = "XIV" Or _
                    (Tarif = "XII" And (Ziffer.Substring(0, 1) = "2" Or Ziffer.Substring(0, 1) = "3")) Or _
                    (Tarif = "I-7" And (Ziffer.Substring(0, 1) = "1")))

                ' Extended product liability is offered for I-1 to I-4, except WNR 104600 and
                ' 137400.
                KannErwProdHaft = (Tarif = "I-1" Or Tarif = "I-2" Or Tarif = "I-3" Or Tarif = "I-4") _
                    And Not (WNR = "104600") _
                    And Not (WNR = "137400")

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Produktbeschreibung", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                ' Goes through the setter; the getter still returns its fixed code while
                ' ErweiterteProdukthaftpflicht is set.
                Produktbeschreibung = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Mengeneinheit", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                Mengeneinheit = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("Mengeneinheit2", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                Mengeneinheit2 = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("DimensionRisiko", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                DimensionRisiko = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("DimensionBS", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                DimensionBS = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("FaktorRisiko", "")
                Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                ' CDec needs a numeric attribute. The second-risk unit and factor are read only
                ' when Mengeneinheit2 is not empty.
                FaktorRisiko = CDec(aNavigator.Value)

                ' Without a second unit, the second-risk fields take neutral values and
                ' TarifierungBüropersonal becomes False below.
                If Mengeneinheit2 <> "" Then
                    aNavigator = XPathNL.Current.Clone
                    aNavigator.MoveToAttribute("DimensionRisiko_2", "")
                    Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                    DimensionRisiko2 = aNavigator.Value

                    aNavigator = XPathNL.Current.Clone
                    aNavigator.MoveToAttribute("DimensionBS_2", "")
                    Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                    DimensionBS2 = aNavigator.Value

                    aNavigator = XPathNL.Current.Clone
                    aNavigator.MoveToAttribute("FaktorRisiko_2", "")
                    Debug.Print("{0} = {1}", aNavigator.Name, aNavigator.Value)
                    FaktorRisiko2 = CDec(aNavigator.Value)

                Else
                    DimensionRisiko2 = ""
                    DimensionBS2 = ""
                    FaktorRisiko2 = 1


                End If

                'Beitragssätze füllen
                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS21", "")
                sBSRS1 = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("MB21", "")
                sMBRS1 = aNavigator.Value


                ' The four attribute pairs fill array rows 0 to 3 in the order of
                ' VERSICHERSUMFANG. Values that are not numeric become 0.
                With HaftBeitragssatz(0)
                    If IsNumeric(sBSRS1) Then
                        .Beitragssatz = CDec(sBSRS1)

                    Else
                        .Beitragssatz = 0

                    End If

                    If IsNumeric(sMBRS1) Then
                        .Mindestbeitrag = CDec(sMBRS1)

                    Else
                        .Mindestbeitrag = 0

                    End If

                    ' A level counts as tariffable when it has either a rate or a minimum, so a
                    ' row with only a minimum still produces a premium.
                    .IstTarifierbar = .Beitragssatz <> 0 Or .Mindestbeitrag <> 0

                End With

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS2", "")
                sBSRS1 = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("MB2", "")
                sMBRS1 = aNavigator.Value

                With HaftBeitragssatz(1)
                    If IsNumeric(sBSRS1) Then
                        .Beitragssatz = CDec(sBSRS1)

                    Else
                        .Beitragssatz = 0

                    End If

                    If IsNumeric(sMBRS1) Then
                        .Mindestbeitrag = CDec(sMBRS1)

                    Else
                        .Mindestbeitrag = 0

                    End If

                    .IstTarifierbar = .Beitragssatz <> 0 Or .Mindestbeitrag <> 0

                End With

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS3", "")
                sBSRS1 = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("MB3", "")
                sMBRS1 = aNavigator.Value

                With HaftBeitragssatz(2)
                    If IsNumeric(sBSRS1) Then
                        .Beitragssatz = CDec(sBSRS1)

                    Else
                        .Beitragssatz = 0

                    End If

                    If IsNumeric(sMBRS1) Then
                        .Mindestbeitrag = CDec(sMBRS1)

                    Else
                        .Mindestbeitrag = 0

                    End If

                    .IstTarifierbar = .Beitragssatz <> 0 Or .Mindestbeitrag <> 0

                End With

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS5", "")
                sBSRS1 = aNavigator.Value

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("MB5", "")
                sMBRS1 = aNavigator.Value

                With HaftBeitragssatz(3)
                    If IsNumeric(sBSRS1) Then
                        .Beitragssatz = CDec(sBSRS1)

                    Else
                        .Beitragssatz = 0

                    End If

                    If IsNumeric(sMBRS1) Then
                        .Mindestbeitrag = CDec(sMBRS1)

                    Else
                        .Mindestbeitrag = 0

                    End If

                    .IstTarifierbar = .Beitragssatz <> 0 Or .Mindestbeitrag <> 0

                End With

                ' Risk 2 is priced only when the row names a second unit; otherwise the risk-2
                ' rate and minimum getters return 0.
                TarifierungBüropersonal = (Mengeneinheit2 <> "")

                ' Marks the reload as successful and suppresses the message after the loop.
                TarifGueltig = True

            ElseIf alphaWNR = "270200" Then
                'Beitragsbestandteil Risikowagnis 270200
                'BD:Beitrag je 1000 )(Bodenberechtigung je 1000 mal)
                'BLCost:Beitrag je 1000 )(Umbauter Raum 1000 m³ mal
                'BP10T:Beitrag je 1000 )(Personenbeförderung bis 10 T  mal
                'BP:Beitrag je 1000 )(Personenbeförderung  mal
                'BPros:Beitrag je 1000 )(Produktionsqm Fleischverarb. mal
                'BS12:Beitrag je 1000 )(Anzahl Filialen (1+ 2) mal
                'BS21:Beitrag je 1000 )(Büroangestellte t€ (1+ 2) mal
                'BS2:Beitrag je 1000 )(Büroangestellte t€  mal
                'BSPros:Beitrag je 1000 )(Produktionssumme Fleischverarb. t€   mal
                'BS:Beitrag je 1000 )(Bruttojahreslohnsumme  mal
                'Erläuterungen:
                'Bei PLUS-Deckung und Standard-Deckung wird dieses BW hinzugerechnet, sofern Risikosumme1 > 30 T-EUR
                aNavigator = XPathNL.Current.Clone
                ' Reached only for rows that fail the band test. A 270200 row supplies one add-on
                ' rate per coverage level, and CDec raises on any attribute that is not numeric.
                aNavigator.MoveToAttribute("BS21", "")
                Risiko270200(0).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS2", "")
                Risiko270200(1).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS3", "")
                Risiko270200(2).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS5", "")
                Risiko270200(3).Beitragssatz = CDec(aNavigator.Value)


            ElseIf alphaWNR = "270300" Then
                'Beitragsbestandteil Risikowagnis 270300
                aNavigator = XPathNL.Current.Clone
                ' Same for 270300, whose rates price the part of Risikosumme1 above 100.
                aNavigator.MoveToAttribute("BS21", "")
                Risiko270300(0).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS2", "")
                Risiko270300(1).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS3", "")
                Risiko270300(2).Beitragssatz = CDec(aNavigator.Value)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS5", "")
                Risiko270300(3).Beitragssatz = CDec(aNavigator.Value)

            End If

            ' Runs for every row visited, accepted or not, using the Mengeneinheit2 of the last
            ' accepted row. A value that is not numeric leaves the previous array entry in place.
            If Mengeneinheit2 <> "" Then
                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS21_2", "")
                sBSRS2 = aNavigator.Value
                If IsNumeric(sBSRS2) Then BueroBeitragssatz(0).Beitragssatz = CDec(sBSRS2)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS2_2", "")
                sBSRS2 = aNavigator.Value
                If IsNumeric(sBSRS2) Then BueroBeitragssatz(1).Beitragssatz = CDec(sBSRS2)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS3_2", "")
                sBSRS2 = aNavigator.Value
                If IsNumeric(sBSRS2) Then BueroBeitragssatz(2).Beitragssatz = CDec(sBSRS2)

                aNavigator = XPathNL.Current.Clone
                aNavigator.MoveToAttribute("BS5_2", "")
                sBSRS2 = aNavigator.Value
                If IsNumeric(sBSRS2) Then BueroBeitragssatz(3).Beitragssatz = CDec(sBSRS2)

            Else
                ' Without a second unit, all four second-risk rates are set to 0.
                BueroBeitragssatz(0).Beitragssatz = 0
                BueroBeitragssatz(1).Beitragssatz = 0
                BueroBeitragssatz(2).Beitragssatz = 0
                BueroBeitragssatz(3).Beitragssatz = 0

            End If


            ' Only the unit "Bruttojahreslohn-/-gehaltssumme Tiefbau" switches on the whole-amount
            ' minimum rule. The value is reassigned for every row visited.
            MindestbetragGegenGesamtbetrag = (Mengeneinheit2 = "Bruttojahreslohn-/-gehaltssumme Tiefbau")

        Loop

        ' The message appears only when no row was accepted and a real type was chosen, so the
        ' empty string and the placeholder text are skipped. The earlier row fields are already
        ' cleared at this point.
        If TarifGueltig = False And (Betriebsart <> "" And Betriebsart <> "Bitte wählen Sie...") Then

            RentadorMsgBox(String.Format("Es konnten keine gültigen Konditionen ermittelt werden.{0}Möglicherweise liegt bei Beitragsstaffeln die erfasste Menge oberhalb der Tarifierungsgrenze.", vbCrLf), _
                           MsgBoxStyle.Exclamation, _
                           "Bitte prüfen Sie Ihre Eingaben!")

        End If


    End Sub

    ''' <summary>
    ''' List-price base premium: the tariff amounts of both risks, without manual values, reductions
    ''' or the alternative amount.
    ''' </summary>
    Public Overrides ReadOnly Property GrundbeitragTarif() As Decimal
        Get

            GrundbeitragTarif = BeitragRisiko1Tarif + BeitragRisiko2Tarif

        End Get

    End Property

    ''' <summary>
    ''' Effective base premium. A positive BeitragAlternativberechnung sets both risk amounts to 0,
    ''' so this then equals the alternative amount.
    ''' </summary>
    Public Overrides ReadOnly Property Grundbeitrag() As Decimal
        Get
            Grundbeitrag = BeitragRisiko1 + BeitragRisiko2 + BeitragAlternativberechnung
        End Get
    End Property

    ''' <summary>
    ''' Adds the externally set extension amounts to the list-price base; Gesamtbeitrag adds the
    ''' same five amounts.
    ''' </summary>
    Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
        Get
            Return _
                GrundbeitragTarif + _
                BeitragDeckungserweiterungen + _
                BeitragProdukterweiterungen + _
                BeitragUSHUSV + _
                BeitragProdukthaftpflicht + _
                BeitragPrivateRisiken
        End Get

    End Property

    Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
        Get
            Gesamtbeitrag = Grundbeitrag + _
            BeitragDeckungserweiterungen + _
            BeitragProdukterweiterungen + _
            BeitragUSHUSV + _
            BeitragProdukthaftpflicht + _
            BeitragPrivateRisiken

        End Get

    End Property

    ''' <summary>
    ''' Set during the reload. When True, the risk-1 minimum is compared with the sum of both risks
    ''' instead of absorbing risk 2.
    ''' </summary>
    Private Property MindestbetragGegenGesamtbetrag As Boolean = False
    ''' <summary>
    ''' Decimal places for lowered rates in the two Calc functions; amounts there are always rounded
    ''' to 2 places.
    ''' </summary>
    Public Property Rundung As Short = 3

    ''' <summary>
    ''' Marks the product as active and tariffable, both of which NettojahresBeitrag requires, and
    ''' sets Spartenmindestbeitrag to 40.
    ''' </summary>
    Public Sub New()
        ProduktTarifierbar = True
        ProduktAktiv = True
        Spartenmindestbeitrag = 40
    End Sub

    Public Property BeitragDeckungserweiterungen As Decimal
    Public Property BeitragProdukterweiterungen As Decimal
    Public Property BeitragUSHUSV As Decimal
    Public Property BeitragProdukthaftpflicht As Decimal
    Public Property BeitragPrivateRisiken As Decimal

    ''' <summary>
    ''' Liability share without the environmental and private parts. Because it is typed Object, the
    ''' sum reaches callers boxed.
    ''' </summary>
    Public ReadOnly Property BeitragHaftpflicht() As Object
        Get
            Return Grundbeitrag + BeitragDeckungserweiterungen + BeitragProdukterweiterungen
        End Get
    End Property

    Public ReadOnly Property BruttojahresbeitragHaftpflicht() As Object
        Get
            ' Adds VersicherungssteuerSatz times the amount, rounded separately; 1000 at a rate of
            ' 0.2 gives 1200.
            Return BeitragHaftpflicht + Round(VersicherungssteuerSatz * BeitragHaftpflicht, 2)
        End Get
    End Property

    Public ReadOnly Property BruttojahresbeitragUSHUSV() As Object
        Get
            Return BeitragUSHUSV + Round(VersicherungssteuerSatz * BeitragUSHUSV, 2)
        End Get
    End Property

    Public ReadOnly Property BruttojahresbeitragPrivateRisiken() As Object
        Get
            Return BeitragPrivateRisiken + Round(VersicherungssteuerSatz * BeitragPrivateRisiken, 2)
        End Get
    End Property

    ''' <summary>
    ''' Equals Gesamtbeitrag less BeitragProdukthaftpflicht.
    ''' </summary>
    Public ReadOnly Property NettoGesamtBeitrag() As Object
        Get
            Return BeitragHaftpflicht + BeitragUSHUSV + BeitragPrivateRisiken
        End Get
    End Property

    ''' <summary>
    ''' Lowers a minimum premium by nSN while keeping it between the lowered minimum and the
    ''' original one. A zero minimum returns 0. When the partner's minimum nMB2 is 0, the partner's
    ''' amount is included in nRes; otherwise only the first risk counts.
    ''' </summary>
    Private Function CalcMindestbeitragAbgesenkt( _
        ByVal nQty As Decimal, ByVal nBS As Decimal, ByVal nMB As Decimal, ByVal nSN As Decimal, ByVal nScale As Decimal, _
        ByVal nQty2 As Decimal, ByVal nBS2 As Decimal, ByVal nMB2 As Decimal, ByVal nScale2 As Decimal) As Decimal
        Dim nRes As Decimal

        If nMB = 0 Then
            Return 0
        Else

            ' Since nMB is non-zero at this point, the condition comes down to nMB2 = 0.
            If ((nMB = 0) And (nMB2 <> 0)) Or ((nMB <> 0) And (nMB2 = 0)) Then
                nRes = Round(nQty * nScale * Round(nBS * (1 - nSN), Rundung), 2) + _
                    Round(nQty2 * nScale2 * Round(nBS2 * (1 - nSN), Rundung), 2)
            Else
                nRes = Round(nQty * nScale * Round(nBS * (1 - nSN), Rundung), 2)
            End If

            ' A negative nSN is a net surcharge, so the minimum simply rises: 150 with −0.1 gives
            ' 165.
            If nSN < 0 Then
                Return Round(nMB * (1 - nSN), 2)
            End If

            ' Example with nMB 150, nSN 0.1, rate 2 and factor 1. A quantity of 100 gives 180 and
            ' returns 150. A quantity of 80 gives 144, which lies between 135 and 150 and is
            ' returned. A quantity of 50 gives 90, so the floor of 135 is returned.
            If nRes > nMB Then
                Return nMB
            End If

            If nRes < Round(nMB * (1 - nSN), 2) Then
                Return Round(nMB * (1 - nSN), 2)
            End If

            Return nRes

        End If

    End Function

    ''' <summary>
    ''' Returns a lowered rate for one risk, such that the lowered amount does not fall below the
    ''' lowered minimum. When exactly one of the two minimums is non-zero they are pooled and the
    ''' partner's quantity and rate count; otherwise the partner is ignored.
    ''' </summary>
    Private Function CalcBeitragssatzAbgesenkt( _
        ByVal nQty As Decimal, ByVal nBS As Decimal, ByVal nMB As Decimal, ByVal nSN As Decimal, ByVal nScale As Decimal, _
        ByVal nQty2 As Decimal, ByVal nBS2 As Decimal, ByVal nMB2 As Decimal, ByVal nScale2 As Decimal) As Decimal
        Dim nBase, nBase2 As Decimal

        If (nMB = 0 And nMB2 <> 0) Or (nMB <> 0 And nMB2 = 0) Then
            nMB = nMB + nMB2

        Else
            nQty2 = 0
            nBS2 = 0
        End If

        nBase = Round(nQty * nScale * nBS, 2)
        nBase2 = Round(nQty2 * nScale2 * nBS2, 2)

        ' A net surcharge raises the rate directly: 2 with −0.1 gives 2.2.
        If nSN < 0 Then
            Return Round(nBS * (1 - nSN), Rundung)
        End If

        'Basissatz reicht nicht bis zur Mindestprämie
        If (nBase + nBase2) < Round(nMB * (1 - nSN), 2) Then
            ' With nMB 150, nSN 0.1, rate 2 and factor 1, a quantity of 60 gives a base of 120,
            ' below 135. The unlowered 2 is returned and the minimum governs the amount.
            Return nBS
        End If

        'Abgesenkter Beitrag liegt über dem Mindestbeitrag
        If (Round(nBase * (1 - nSN), 2) + Round(nBase2 * (1 - nSN), 2)) > nMB Then
            ' A quantity of 100 gives a base of 200, lowered to 180, which is above 150, so the
            ' full cut applies and the rate is 1.8.
            Return Round(nBS * (1 - nSN), Rundung)
        End If

        'Abgesenkte Beitragssätze reichen nur bis MB
        If (Round(nBase * (1 - nSN), 2) + Round(nBase2 * (1 - nSN), 2)) <= nMB _
        And (Round(nBase * (1 - nSN), 2) + Round(nBase2 * (1 - nSN), 2)) >= Round(nMB * (1 - nSN), 2) _
        Then
            ' A quantity of 80 gives a lowered 144, which lies between 135 and 150, so the full
            ' cut still applies.
            Return Round(nBS * (1 - nSN), Rundung)

        End If

        ' Remaining case: the lowered amount would fall below 135 although the base is above it,
        ' so the rate is cut only down to the floor. A quantity of 70 gives a base of 140, a
        ' factor of 135 / 140 = 0.9643 and a rate of Round(2 × 0.9643, 3) = 1.929, which prices at
        ' about 135.
        If (nBase + nBase2) <> 0 Then

            Dim nSatz As Decimal

            'hier wird der Beitragssatz abgesenkt.
            nSatz = Round(nMB * (1 - nSN), 2) / (nBase + nBase2)

            Return Round(nBS * nSatz, Rundung)

        Else

            Return 0

        End If

    End Function


    '################################################################################
    ' Name der Property: NettojahresBeitrag
    ' Zweck: Beitrag, der sich aus der Summe ohne Prozente berechnet
    ' es werden alle Nachlässe abgezogen
    '
    ' Rückgabewert: Decimal
    '################################################################################

    Public Overrides ReadOnly Property NettojahresBeitrag() As Decimal
        Get
            ' Only an active, tariffable product reports a net annual premium; the deducted
            ' amounts come from the base class.
            If ProduktAktiv And ProduktTarifierbar Then
                Return NettoPraemie - BuendelnachlassBetrag - ExistenzgruendernachlassBetrag - DauernachlassBetrag

            Else

                Return 0

            End If

        End Get

    End Property

End Class
