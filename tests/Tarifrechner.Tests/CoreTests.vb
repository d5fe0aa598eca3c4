Public Class CoreTests
    <Fact>
    Public Sub Probe()
        Console.WriteLine("DIR=" & Tarifrechner.mdlCryptFiles.GetEncryptedString("/etc/hostname") & "|" & Tarifrechner.My.Application.Info.DirectoryPath)
    End Sub
End Class
