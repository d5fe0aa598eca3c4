' Fills RTF templates with the data of an application form and hands the result to an editor
' window, a print preview, a printer or a PDF file. Each Process function follows the same order.
' It loads the template from the configured template folder and deletes form-dependent selections
' from it. It then points the logo placeholder at an image file and mail-merges the form data into
' a second document server. Only that merged output gets the text passes: euro sign to "EUR",
' removal of the dummy marker, line-break placeholders turned into RTF line breaks, and separate
' formatting for each digit. The Edit methods copy the result into a rich text editor form. The
' Print methods wrap it in an A4 printable link and act on iTask.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit

''' <summary>
''' Holds only Shared members and no fields of its own; every public call creates its own document
''' servers, printing system and link, so nothing is carried from one call to the next.
''' </summary>
Public Class clsRepotFields


    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub EditRTF(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String)

        ' oForm is a frmAntragInhalt or a frmAntragLWFeuer (each has its own pipeline), and it must
        ' expose MdiParent. The server is disposed when the Using block ends, also on Exit Sub,
        ' and the editor takes over its RTF text before that.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            ' Stays empty until a Process function succeeds; it is then filled from the form's
            ' Vorgang and used in the window title, the editor's document title and the PDF title.
            sVorgangsnummer = ""
            ' The runtime type of oForm selects the pipeline: a frmAntragLWFeuer goes through the
            ' Landwirtschaft functions, any other object is handed to ProcessDocument, whose
            ' parameter is a frmAntragInhalt.
            If TypeOf oForm Is frmAntragLWFeuer Then
                ' A False result means deleting selections or merging failed, and the helper has
                ' already shown a message box, so the method leaves without creating an editor.
                If Not ProcessDocumentLandwirtschaft(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub
            ElseIf Not ProcessDocument(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then
                Exit Sub
            End If

            Dim objRichText As frmRichTextEditor = New frmRichTextEditor()

            ' Example: caption "Antrag" and number "1234" give the window title "Antrag - Dokument
            ' 1234".
            objRichText.Text = String.Format("{0} - Dokument {1}", sCaption, sVorgangsnummer)

            Try

                objRichText.objRTFEdit.RtfText = objRichEdit.RtfText

                ' Thema, Autor and DocTitel are properties of the editor form; they take the
                ' caption, the current Windows user name and the document title built from the
                ' number.
                objRichText.Thema = sCaption
                objRichText.Autor = My.User.Name
                objRichText.DocTitel = "Dokument " & sVorgangsnummer

                ' These PDF metadata belong to the editor's own printing link, so a PDF exported
                ' through that link carries them; the subject is the template file name, not a
                ' path.
                With objRichText.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                    .Application = "Muster Gewerbe Tarifrechner"
                    .Author = My.User.Name
                    .Title = sVorgangsnummer
                    .Subject = sRTFFile
                End With

                ' oForm is late bound here, so a form without a MdiParent member raises at this
                ' line, ends up in the Catch, and the window is not shown; otherwise the editor
                ' becomes a child of the same MDI container as the calling form.
                objRichText.MdiParent = oForm.MdiParent
                objRichText.Show()

            Catch ex As Exception

                ' Inside a Catch block the VB Err object reflects the caught exception, so
                ' Err.Number and Err.Description describe ex; the message puts a line break before
                ' "(number) description".
                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

            End Try

            ' Only drops the local reference; a form that was shown stays open.
            objRichText = Nothing

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub EditRTFGUV(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String)

        ' Same flow as EditRTF, but always through ProcessDocumentGUV, which applies
        ' RTFTextFormatNumberUnfall whatever template file is given, unlike
        ' ProcessDocumentGruppenunfall used by the print path.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' oForm is passed on as the frmAntragGruppenunfall that ProcessDocumentGUV expects; on
            ' False the error was already shown by a helper.
            If Not ProcessDocumentGUV(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Dim objRichText As frmRichTextEditor = New frmRichTextEditor()

            objRichText.Text = String.Format("{0} - Dokument {1}", sCaption, sVorgangsnummer)

            Try

                objRichText.objRTFEdit.RtfText = objRichEdit.RtfText

                objRichText.Thema = sCaption
                objRichText.Autor = My.User.Name
                objRichText.DocTitel = "Dokument " & sVorgangsnummer

                With objRichText.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                    .Application = "Muster Gewerbe Tarifrechner"
                    .Author = My.User.Name
                    .Title = sVorgangsnummer
                    .Subject = sRTFFile
                End With

                ' As in EditRTF, a failing late-bound MdiParent or any other error in this block
                ' leads to the message box below, and the window is not shown.
                objRichText.MdiParent = oForm.MdiParent
                objRichText.Show()

            Catch ex As Exception

                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

            End Try

            objRichText = Nothing

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub EditRTFHaft(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String)

        ' Same flow as EditRTF through ProcessDocumentHaft, which expects a frmAntragHaft and uses
        ' the standard digit pass.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' Returns before any editor exists when deletion or merge failed.
            If Not ProcessDocumentHaft(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Dim objRichText As frmRichTextEditor = New frmRichTextEditor()

            objRichText.Text = String.Format("{0} - Dokument {1}", sCaption, sVorgangsnummer)

            Try

                objRichText.objRTFEdit.RtfText = objRichEdit.RtfText

                objRichText.Thema = sCaption
                objRichText.Autor = My.User.Name
                objRichText.DocTitel = "Dokument " & sVorgangsnummer

                With objRichText.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                    .Application = "Muster Gewerbe Tarifrechner"
                    .Author = My.User.Name
                    .Title = sVorgangsnummer
                    .Subject = sRTFFile
                End With

                objRichText.MdiParent = oForm.MdiParent
                objRichText.Show()

            Catch ex As Exception

                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

            End Try

            objRichText = Nothing

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub EditRTFGebäude(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String)

        ' Same flow as EditRTF through ProcessDocumentGebäude, which expects a frmGewerbeGebäude
        ' and uses the standard digit pass.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' Returns before any editor exists when deletion or merge failed.
            If Not ProcessDocumentGebäude(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Dim objRichText As frmRichTextEditor = New frmRichTextEditor()

            objRichText.Text = String.Format("{0} - Dokument {1}", sCaption, sVorgangsnummer)

            Try

                objRichText.objRTFEdit.RtfText = objRichEdit.RtfText

                objRichText.Thema = sCaption
                objRichText.Autor = My.User.Name
                objRichText.DocTitel = "Dokument " & sVorgangsnummer

                With objRichText.objPrintableComponentLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                    .Application = "Muster Gewerbe Tarifrechner"
                    .Author = My.User.Name
                    .Title = sVorgangsnummer
                    .Subject = sRTFFile
                End With

                objRichText.MdiParent = oForm.MdiParent
                objRichText.Show()

            Catch ex As Exception

                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

            End Try

            objRichText = Nothing

        End Using

    End Sub
    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFInhalt(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Builds the merged document like the default path of EditRTF, but hands it to a printing
        ' link instead of an editor; iTask selects the action, and a value other than 0, 1 or 2
        ' creates no document at all.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' On False the method returns before a printing system is created, so nothing is
            ' shown, printed or written.
            If Not ProcessDocument(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            ' The nested Using blocks release the link, then the printing system, then the
            ' document server, in reverse order of creation, also when a Case branch throws.
            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                ' The link renders the merged server as its component on A4 paper, with the page
                ' setup dialog turned off.
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    ' A failure while setting the PDF metadata only shows its message; the
                    ' selected task still runs afterwards.
                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    ' iTask defaults to 0, so a caller passing only form, template and caption
                    ' gets the preview.
                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            ' The link is registered with the preview form's printing system
                            ' before CreateDocument builds the pages, and only then is the preview
                            ' shown as an MDI child.
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            ' Builds the pages and sends them to sPrinter without showing a
                            ' window.
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            ' sFilename defaults to an empty string, so a caller choosing 2 has to
                            ' pass the target file path.
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFLandwirtschaft(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Same steps as PrintRTFInhalt, but oForm must be a frmAntragLWFeuer, and deletion and
        ' merge use the Landwirtschaft helpers.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' On False nothing is shown, printed or written; the helper has already reported the
            ' error.
            If Not ProcessDocumentLandwirtschaft(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    ' 0 shows a preview, 1 prints to sPrinter, 2 exports to sFilename; other
                    ' values leave the link without a document.
                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFGruppenunfall(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Same steps as PrintRTFInhalt through ProcessDocumentGruppenunfall, where the template
        ' file name selects the digit pass.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' oForm must be a frmAntragGruppenunfall; on False the method returns before any
            ' printing object exists.
            If Not ProcessDocumentGruppenunfall(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            ' Example: iTask 2 with sFilename "C:\Out\a.pdf" builds the pages and
                            ' writes them to that file; no preview form is created in this branch.
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub
    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFGruppenunfallAnlagePerson(ByRef oForm As Object, ByRef oPerson As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Like PrintRTFGruppenunfall, but oPerson is passed through to the merge, so the data
        ' source is built from the form and that ucDetailPersonen together.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' Selections are still deleted with the form-level rules of RemoveSelectionsGUV; only
            ' the merge data differs, and the digit pass here is always the standard one.
            If Not ProcessDocumentGruppenunfallAnlagePerson(sRTFFile, oForm, oPerson, objRichEdit, sVorgangsnummer) Then Exit Sub

            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            ' Writes the PDF with the metadata set above, the template file name
                            ' as subject.
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFHaft(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Same steps as PrintRTFInhalt for a frmAntragHaft, through ProcessDocumentHaft.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' Returns before any printing object exists when deletion or merge failed.
            If Not ProcessDocumentHaft(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub

    'Standard Print Handler für alle Ausdrucke
    Public Shared Sub PrintRTFGebäude(ByRef oForm As Object, ByVal sRTFFile As String, ByVal sCaption As String, Optional ByVal iTask As Short = 0, Optional ByVal sFilename As String = "", Optional ByVal sPrinter As String = "")

        ' Same steps as PrintRTFInhalt for a frmGewerbeGebäude, through ProcessDocumentGebäude.
        Using objRichEdit As RichEditDocumentServer = New RichEditDocumentServer()
            Dim sVorgangsnummer As String

            sVorgangsnummer = ""
            ' Returns before any printing object exists when deletion or merge failed.
            If Not ProcessDocumentGebäude(sRTFFile, oForm, objRichEdit, sVorgangsnummer) Then Exit Sub

            Using objPrintingSystem As PrintingSystem = New PrintingSystem()
                Using objLink As PrintableComponentLink = New PrintableComponentLink(objPrintingSystem) With {.PaperKind = Drawing.Printing.PaperKind.A4, .Component = objRichEdit, .EnablePageDialog = False}

                    Try
                        With objLink.PrintingSystem.ExportOptions.Pdf.DocumentOptions
                            .Application = "Muster Gewerbe Tarifrechner"
                            .Author = My.User.Name
                            .Title = sVorgangsnummer
                            .Subject = sRTFFile
                        End With
                    Catch ex As Exception

                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Muster Gewerbe Tarifrechner")

                    End Try

                    Dim iTmp As Int16

                    Select Case iTask
                        'Anzeigen
                        Case 0
                            Dim objPreview As New frmPreview
                            objPreview.Text = String.Format("Vorschau {0} - Vorgang {1}", sCaption, sVorgangsnummer)
                            objPreview.PrintingSystem1.Links.Add(objLink)
                            objLink.CreateDocument()
                            objPreview.MdiParent = oForm.MdiParent
                            objPreview.Show()
                            objPreview = Nothing
                            'Drucken
                        Case 1
                            objLink.CreateDocument()
                            objLink.PrintingSystem.Print(sPrinter)
                            'PDF Ablegen
                        Case 2
                            objLink.CreateDocument()
                            objLink.PrintingSystem.ExportToPdf(sFilename)
                    End Select

                End Using

            End Using

        End Using

    End Sub

    ''' <summary>
    ''' Loads the template as RTF from the application directory plus the Verzeichnis_Vorlagen
    ''' setting plus the file name. No separator is inserted between the directory and the setting,
    ''' so the setting has to begin with one. Example: directory "C:\App", setting "\Vorlagen" and
    ''' file "A.rtf" give "C:\App\Vorlagen\A.rtf".
    ''' </summary>
    Private Shared Sub LadeDokument(ByRef oRTF As RichEditDocumentServer, ByVal sFile As String)
        oRTF.LoadDocument(String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Vorlagen, sFile), DevExpress.XtraRichEdit.DocumentFormat.Rtf)
    End Sub

    ''' <summary>
    ''' The deletion rules live in clsRTFAusgabeInhalt and act on the template before the merge.
    ''' Errors go to the debug output and a message box and are then passed to the caller.
    ''' </summary>
    Private Shared Sub RemoveSelections(ByRef oAntrag As frmAntragInhalt, ByRef oRTF As RichEditDocumentServer)

        Try
            Dim clsObj As clsRTFAusgabeInhalt = New clsRTFAusgabeInhalt()

            ' DeleteSelections edits the template server passed in, before any field is merged.
            clsObj.DeleteSelections(oAntrag, oRTF)

            clsObj = Nothing

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            ' Throw without an argument rethrows the same exception, which the Process function
            ' catches and turns into False.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' The data source is set on the template's MailMerge options, and the merge writes into
    ''' oRTFOutput's document, so the template itself keeps its merge fields and the output receives
    ''' the filled result. FormData builds the source from the current form values. Errors are
    ''' printed, shown and rethrown, so the calling Process function returns False.
    ''' </summary>
    Private Shared Sub MergeFields(ByRef oAntrag As frmAntragInhalt, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeInhalt.FormData(oAntrag)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            ' Rethrows after the message so the caller can stop the pipeline.
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of RemoveSelections for a frmAntragLWFeuer, using the rules of
    ''' clsRTFAusgabeLandwirtschaft on the template.
    ''' </summary>
    Private Shared Sub RemoveSelectionsLW(ByRef oAntrag As frmAntragLWFeuer, ByRef oRTF As RichEditDocumentServer)

        Try
            Dim clsObj As clsRTFAusgabeLandwirtschaft = New clsRTFAusgabeLandwirtschaft()

            clsObj.DeleteSelections(oAntrag, oRTF)

            clsObj = Nothing

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            ' Rethrows so ProcessDocumentLandwirtschaft returns False.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of MergeFields for a frmAntragLWFeuer; the data source comes from
    ''' clsRTFAusgabeLandwirtschaft.FormData.
    ''' </summary>
    Private Shared Sub MergeFieldsLW(ByRef oAntrag As frmAntragLWFeuer, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeLandwirtschaft.FormData(oAntrag)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Merge for a frmAntragGruppenunfall with clsRTFAusgabeUnfall.FormData; used by both
    ''' ProcessDocumentGruppenunfall and ProcessDocumentGUV.
    ''' </summary>
    Private Shared Sub MergeFieldsGUV(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeUnfall.FormData(oAntrag)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Uses FormData2, which takes the form and one ucDetailPersonen, so the data source for this
    ''' merge is built from both.
    ''' </summary>
    Private Shared Sub MergeFieldsGUVAnlagePersion(ByRef oAntrag As frmAntragGruppenunfall, ByRef oPerson As ucDetailPersonen, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeUnfall.FormData2(oAntrag, oPerson)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of RemoveSelections for a frmAntragHaft, using the rules of clsRTFAusgabeHaft.
    ''' </summary>
    Private Shared Sub RemoveSelectionsHaft(ByRef oAntrag As frmAntragHaft, ByRef oRTF As RichEditDocumentServer)

        Try
            Dim clsObj As clsRTFAusgabeHaft = New clsRTFAusgabeHaft()

            clsObj.DeleteSelections(oAntrag, oRTF)

            clsObj = Nothing

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Deletion rules of clsRTFAusgabeUnfall for a frmAntragGruppenunfall; shared by all three
    ''' group pipelines, including the one that merges a single person.
    ''' </summary>
    Private Shared Sub RemoveSelectionsGUV(ByRef oAntrag As frmAntragGruppenunfall, ByRef oRTF As RichEditDocumentServer)

        Try
            Dim clsObj As clsRTFAusgabeUnfall = New clsRTFAusgabeUnfall()

            clsObj.DeleteSelections(oAntrag, oRTF)

            clsObj = Nothing

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of RemoveSelections for a frmGewerbeGebäude, using the rules of
    ''' clsRTFAusgabeGebaeude.
    ''' </summary>
    Private Shared Sub RemoveSelectionsGebäude(ByRef oAntrag As frmGewerbeGebäude, ByRef oRTF As RichEditDocumentServer)

        Try
            Dim clsObj As clsRTFAusgabeGebaeude = New clsRTFAusgabeGebaeude()

            clsObj.DeleteSelections(oAntrag, oRTF)

            clsObj = Nothing

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of MergeFields for a frmAntragHaft, with clsRTFAusgabeHaft.FormData as source.
    ''' </summary>
    Private Shared Sub MergeFieldsHaft(ByRef oAntrag As frmAntragHaft, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeHaft.FormData(oAntrag)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of MergeFields for a frmGewerbeGebäude, with clsRTFAusgabeGebaeude.FormData as
    ''' source.
    ''' </summary>
    Private Shared Sub MergeFieldsGebäude(ByRef oAntrag As frmGewerbeGebäude, ByRef oRTFTemplate As RichEditDocumentServer, ByRef oRTFOutput As RichEditDocumentServer)

        Try
            'aktuelle Formulardaten übergeben
            oRTFTemplate.Options.MailMerge.DataSource = clsRTFAusgabeGebaeude.FormData(oAntrag)
            oRTFTemplate.Document.MailMerge(oRTFOutput.Document)

        Catch ex As Exception

            Debug.Print(ex.Message)
            MsgBox(ex.Message)
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the merged output, so euro signs that came from form values are replaced as well as
    ''' those in the template text; both searches are literal with SearchOptions.None.
    ''' </summary>
    Private Shared Sub ReplaceEUR(ByRef oRTFOutput As RichEditDocumentServer)

        oRTFOutput.Document.ReplaceAll("€", "EUR", DevExpress.XtraRichEdit.API.Native.SearchOptions.None)

        'markierten Text finden und ersetzen
        oRTFOutput.Document.ReplaceAll("<<FBC_DUMMY>>", "", DevExpress.XtraRichEdit.API.Native.SearchOptions.None)

    End Sub

    ''' <summary>
    ''' Gives every digit in the bookmark "Dokument", or in the whole document, its own formatting
    ''' in three passes. Digits are first marked in the document text, then the marks are rewritten
    ''' in the RTF string, then leftover marks are removed. Line-break placeholders are turned into
    ''' RTF line breaks in the same string pass.
    ''' </summary>
    Private Shared Sub RTFTextFormatNumber(ByRef oRTFOutput As RichEditDocumentServer)
        Dim oBM As DevExpress.XtraRichEdit.API.Native.Bookmark
        Dim retVal As String

        ' Every failing step is skipped, so the method never raises; a step that fails leaves the
        ' text as the earlier steps made it.
        On Error Resume Next

        With oRTFOutput

            ' If no bookmark of that name is found, oBM stays Nothing and the whole document is
            ' selected, whether the lookup returned Nothing or raised.
            oBM = .Document.Bookmarks("Dokument")

            If Not oBM Is Nothing Then
                'Auswahl auf das Bookmark Dokument einschränken
                .Document.SelectBookmark(oBM)
            Else
                'ganze Seite
                .Document.SelectAll()
            End If

            ' Each digit inside the selection gets a "$" mark; text outside the bookmark stays
            ' unmarked and is not reformatted. Example: "12" becomes "1$2$", and the added "$"
            ' contains no digit, so later passes do not mark it again.
            .Document.ReplaceAll("0", "0$", 0, .Document.Selection)
            .Document.ReplaceAll("1", "1$", 0, .Document.Selection)
            .Document.ReplaceAll("2", "2$", 0, .Document.Selection)
            .Document.ReplaceAll("3", "3$", 0, .Document.Selection)
            .Document.ReplaceAll("4", "4$", 0, .Document.Selection)
            .Document.ReplaceAll("5", "5$", 0, .Document.Selection)
            .Document.ReplaceAll("6", "6$", 0, .Document.Selection)
            .Document.ReplaceAll("7", "7$", 0, .Document.Selection)
            .Document.ReplaceAll("8", "8$", 0, .Document.Selection)
            .Document.ReplaceAll("9", "9$", 0, .Document.Selection)

            'Linebreaks korrigieren
            retVal = .RtfText
            ' In RTF a literal backslash is written "\\", so "\\vbLf" is the visible text "\vbLf",
            ' which becomes the control word \line, a line break. The three longer patterns catch
            ' the same text when the backslash and "vbLf" sit in separate runs with \f2\fs16\cf0
            ' formatting.
            retVal = retVal.Replace("\\vbLf", "\line ")
            retVal = retVal.Replace("{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf}", "\line ")
            retVal = retVal.Replace("}{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf", "\line ")
            retVal = retVal.Replace("{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf", "{\f2\fs16\cf0\line ")

            ' Each marked digit becomes its own group at \fs18, which is 9 pt because RTF sizes
            ' count half points, followed by a space at \fs4 (2 pt), using font 1 and color 0 of
            ' the document's tables. Example: "1$2$" becomes "{\f1\fs18\cf0 1}{\f1\fs4\cf0
            ' }{\f1\fs18\cf0 2}{\f1\fs4\cf0  }".
            retVal = retVal.Replace("0$", "{\f1\fs18\cf0 0}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("1$", "{\f1\fs18\cf0 1}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("2$", "{\f1\fs18\cf0 2}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("3$", "{\f1\fs18\cf0 3}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("4$", "{\f1\fs18\cf0 4}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("5$", "{\f1\fs18\cf0 5}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("6$", "{\f1\fs18\cf0 6}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("7$", "{\f1\fs18\cf0 7}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("8$", "{\f1\fs18\cf0 8}{\f1\fs4\cf0  }")
            retVal = retVal.Replace("9$", "{\f1\fs18\cf0 9}{\f1\fs4\cf0  }")

            ' Assigning RtfText reparses the whole string and replaces the document content,
            ' bookmarks and all.
            .RtfText = retVal

            ' These passes cover the whole document, not only the former selection, and turn any
            ' "$" mark the string pass did not match back into the bare digit, so no mark stays
            ' visible.
            .Document.ReplaceAll("0$", "0", 0)
            .Document.ReplaceAll("1$", "1", 0)
            .Document.ReplaceAll("2$", "2", 0)
            .Document.ReplaceAll("3$", "3", 0)
            .Document.ReplaceAll("4$", "4", 0)
            .Document.ReplaceAll("5$", "5", 0)
            .Document.ReplaceAll("6$", "6", 0)
            .Document.ReplaceAll("7$", "7", 0)
            .Document.ReplaceAll("8$", "8", 0)
            .Document.ReplaceAll("9$", "9", 0)

        End With

    End Sub

    ''' <summary>
    ''' Same three-pass technique as RTFTextFormatNumber, with two differences. One fixed digit
    ''' sequence is unmarked before the string pass, and the font and color indices of the digit
    ''' groups depend on how the RTF text begins.
    ''' </summary>
    Private Shared Sub RTFTextFormatNumberUnfall(ByRef oRTFOutput As RichEditDocumentServer)
        Dim oBM As DevExpress.XtraRichEdit.API.Native.Bookmark
        Dim retVal As String

        ' As in RTFTextFormatNumber, failing steps are skipped and nothing is raised.
        On Error Resume Next

        With oRTFOutput

            oBM = .Document.Bookmarks("Dokument")

            If Not oBM Is Nothing Then
                'Auswahl auf das Bookmark Dokument einschränken
                .Document.SelectBookmark(oBM)
            Else
                'ganze Seite
                .Document.SelectAll()
            End If

            .Document.ReplaceAll("0", "0$", 0, .Document.Selection)
            .Document.ReplaceAll("1", "1$", 0, .Document.Selection)
            .Document.ReplaceAll("2", "2$", 0, .Document.Selection)
            .Document.ReplaceAll("3", "3$", 0, .Document.Selection)
            .Document.ReplaceAll("4", "4$", 0, .Document.Selection)
            .Document.ReplaceAll("5", "5$", 0, .Document.Selection)
            .Document.ReplaceAll("6", "6$", 0, .Document.Selection)
            .Document.ReplaceAll("7", "7$", 0, .Document.Selection)
            .Document.ReplaceAll("8", "8$", 0, .Document.Selection)
            .Document.ReplaceAll("9", "9$", 0, .Document.Selection)
            ' Turns the marked form of the sequence 177658 back into plain digits wherever it
            ' stands in the selection, also inside a longer number, so those digits get no
            ' separate formatting. It has to follow all single-digit passes, because only then is
            ' every digit of the sequence marked.
            .Document.ReplaceAll("1$7$7$6$5$8$", "177658", 0, .Document.Selection)
            'Linebreaks korrigieren
            retVal = .RtfText
            ' Same line-break handling as in RTFTextFormatNumber: the visible text "\vbLf", whole
            ' or split over runs, becomes \line.
            retVal = retVal.Replace("\\vbLf", "\line ")
            retVal = retVal.Replace("{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf}", "\line ")
            retVal = retVal.Replace("}{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf", "\line ")
            retVal = retVal.Replace("{\f2\fs16\cf0 \\}{\f2\fs16\cf0 vbLf", "{\f2\fs16\cf0\line ")

            ' The prefix is an exact font table followed by the start of a color table beginning
            ' with black. When the RTF starts with exactly this, digits use font 2 and color 0 of
            ' that table. Any other start, even the same fonts in another order, leads to the Else
            ' branch. Left with Len compares only the prefix length, and a shorter RTF text simply
            ' does not match.
            If Left(retVal, Len("{\rtf1\deff0{\fonttbl{\f0 Times New Roman;}{\f1 Arial;}{\f2 HelveticaNeue LT 55 Roman;}{\f3 Wingdings;}{\f4 HelveticaNeue-Roman;}}{\colortbl\red0\green0\blue0")) = _
                "{\rtf1\deff0{\fonttbl{\f0 Times New Roman;}{\f1 Arial;}{\f2 HelveticaNeue LT 55 Roman;}{\f3 Wingdings;}{\f4 HelveticaNeue-Roman;}}{\colortbl\red0\green0\blue0" Then

                ' Example: "7$" becomes "{\f2\fs18\cf0 7}{\f2\fs4\cf0  }", a 9 pt digit followed
                ' by a 2 pt space.
                retVal = retVal.Replace("0$", "{\f2\fs18\cf0 0}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("1$", "{\f2\fs18\cf0 1}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("2$", "{\f2\fs18\cf0 2}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("3$", "{\f2\fs18\cf0 3}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("4$", "{\f2\fs18\cf0 4}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("5$", "{\f2\fs18\cf0 5}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("6$", "{\f2\fs18\cf0 6}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("7$", "{\f2\fs18\cf0 7}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("8$", "{\f2\fs18\cf0 8}{\f2\fs4\cf0  }")
                retVal = retVal.Replace("9$", "{\f2\fs18\cf0 9}{\f2\fs4\cf0  }")

            Else
                ' Indices 6 and 1 refer to whatever the document's own font and color tables hold
                ' at those positions.
                retVal = retVal.Replace("0$", "{\f6\fs18\cf1 0}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("1$", "{\f6\fs18\cf1 1}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("2$", "{\f6\fs18\cf1 2}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("3$", "{\f6\fs18\cf1 3}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("4$", "{\f6\fs18\cf1 4}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("5$", "{\f6\fs18\cf1 5}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("6$", "{\f6\fs18\cf1 6}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("7$", "{\f6\fs18\cf1 7}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("8$", "{\f6\fs18\cf1 8}{\f6\fs4\cf1  }")
                retVal = retVal.Replace("9$", "{\f6\fs18\cf1 9}{\f6\fs4\cf1  }")
            End If

            ' Reparses the edited string into the document; marks not matched above are removed by
            ' the passes below.
            .RtfText = retVal

            ' Like RTFTextFormatNumber, these cleanup passes run over the whole document, not only
            ' the selection.
            .Document.ReplaceAll("0$", "0", 0)
            .Document.ReplaceAll("1$", "1", 0)
            .Document.ReplaceAll("2$", "2", 0)
            .Document.ReplaceAll("3$", "3", 0)
            .Document.ReplaceAll("4$", "4", 0)
            .Document.ReplaceAll("5$", "5", 0)
            .Document.ReplaceAll("6$", "6", 0)
            .Document.ReplaceAll("7$", "7", 0)
            .Document.ReplaceAll("8$", "8", 0)
            .Document.ReplaceAll("9$", "9", 0)

        End With

    End Sub

    ''' <summary>
    ''' Points the picture placeholder "D:\\\\Logo.png" in the template RTF at Logo.png when
    ''' FremdLogo is set and at Dialog.png otherwise, both in the application directory. Each
    ''' backslash of the path is written as four to match the placeholder's form. Example:
    ''' "C:\App\Logo.png" becomes "C:\\\\App\\\\Logo.png". A template without the placeholder stays
    ''' unchanged.
    ''' </summary>
    Private Shared Sub RTFSetLogos(ByRef oRTFOutput As RichEditDocumentServer)
        Dim sFile As String

        ' Writes the full template RTF to the debug output before the path is replaced.
        Debug.Print(oRTFOutput.RtfText)

        If FremdLogo Then

            sFile = String.Format("{0}\{1}", My.Application.Info.DirectoryPath, "Logo.png")
            ' Replace here is the VB string function, applied to every backslash of the path.
            sFile = Replace(sFile, "\", "\\\\")
            oRTFOutput.RtfText = Replace(oRTFOutput.RtfText, "D:\\\\Logo.png", sFile)

        Else

            sFile = String.Format("{0}\Dialog.png", My.Application.Info.DirectoryPath)
            sFile = Replace(sFile, "\", "\\\\")
            oRTFOutput.RtfText = Replace(oRTFOutput.RtfText, "D:\\\\Logo.png", sFile)

        End If

    End Sub

    ''' <summary>
    ''' Builds the merged document for a contents application. Order matters: selections are deleted
    ''' and the logo is set on the template, then the fields are merged into oRTFOutput, and only
    ''' the merged output gets the euro and digit passes. Returns False when deleting the selections
    ''' or merging the fields fails; those helpers show a message box first.
    ''' </summary>
    Private Shared Function ProcessDocument(ByVal sFile As String, ByRef oAntrag As frmAntragInhalt, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        ' Loading sits outside the Try, so a missing or unreadable template raises out of this
        ' function and out of the calling Edit or Print method instead of returning False.
        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelections(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFields(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            Return False
        Finally
            ' Runs on both the success path and the False return; the merged content already lives
            ' in oRTFOutput, so the template is no longer needed.
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        RTFTextFormatNumber(oRTFOutput)
        ' The number is passed back through the ByRef argument only after every step has run.
        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

    ''' <summary>
    ''' Same order as ProcessDocument, for a frmAntragLWFeuer, with the Landwirtschaft deletion and
    ''' merge helpers and the standard digit pass.
    ''' </summary>
    Private Shared Function ProcessDocumentLandwirtschaft(ByVal sFile As String, ByRef oAntrag As frmAntragLWFeuer, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        ' A load failure is not caught here and reaches the caller.
        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsLW(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsLW(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        RTFTextFormatNumber(oRTFOutput)
        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function
    ''' <summary>
    ''' Same order as ProcessDocument for a frmAntragGruppenunfall; only the digit pass depends on
    ''' the template name.
    ''' </summary>
    Private Shared Function ProcessDocumentGruppenunfall(ByVal sFile As String, ByRef oAntrag As frmAntragGruppenunfall, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsGUV(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsGUV(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        ' The file name is compared exactly and without a path. Only this template gets the
        ' standard pass, and every other template gets RTFTextFormatNumberUnfall.
        If sFile = "Vorlage_vDeckungszusage_Gruppenunfallversicherung.rtf" Then
            RTFTextFormatNumber(oRTFOutput)
        Else
            RTFTextFormatNumberUnfall(oRTFOutput)
        End If

        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

    ''' <summary>
    ''' Same order as ProcessDocument, but the merge uses both the form and oPerson; deletions still
    ''' depend on the form alone.
    ''' </summary>
    Private Shared Function ProcessDocumentGruppenunfallAnlagePerson(ByVal sFile As String, ByRef oAntrag As frmAntragGruppenunfall, ByRef oPerson As ucDetailPersonen, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsGUV(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsGUVAnlagePersion(oAntrag, oPerson, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        ' The standard digit pass runs here for every template, unlike
        ' ProcessDocumentGruppenunfall.
        RTFTextFormatNumber(oRTFOutput)

        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

    ''' <summary>
    ''' Differs from ProcessDocumentGruppenunfall only in always using RTFTextFormatNumberUnfall,
    ''' whatever the template name; used by EditRTFGUV.
    ''' </summary>
    Private Shared Function ProcessDocumentGUV(ByVal sFile As String, ByRef oAntrag As frmAntragGruppenunfall, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsGUV(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsGUV(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        RTFTextFormatNumberUnfall(oRTFOutput)

        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

    ''' <summary>
    ''' Same order as ProcessDocument for a frmAntragHaft, with its own deletion and merge helpers
    ''' and the standard digit pass.
    ''' </summary>
    Private Shared Function ProcessDocumentHaft(ByVal sFile As String, ByRef oAntrag As frmAntragHaft, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsHaft(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsHaft(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            ' Deletion or merge failed and a message box was shown; the Finally still disposes the
            ' template.
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        RTFTextFormatNumber(oRTFOutput)

        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

    ''' <summary>
    ''' Same order as ProcessDocument for a frmGewerbeGebäude, with its own deletion and merge
    ''' helpers and the standard digit pass.
    ''' </summary>
    Private Shared Function ProcessDocumentGebäude(ByVal sFile As String, ByRef oAntrag As frmGewerbeGebäude, ByRef oRTFOutput As RichEditDocumentServer, ByRef sVorgangsnummer As String) As Boolean

        Dim objRTFTemplate As RichEditDocumentServer = New RichEditDocumentServer()

        LadeDokument(objRTFTemplate, sFile)

        Try
            RemoveSelectionsGebäude(oAntrag, objRTFTemplate)

            RTFSetLogos(objRTFTemplate)

            MergeFieldsGebäude(oAntrag, objRTFTemplate, oRTFOutput)
        Catch ex As Exception
            ' Deletion or merge failed and a message box was shown; the Finally still disposes the
            ' template.
            Return False
        Finally
            objRTFTemplate.Dispose()
        End Try

        ReplaceEUR(oRTFOutput)

        RTFTextFormatNumber(oRTFOutput)

        sVorgangsnummer = oAntrag.Vorgang

        Return True

    End Function

End Class
