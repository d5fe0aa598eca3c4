' Felder und Steuerelemente von ucAllgemeineFragenHaft, die die Designer-Teile anlegen oder der Code nutzt, aber kein Teil deklariert.
Partial Class ucAllgemeineFragenHaft

    Private components As System.ComponentModel.IContainer
    ' Merker der Bereiche "Gehört dazu"
    Private m_bHatSubunternehmer, m_bHatFilialen, m_bHatBoote, m_bHatProdukthaft, m_bHatUmweltrisiken As Boolean
    Private m_bHatJagd, m_bHatAllgemeineAngaben, m_bHatRisikoanschrift, m_bHatVereinbarungen As Boolean

End Class
