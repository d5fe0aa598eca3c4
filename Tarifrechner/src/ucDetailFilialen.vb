''' <summary>
''' Eine Filiale mit Anschrift (Haftpflicht: Allgemeine Fragen; Gewerbe: Versicherungsumfang Betrieb).
''' </summary>
Public Class ucDetailFilialen
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Straße, PLZ und Ort sind Pflicht. Mit bError werden sie in jedem Fall als fehlerhaft markiert.
    ''' </summary>
    Public Function ValidateObjekt(Optional ByVal bError As Boolean = False) As Boolean
        Return PruefeFelder(bError, txtFilialeStrasse, txtFilialePLZ, txtFilialeOrt)
    End Function

End Class
