''' <summary>
''' Holds one rate row for a BANR (factor, exponent, sum bounds and zone and BU multipliers) and
''' turns an insured sum into a contribution rate. GetBeitragssatz fills the fields from a DataRow,
''' or resets them to their defaults when no row is given. BS then clamps the sum to the bounds,
''' divides it by one million and applies a power curve times the multipliers. GetBeitragssatz has
''' to run first, because a fresh or reset instance has Faktor 0 and so always yields rate 0.
''' </summary>
Public Class clsRisikoBeitragssatz

    Private Const NENNER As Decimal = 1000000
    Public Const Genauigkeit As Decimal = 5

    Property BANR As String
    Property Faktor As Decimal
    Property Exponent As Decimal
    Property Untergrenze As Decimal = 500000
    Property Obergrenze As Decimal = 16800000
    Property VKL As Decimal  'Vertragsklauseln => schweizZuschlag etc.
    Property Zone1 As String
    Property Zone2 As String
    Property ZonenFaktor As Decimal = 1
    Property BUFaktor As Decimal = 1  'Key das derzeit fuer eine richtige Berechnung des Beitragssatzes von BU-Daten gesetzt wird

    Public Sub ResetBeitragssatz()

        'BeiteragsSatz
        BANR = ""
        Faktor = 0
        Exponent = 0
        Untergrenze = 500000
        Obergrenze = 16800000
        VKL = 0 'Vertragsklauseln => schweizZuschlag etc.
        Zone1 = ""
        Zone2 = ""
        ZonenFaktor = 1
        BUFaktor = 1

    End Sub
    Public Sub GetBeitragssatz(sBANR As String, ByRef oRow As DataRow)
        BANR = sBANR
        If oRow Is Nothing Then
            ' BANR wurde nicht gefunden oder Fehlerhafter Download/Update des Tarifwerkes
            ResetBeitragssatz()
        Else

            Faktor = oRow.Item("Faktor")
            Exponent = oRow.Item("Exponent")
            Untergrenze = oRow.Item("Untergrenze")
            Obergrenze = oRow.Item("Obergrenze")

            ' Only VKL, ZonenFaktor and BUFaktor are checked with IsNumeric. A non-numeric cell
            ' such as DBNull falls back to 0, 1 and 1, the same values ResetBeitragssatz sets. The
            ' other columns are assigned unchecked, so an unconvertible value throws.
            If IsNumeric(oRow.Item("VKL")) Then
                VKL = oRow.Item("VKL")
            Else
                VKL = 0
            End If

            Zone1 = oRow.Item("Zone1")
            Zone2 = oRow.Item("Zone2")
            If IsNumeric(oRow.Item("ZonenFaktor")) Then
                ZonenFaktor = oRow.Item("ZonenFaktor")
            Else
                ZonenFaktor = 1
            End If
            If IsNumeric(oRow.Item("BUFaktor")) Then
                BUFaktor = oRow.Item("BUFaktor")
            Else
                BUFaktor = 1
            End If

        End If
    End Sub
    ''' <summary>
    ''' Keeps the sum inside the range from Untergrenze to Obergrenze. With the default bounds,
    ''' 300000 becomes 500000 and 20000000 becomes 16800000.
    ''' </summary>
    Private Function Berechnungssumme(ByVal yVSU As Decimal) As Decimal
        If yVSU < Untergrenze Then
            Return Untergrenze
        ElseIf yVSU > Obergrenze Then
            Return Obergrenze
        Else
            Return yVSU
        End If

    End Function
    Public Function BS(ByVal yVSU As Decimal) As Decimal

        ' With a sum of 2000000, Exponent 0.5, Faktor 2 and both multipliers 1, the result is
        ' 2^0.5 * 2 = 2.828427…, which rounds to 2.82843.
        Return Round((Berechnungssumme(yVSU) / NENNER) ^ Exponent * Faktor * ZonenFaktor * BUFaktor, 5)

    End Function

End Class
