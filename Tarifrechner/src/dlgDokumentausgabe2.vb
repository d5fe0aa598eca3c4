''' <summary>
''' Dokumentausgabe der Produkte (Druckprozess): fragt Dateiname, Anlagen und Ausgabeart ab und
''' gibt danach mit DoDocument die erzeugten PDF-Dateien aus (speichern, drucken, per E-Mail).
''' Ohne Ausgabeart zeigt der Aufrufer nur die Vorschau.
''' </summary>
Public Class dlgDokumentausgabe2

#Region "Eigenschaften"
    Public Property DefaultOutFolder As String = ""
    Public Property NewFileName As String = ""
    ''' <summary>Nur das Hauptdokument, ohne Anlagen (z. B. Rechenweg).</summary>
    Public Property SingleFile As Boolean
    ''' <summary>Ordner für das Speichern; leer = nicht speichern.</summary>
    Public Property BaseFolder As String = ""
    Public Property Vorgangsnummer As String = ""
    Public Property Vorgangsname As String = ""
    Public Property PDFTempFile As String = ""
    Public Property PDFTempFile2 As String = ""
    Public Property PDFTempFile3 As String = ""
    ''' <summary>Zusatzdokumente je Person ab Index 1; Personen(i) gehört zu PDFTempFiles(i).</summary>
    Public PDFTempFiles() As String
    Public Personen() As String

    Private ReadOnly m_lstAnlagen As New List(Of String)
    ''' <summary>Die ausgegebenen Dateien unter ihrem Namen im Ausgabeordner.</summary>
    Private ReadOnly m_lstAusgabe As New List(Of String)
#End Region

#Region "Anlagen"
    ''' <summary>Wählbare Anlage, nicht vorausgewählt.</summary>
    Public Sub AddFile(ByVal sFile As String)
        If Not m_lstAnlagen.Contains(sFile) Then
            m_lstAnlagen.Add(sFile)
            lstAnlagen.Items.Add(IO.Path.GetFileName(sFile), False)
        End If
    End Sub

    ''' <summary>Gewählte Anlage: erscheint angehakt.</summary>
    Public Sub AddFile2(ByVal sFile As String)
        Dim i As Integer = m_lstAnlagen.IndexOf(sFile)
        If i < 0 Then
            m_lstAnlagen.Add(sFile)
            lstAnlagen.Items.Add(IO.Path.GetFileName(sFile), True)
        Else
            lstAnlagen.SetItemChecked(i, True)
        End If
    End Sub
#End Region

#Region "Dialog"
    Private Sub dlgDokumentausgabe2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtDateiname.Text = NewFileName
        lblAnlagen.Visible = Not SingleFile
        lstAnlagen.Visible = Not SingleFile
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If txtDateiname.Text.Trim = "" Then
            RentadorMsgBox("Bitte geben Sie einen Dateinamen an!", MsgBoxStyle.Exclamation)
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        NewFileName = txtDateiname.Text.Trim
    End Sub
#End Region

#Region "Ausgabe"
    ''' <summary>
    ''' Legt die erzeugten PDF-Dateien unter ihrem Namen ab (beim Speichern im gewählten Ordner, sonst
    ''' in einem temporären) und druckt bzw. versendet sie, wie angehakt.
    ''' </summary>
    Public Sub DoDocument()
        Dim sOrdner As String
        Dim sBasis As String

        m_lstAusgabe.Clear()
        If Not (chkSave.Checked Or chkPrint.Checked Or chkMail.Checked) Then Exit Sub

        Try
            If chkSave.Checked And BaseFolder <> "" Then
                sOrdner = ValidPath(BaseFolder)
            Else
                sOrdner = ValidPath(String.Format("{0}Dokumentausgabe {1}", My.Computer.FileSystem.SpecialDirectories.Temp & "\", ValidateFilename(Vorgangsnummer, "")))
            End If
            sBasis = ValidateFilename(IO.Path.GetFileNameWithoutExtension(NewFileName), "")

            Ausgeben(PDFTempFile, sOrdner & sBasis & ".pdf")
            If Not SingleFile Then
                Ausgeben(PDFTempFile2, String.Format("{0}{1} (2).pdf", sOrdner, sBasis))
                Ausgeben(PDFTempFile3, String.Format("{0}{1} (3).pdf", sOrdner, sBasis))
                If PDFTempFiles IsNot Nothing Then
                    For i As Integer = 1 To PDFTempFiles.Length - 1
                        Ausgeben(PDFTempFiles(i), String.Format("{0}{1} {2}.pdf", sOrdner, sBasis, Personen(i)))
                    Next
                End If
                For i As Integer = 0 To m_lstAnlagen.Count - 1
                    If lstAnlagen.GetItemChecked(i) Then Ausgeben(m_lstAnlagen(i), sOrdner & IO.Path.GetFileName(m_lstAnlagen(i)))
                Next
            End If

            If chkPrint.Checked Then
                Dim iKopien As Integer
                Dim sDrucker As String = GetPrinterDevice(iKopien)
                For iKopie As Integer = 1 To iKopien
                    For Each sDatei As String In m_lstAusgabe
                        PrintPDF(sDatei, , sDrucker)
                    Next
                Next
            End If

            If chkMail.Checked And m_lstAusgabe.Count > 0 Then
                Dim oMail As New SendFileTO.MAPI
                For Each sDatei As String In m_lstAusgabe
                    oMail.AddAttachment(sDatei)
                Next
                oMail.SendMailPopup(String.Format("Vorgang {0} {1}", Vorgangsnummer, Vorgangsname).Trim, "")
            End If
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub

    ''' <summary>Kopiert eine erzeugte Datei unter ihren Ausgabenamen; leere oder fehlende Dateien entfallen.</summary>
    Private Sub Ausgeben(ByVal sQuelle As String, ByVal sZiel As String)
        If sQuelle = "" OrElse Not IO.File.Exists(sQuelle) OrElse New IO.FileInfo(sQuelle).Length = 0 Then Exit Sub
        My.Computer.FileSystem.CopyFile(sQuelle, sZiel, True)
        m_lstAusgabe.Add(sZiel)
    End Sub
#End Region

End Class
