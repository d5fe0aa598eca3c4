' Felder und Steuerelemente von ucPanelDeckungserweiterungen, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class ucPanelDeckungserweiterungen

    Private components As System.ComponentModel.IContainer
    Private m_bHatAusschlandsschäden As Boolean

End Class
