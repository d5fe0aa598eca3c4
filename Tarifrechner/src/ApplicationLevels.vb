''' <summary>
''' ApplicationLevel under the names the Gebäude and GUV files use: RentadorID and GID are level 1.
''' </summary>
Public Enum ApplicationLevels As Short
    RentadorID = 1
    GID = 1
    GSO = 2
    VFS = 3
End Enum
