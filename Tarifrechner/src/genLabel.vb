Option Explicit On

''' <summary>
''' Beschriftung der Eingabemasken.
''' </summary>
Public Class genLabel
    Inherits DevExpress.XtraEditors.LabelControl

End Class
