''' <summary>
''' Sanduhr während längerer Berechnungen: Start zeigt sie, Finish stellt den Standardzeiger wieder her.
''' </summary>
Public Module WaitCursor

    Public Sub Start()
        Cursor.Current = Cursors.WaitCursor
    End Sub

    Public Sub Finish()
        Cursor.Current = Cursors.Default
    End Sub

End Module
