''' <summary>
''' Aufzählungen der Gewerbe- und Landwirtschaftsformulare.
''' </summary>
Module mdlEnumGewerbe

    ''' <summary>Anwendungsebene (ApplicationLevel) aus Sicht der Antragsformulare.</summary>
    Public Enum enumApplicationLevel As Short
        Vertriebsinnendienst = 1
        Untervertreter = 2
        Kunde = 3
    End Enum

End Module
