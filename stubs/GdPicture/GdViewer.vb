' Stand-in for GdPicture's document viewer control (GdPicture.GdViewer): the members that
' mdlCommonFunction.PrintPDF and frmPDFViewerB call. A PDF renderer is a host program, so the
' stand-in opens the file, counts its pages and prints one plain page per PDF page.
' SetLicenseNumber is a licence check: no key is accepted; only a test may unlock the stand-in.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tarifrechner.Tests")>

Namespace Global.GdPicture

    Public Class GdViewer
        Inherits UserControl

        ' Set only by tests (Tarifrechner.Tests); nothing in the program sets it.
        Friend Shared UnlockedByTest As Boolean

        Private bUnlocked As Boolean
        Private sFile As String = ""
        Private iPageCount As Integer
        Private sStatus As String = ""
        Private sDocName As String = ""
        Private iFromPage As Integer = 1
        Private iToPage As Integer
        Private oSettings As New PrinterSettings

        Public Sub New()
            BackColor = Color.Gray
        End Sub

        ''' <summary>Licence check: refuses every key unless a test has unlocked the stand-in.</summary>
        Public Function SetLicenseNumber(ByVal sLicense As String) As Boolean
            bUnlocked = UnlockedByTest
            If Not bUnlocked Then sStatus = "Die Lizenznummer ist ungültig; der Viewer bleibt gesperrt."
            Invalidate()
            Return bUnlocked
        End Function

        ''' <summary>Number of pages of the displayed document; 0 when none is displayed.</summary>
        Public ReadOnly Property PageCount As Integer
            Get
                Return iPageCount
            End Get
        End Property

        ''' <summary>Opens a PDF file: True when it is displayed. A locked viewer displays nothing.</summary>
        Public Function DisplayFromFile(ByVal sPath As String) As Boolean
            sFile = "" : iPageCount = 0
            If Not bUnlocked Then
                sStatus = "Die Lizenznummer ist ungültig; der Viewer bleibt gesperrt."
            ElseIf Not File.Exists(sPath) Then
                sStatus = "Datei nicht gefunden: " & sPath
            Else
                Dim sRaw As String = System.Text.Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(sPath))
                If Not sRaw.StartsWith("%PDF") Then
                    sStatus = "Keine PDF-Datei: " & sPath
                Else
                    sFile = sPath
                    iPageCount = Math.Max(1, Regex.Matches(sRaw, "/Type\s*/Page(?![a-zA-Z])").Count)
                    iFromPage = 1 : iToPage = iPageCount
                    sStatus = String.Format("{0}{1}{2} Seite(n)", Path.GetFileName(sPath), vbNewLine, iPageCount)
                End If
            End If
            Invalidate()
            Return iPageCount > 0
        End Function

        Public Sub PrintSetDocumentName(ByVal sName As String)
            sDocName = sName
        End Sub

        Public Sub PrintSetActivePrinter(ByVal sPrinter As String)
            oSettings.PrinterName = sPrinter
        End Sub

        Public Function PrintGetPrinterSettings() As PrinterSettings
            Return oSettings
        End Function

        Public Sub PrintSetPrinterSettings(ByVal oPrinterSettings As PrinterSettings)
            oSettings = oPrinterSettings
        End Sub

        Public Sub PrintSetFromToPage(ByVal iFrom As Integer, ByVal iTo As Integer)
            iFromPage = iFrom : iToPage = iTo
        End Sub

        ''' <summary>Sends the pages FromPage to ToPage to the printer: True when a job was sent.</summary>
        Public Function Print() As Boolean
            If iPageCount = 0 Then Return False
            Dim iPage As Integer = Math.Max(1, iFromPage)
            Dim iLast As Integer = Math.Min(iPageCount, Math.Max(iToPage, iPage))
            Using oDoc As New PrintDocument
                oDoc.PrinterSettings = oSettings
                oDoc.DocumentName = If(sDocName = "", Path.GetFileName(sFile), sDocName)
                AddHandler oDoc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                               e.Graphics.DrawString(String.Format("{0} - Seite {1} von {2}", oDoc.DocumentName, iPage, iPageCount), Font, Brushes.Black, e.MarginBounds.Location)
                                               iPage += 1
                                               e.HasMorePages = iPage <= iLast
                                           End Sub
                oDoc.Print()
            End Using
            Return True
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, sStatus, Font, ClientRectangle, Color.White, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

    End Class

End Namespace
