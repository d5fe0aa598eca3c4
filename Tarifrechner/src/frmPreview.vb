''' <summary>
''' Vorschau eines Dokuments (clsRepotFields.PrintRTF*, Ausgabe 0): zeigt die Seiten des
''' PrintingSystem1, in das der Aufrufer seinen Link einhängt und das Dokument erzeugt.
''' </summary>
Public Class frmPreview

End Class
