''' <summary>
''' Ein sonstiges Umweltrisiko mit Menge und Beitrag.
''' </summary>
Public Class ucDetailUHVUSVSonstigeUmweltrisiken
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        cmbWagnis.Properties.Items.AddRange(New String() {"Abwasseranlagen", "Lagerung wassergefährdender Stoffe", "Sonstige Umweltrisiken"})
    End Sub

    ''' <summary>Eine begonnene Zeile braucht Wagnis, Menge und Beitrag.</summary>
    Public Function ValidateObjekt() As Boolean
        If Not EingabeGemacht Then Return True
        Return PruefeFelder(False, cmbWagnis, intMenge, curBS)
    End Function

End Class
