' Felder und Steuerelemente von frmAntragHaft, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class frmAntragHaft

    Private components As System.ComponentModel.IContainer
    ' Merker: läuft gerade ein Wechsel des Hauptwagnisses
    Private bWagnisChanging As Boolean

End Class
