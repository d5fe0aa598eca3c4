Option Explicit On

''' <summary>
''' Schaltfläche für die Hauptaktion eines Bereichs (Auswählen, Hinzufügen, Übernehmen).
''' </summary>
Public Class genCommandPrioA
    Inherits DevExpress.XtraEditors.SimpleButton

End Class
