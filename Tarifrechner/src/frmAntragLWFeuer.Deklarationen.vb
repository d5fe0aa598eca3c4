''' <summary>
''' Konstanten und Felder der Landwirtschaftlichen Versicherung, die der Code nutzt, aber kein Teil
''' der Klasse deklariert.
''' </summary>
Partial Public Class frmAntragLWFeuer

#Region "Konstanten"
    ' Kurzzeichen der Sparte Feuer und Zusatz für Beiträge mit Betriebsunterbrechung
    Private Const FEUER As String = "F"
    Private Const BU As String = " + BU"

    ''' <summary>Zahlungsweise als Anzahl der Zahlungen im Jahr (wie Zahlungsweise).</summary>
    Public Enum MyEnum As Short
        jaehrlich = 1
        halbjaehrlich = 2
        vierteljaehrlich = 4
        monatlich = 12
    End Enum
#End Region

#Region "Felder"
    Private bIsLoading As Boolean = False
    ' Sicherungsklasse
    Private m_SK As Short
    ' Pauschaldeklaration Feuer-BU (im Tarif ohne eigene Klauseln)
    Private oDT_F_BU As New DataTable
#End Region

End Class
