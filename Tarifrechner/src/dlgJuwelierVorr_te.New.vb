''' <summary>
''' Juwelier-Vorräte: die Designer-Teile haben keinen Konstruktor, ohne den die Eingabefelder
''' nicht angelegt würden.
''' </summary>
Partial Public Class dlgJuwelierVorräte
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
