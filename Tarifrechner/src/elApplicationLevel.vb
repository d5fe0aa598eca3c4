''' <summary>
''' ApplicationLevel as panelGUVAllgemeineFragen names it: GID is level 1.
''' </summary>
Public Enum elApplicationLevel As Short
    alGID = 1
End Enum
