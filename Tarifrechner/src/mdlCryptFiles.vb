''' <summary>
''' Reads the tariff and data files. No decryption scheme is known, so the files that ship with the
''' calculator are plain XML and their text is returned as it stands.
''' </summary>
Module mdlCryptFiles

    ''' <summary>
    ''' Returns the whole text of sFile. A missing file or an empty path throws, and the callers'
    ''' Catch blocks report it.
    ''' </summary>
    Public Function GetEncryptedString(ByVal sFile As String) As String
        Return My.Computer.FileSystem.ReadAllText(sFile)
    End Function

End Module
