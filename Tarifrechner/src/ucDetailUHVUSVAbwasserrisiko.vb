''' <summary>
''' Ein Abwasserrisiko (Wagnis 877000) mit Beschreibung und Beitrag.
''' </summary>
Public Class ucDetailUHVUSVAbwasserrisiko
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Eine begonnene Zeile braucht Beschreibung und Beitrag.</summary>
    Public Function ValidateObjekt() As Boolean
        If Not EingabeGemacht Then Return True
        Return PruefeFelder(False, memoWagnis, curBS)
    End Function

End Class
