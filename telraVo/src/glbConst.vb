''' <summary>
''' Holds the application title used as a caption text by other code.
''' </summary>
Module glbConst
   Public Const APPL_TITLE As String = "hi MidaVio"
End Module
