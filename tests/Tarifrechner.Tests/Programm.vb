Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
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

    ''' <summary>Answers the next RentadorMsgBox (dlgMessage) with OK, as its OK button does, after pPruefen has read it.</summary>
    Friend Sub MeldungBeantworten(pPruefen As Action(Of dlgMessage))
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick, Sub()
                                    Dim dlg = Application.OpenForms.OfType(Of dlgMessage)().FirstOrDefault(Function(f) f.Visible)
                                    If dlg Is Nothing Then Return
                                    oTimer.Dispose()
                                    pPruefen(dlg)
                                    dlg.DialogResult = DialogResult.OK
                                End Sub
        oTimer.Start()
    End Sub
End Module

''' <summary>
''' While it lives, answers every message of the program (RentadorMsgBox's dlgMessage with cmdOK, or
''' cmdCancel where bOK is False; a plain MsgBox with its last button) and notes its text.
''' </summary>
Friend Class Meldungen
    Implements IDisposable
    Friend ReadOnly Texte As New List(Of String)
    Private ReadOnly m_oTimer As New System.Windows.Forms.Timer With {.Interval = 50}

    Friend Sub New(Optional bOK As Boolean = True)
        AddHandler m_oTimer.Tick,
            Sub()
                For Each dlg In Application.OpenForms.OfType(Of dlgMessage)().Where(Function(f) f.Visible).ToList()
                    Texte.Add(dlg.lblMessage.Text)
                    If bOK Then dlg.cmdOK.PerformClick() Else dlg.cmdCancel.PerformClick()
                Next
                For Each frm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                    Texte.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(frm)))
                    frm.Controls.OfType(Of Button)().Last().PerformClick()
                Next
            End Sub
        m_oTimer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_oTimer.Dispose()
    End Sub
End Class
