''' <summary>
''' Every group flag starts False, so a new instance selects no coverage.
''' </summary>
Public Class clsHaftDeckungskonzept
    ''' <summary>
    ''' BHV 01-02
    ''' </summary>
    ''' <remarks>Langzeitrisiken und  Umweltschäden</remarks>
    Public Property Gruppe_BHV01_02 As Boolean
    ''' <summary>
    ''' BHV 03
    ''' </summary>
    ''' <remarks>Umweltschäden</remarks>
    Public Property Gruppe_BHV03 As Boolean
    ''' <summary>
    ''' BHV 04-06
    ''' </summary>
    ''' <remarks>Einzelrisiken mit eigener Limite</remarks>
    Public Property Gruppe_BHV04_06 As Boolean
    ''' <summary>
    ''' Created with the object, whatever the value of Gruppe_BHV04_06.
    ''' </summary>
    Public BHV04 As New clsRisiko
    Public BHV05 As New clsRisiko
    Public BHV06 As New clsRisiko

End Class
