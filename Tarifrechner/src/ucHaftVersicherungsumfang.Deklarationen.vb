' Felder und Steuerelemente von ucHaftVersicherungsumfang, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class ucHaftVersicherungsumfang

    Private components As System.ComponentModel.IContainer
    Private m_bDarfFilalien, m_bHatWagnis2, m_bInnendienst As Boolean

End Class
