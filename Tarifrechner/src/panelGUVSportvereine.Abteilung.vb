Option Explicit On

Partial Public Class panelGUVSportvereine
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Eine geänderte Mitgliederzeile meldet alle Zeilen neu und aktualisiert den Hinweis, der
    ''' auch die Seite Leistungsumfang freigibt.
    ''' </summary>
    Private Sub DetailAbteilung_DataRowChanged2()
        RaiseDataChanged()
        RaiseEvent HinweisListe()
    End Sub

End Class
