Partial Class panelSparteGlas

    ' Steuerelemente, die der Designer erzeugt, aber kein Teil deklariert
    Private components As System.ComponentModel.IContainer
End Class
