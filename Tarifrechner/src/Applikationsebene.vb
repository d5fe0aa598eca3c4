''' <summary>
''' Values of ApplicationLevel: 1 = GID, 2 = GSO, 3 = VFS.
''' </summary>
Public Enum Applikationsebene As Short
    GID = 1
    GSO = 2
    VFS = 3
End Enum
