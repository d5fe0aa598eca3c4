Option Explicit On

''' <summary>
''' Optionsgruppe der Eingabemasken (Auswahl über SelectedIndex, -1 = keine Auswahl).
''' </summary>
Public Class genOptionBox
    Inherits DevExpress.XtraEditors.RadioGroup

End Class
