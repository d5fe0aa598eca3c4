''' <summary>
''' ApplicationLevel as frmAntragHaft names it: DialogGID is level 1.
''' </summary>
Public Enum ApplicationLevelEnum As Short
    DialogGID = 1
End Enum
