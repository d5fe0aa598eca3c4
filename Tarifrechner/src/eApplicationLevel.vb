''' <summary>
''' Anwendungsebenen, gegen die die Geschäftsversicherung ApplicationLevel prüft (GID = 1 wie
''' Applikationsebene.GID). Direktvertrieb und Skizzenpapier sind eigene Ebenen, die diese Ausgabe
''' nicht vergibt (ApplicationLevel 1 bis 3).
''' </summary>
Public Enum eApplicationLevel As Short
    GID = 1
    DIREKT = 4
    Skizzenpapier = 5
End Enum
