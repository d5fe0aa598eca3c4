''' <summary>
''' ApplicationLevel as panelGUVVereine names it: GID is level 1.
''' </summary>
Public Enum EnumVermittlerLevel As Short
    GID = 1
End Enum
