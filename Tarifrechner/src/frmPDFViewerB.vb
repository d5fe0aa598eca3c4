''' <summary>
''' Shows a PDF file in a child window of the main window (OpenPDFFile).
''' </summary>
Public Class frmPDFViewerB

    ''' <summary>
    ''' Opens sFile in the viewer. If the viewer refuses the file (no valid licence, not a PDF),
    ''' the reason is shown and the window stays empty.
    ''' </summary>
    Public Sub ShowFile(ByVal sFile As String)
        Try
            objViewer.SetLicenseNumber(LICENSE_GDPICTURE)
            If Not objViewer.DisplayFromFile(sFile) Then
                RentadorMsgBox(String.Format("Die PDF-Datei '{0}' kann nicht angezeigt werden.", sFile), MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
