''' <summary>
''' Felder der allgemeinen Fragen (Gebäude), die ihre Teile benutzen, aber kein Teil deklariert.
''' </summary>
Partial Public Class panelGebäudeAllgemeineFragen

    Private components As System.ComponentModel.IContainer

    Private bIsLoading As Boolean

End Class
