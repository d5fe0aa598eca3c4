Option Explicit On

''' <summary>
''' Währungszeichen hinter einem Betragsfeld.
''' </summary>
Public Class genLabelEUR
    Inherits DevExpress.XtraEditors.LabelControl

    Public Sub New()
        MyBase.New()
        Text = "€"
    End Sub

End Class
