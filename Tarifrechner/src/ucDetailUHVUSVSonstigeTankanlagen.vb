''' <summary>
''' Eine sonstige Anlage der Umwelthaftpflicht (auch als Deckungserweiterung) mit Beschreibung und Beitrag.
''' </summary>
Public Class ucDetailUHVUSVSonstigeTankanlagen
    Inherits ucDetailZeile

    Public Property IsDeckungserweiterung As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        cmbArt.Properties.Items.AddRange(New String() {"Oberirdische Anlage", "Unterirdische Anlage", "Abscheider", "Sonstige Anlage"})
    End Sub

    ''' <summary>Eine begonnene Zeile braucht Art und Beschreibung.</summary>
    Public Function ValidateWagnis() As Boolean
        If Not EingabeGemacht Then Return True
        Return PruefeFelder(False, cmbArt, memoWagnis)
    End Function

End Class
