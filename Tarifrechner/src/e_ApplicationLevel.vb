''' <summary>
''' ApplicationLevel as the GUV and Haft panels name it. Entries marked gid="X" belong to the GID
''' tariff and are offered only at level 1 (as in clsHaftBetriebsarten), hence NotRentadorTarif = 1.
''' </summary>
Public Enum e_ApplicationLevel As Short
    GID = 1
    NotRentadorTarif = 1
End Enum
