''' <summary>
''' Ein Boot im Antrag Haftpflicht (Bootsverleih, private Boote): Name, Registrierung, Motor.
''' </summary>
Public Class ucBoot
    Inherits ucDetailZeile

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Alle drei Angaben sind Pflicht; leere Felder werden markiert.</summary>
    Public Function ValidateObjekt() As Boolean
        Return PruefeFelder(False, txtName, txtRegistrierung, txtMotor)
    End Function

End Class
