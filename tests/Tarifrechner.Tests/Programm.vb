Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices
Imports Tarifrechner

''' <summary>Starts the calculator's globals as its Sub Main does, once, for the tests of every area.</summary>
Friend Module Programm
    Private mbGeladen As Boolean

    ''' <summary>
    ''' German formats, the application folder (My.Application is one per thread and under the
    ''' runner its entry assembly is the runner's: point it at Tarifrechner.dll) and the tariff data.
    ''' </summary>
    Friend Sub Starten()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Dim oFeld = GetType(ApplicationBase).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(f) f.FieldType Is GetType(AssemblyInfo))
        oFeld.SetValue(Tarifrechner.My.Application, New AssemblyInfo(GetType(mdlMain).Assembly))
        If Not mbGeladen Then
            mbGeladen = True
            TarifdatenLaden()
        End If
    End Sub
End Module
