''' <summary>
''' Ein mitversichertes Auslandsrisiko mit Umsatz, Beitragssatz (‰ vom Umsatz) und Mindestbeitrag.
''' </summary>
Public Class ucDetailAuslandsschaeden
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        cmbWagnis.Properties.Items.AddRange(New String() {"Export USA/Kanada", "Export weltweit ohne USA/Kanada", "Tätigkeiten im Ausland", "Niederlassungen im Ausland"})
    End Sub

    Public Sub ResetEingaben()
        ResetValues()
    End Sub

    ''' <summary>Eine begonnene Zeile braucht Wagnis, Umsatz und Beitragssatz.</summary>
    Public Function ValidateWagnis() As Boolean
        If Not EingabeGemacht Then Return True
        Return PruefeFelder(False, cmbWagnis, curUmsatz, curBS)
    End Function

End Class
