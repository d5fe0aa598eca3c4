''' <summary>
''' Felder des Glas-Panels, die seine Teile benutzen, aber kein Teil deklariert.
''' </summary>
Partial Public Class panelGebäudeGlas

    Private components As System.ComponentModel.IContainer

End Class
