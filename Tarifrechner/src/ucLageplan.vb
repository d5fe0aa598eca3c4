''' <summary>
''' Ein Eintrag des Lageplans (Versicherungsumfang Betrieb): Gebäude, Bauart und Abstand zum
''' nächsten Gebäude.
''' </summary>
Public Class ucLageplan
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
