' Felder und Steuerelemente von ucPanelUmwelthaftpflicht, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class ucPanelUmwelthaftpflicht

    Private components As System.ComponentModel.IContainer

End Class
