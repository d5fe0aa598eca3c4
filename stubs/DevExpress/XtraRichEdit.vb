' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit): RichEditDocumentServer, a document
' without a window that loads, merges, saves and exports RTF through the document model, and
' RichEditControl, the editor: a RichTextBox showing the same document model.
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        Undefined = 0
        PlainText = 1
        Rtf = 2
        Html = 3
        OpenXml = 4
    End Enum

    Public Class RichEditMailMergeOptions
        Public Property DataSource As Object
        Public Property DataMember As String = ""

        ''' <summary>The records of DataSource: a DataTable, DataView or DataSet (DataMember or its first table).</summary>
        Friend Shared Function Records(o As RichEditMailMergeOptions) As List(Of DataRow)
            Dim src = o.DataSource
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                src = If(ds.Tables.Contains(o.DataMember), ds.Tables(o.DataMember), If(ds.Tables.Count > 0, ds.Tables(0), Nothing))
            End If
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable).Rows.Cast(Of DataRow).ToList()
            If TypeOf src Is DataView Then Return DirectCast(src, DataView).Cast(Of DataRowView).Select(Function(r) r.Row).ToList()
            Return New List(Of DataRow)
        End Function
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Property MailMerge As New RichEditMailMergeOptions
    End Class

    ''' <summary>Something a PrintableComponentLink can print: it hands over its document.</summary>
    Friend Interface IDocumentSource
        Function CurrentModel() As DocumentModel
    End Interface

    ''' <summary>Loading, saving and PDF export shared by the server and the control.</summary>
    Friend Module DocumentFiles
        Friend Function FormatOf(fileName As String, format As DocumentFormat) As DocumentFormat
            If format <> DocumentFormat.Undefined Then Return format
            ' Only a .txt extension gives plain text here; any other extension, .docx or .html
            ' included, is read as RTF. DevExpress instead picks the format from the extension.
            Return If(IO.Path.GetExtension(fileName).ToLowerInvariant() = ".txt", DocumentFormat.PlainText, DocumentFormat.Rtf)
        End Function
        Friend Sub Load(m As DocumentModel, stream As IO.Stream, format As DocumentFormat)
            Dim bytes As Byte()
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms) : bytes = ms.ToArray()
            End Using
            Dim latin = Text.Encoding.GetEncoding(28591).GetString(bytes)
            If format = DocumentFormat.PlainText OrElse Not latin.TrimStart().StartsWith("{\rtf") Then
                m.Clear() : m.Insert(0, New IO.StreamReader(New IO.MemoryStream(bytes), Text.Encoding.Default, True).ReadToEnd())
            Else
                Import.Rtf.RtfImporter.Import(m, latin)
            End If
        End Sub
        Friend Sub Save(m As DocumentModel, stream As IO.Stream, format As DocumentFormat)
            ' Every format other than PlainText is written as RTF in this stub, so Html and
            ' OpenXml give RTF output, unlike DevExpress, which writes HTML or DOCX for them.
            Dim s = If(format = DocumentFormat.PlainText, m.GetText(0, m.Count), Export.RtfExporter.Export(m))
            Dim b = If(format = DocumentFormat.PlainText, Text.Encoding.UTF8, Text.Encoding.GetEncoding(28591)).GetBytes(s)
            stream.Write(b, 0, b.Length)
        End Sub
        Friend Sub Pdf(m As DocumentModel, stream As IO.Stream, Optional info As IDictionary(Of String, String) = Nothing, Optional paper As Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.Custom)
            DevExpress.Pdf.Native.PdfWriter.Write(Layout.DocumentLayouter.Paginate(m, paper), stream, info)
        End Sub
        Friend Sub ToFile(path As String, write As Action(Of IO.Stream))
            Using fs As New IO.FileStream(path, IO.FileMode.Create)
                write(fs)
            End Using
        End Sub
    End Module

    Public Class RichEditDocumentServer
        Implements IDisposable, IDocumentSource
        Friend ReadOnly Model As New DocumentModel
        Public ReadOnly Property Options As New RichEditControlOptions
        Public ReadOnly Property Document As Document

        Public Sub New()
            Document = New Document(Model, Options)
        End Sub
        Public Property RtfText As String
            Get
                Return Document.RtfText
            End Get
            Set(value As String)
                Document.RtfText = value
            End Set
        End Property
        Public Property Text As String
            Get
                Return Document.Text
            End Get
            Set(value As String)
                Document.Text = value
            End Set
        End Property
        Public Sub LoadDocument(fileName As String, Optional format As DocumentFormat = DocumentFormat.Undefined)
            Using fs = IO.File.OpenRead(fileName)
                Load(Model, fs, FormatOf(fileName, format))
            End Using
        End Sub
        Public Sub LoadDocument(stream As IO.Stream, format As DocumentFormat)
            Load(Model, stream, format)
        End Sub
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            ToFile(fileName, Sub(s) Save(Model, s, FormatOf(fileName, format)))
        End Sub
        Public Sub SaveDocument(stream As IO.Stream, format As DocumentFormat)
            Save(Model, stream, format)
        End Sub
        Public Sub ExportToPdf(fileName As String)
            ToFile(fileName, Sub(s) Pdf(Model, s))
        End Sub
        Public Sub ExportToPdf(stream As IO.Stream)
            Pdf(Model, stream)
        End Sub
        Private Function CurrentModel() As DocumentModel Implements IDocumentSource.CurrentModel
            Return Model
        End Function
        ''' <summary>
        ''' Dispose does nothing in this stub, whereas the real server releases its document and
        ''' resources here.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>The editor. Edits in the box reach the document when it is next read; changes made
    ''' through Document or RtfText are shown in the box.</summary>
    Public Class RichEditControl
        Inherits UserControl
        Implements IDocumentSource
        Friend ReadOnly Box As New RichTextBox With {.Dock = DockStyle.Fill, .HideSelection = False, .AcceptsTab = True, .BorderStyle = BorderStyle.None}
        Private ReadOnly mServer As New RichEditDocumentServer
        Private mBoxChanged As Boolean, mModelChanged As Boolean, mSyncing As Boolean
        ''' <summary>The file the document was last opened from or saved to.</summary>
        Friend FileName As String = ""

        ''' <summary>
        ''' Mono's line layout (System.Windows.Forms.Line) adds a font to its shared kerning table a second
        ''' time when a line holds a tab, as a table row does, and throws; the table here takes it once.
        ''' </summary>
        Shared Sub New()
            Dim f = GetType(TextBoxBase).Assembly.GetType("System.Windows.Forms.Line")?.GetField("kerning_fonts", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
            If f IsNot Nothing AndAlso TypeOf f.GetValue(Nothing) Is Hashtable Then f.SetValue(Nothing, New KerningTable(CType(f.GetValue(Nothing), Hashtable)))
        End Sub
        Private Class KerningTable
            Inherits Hashtable
            Public Sub New(t As Hashtable)
                MyBase.New(t)
            End Sub
            Public Overrides Sub Add(key As Object, value As Object)
                Me(key) = value
            End Sub
        End Class

        Public Sub New()
            ' An own font keeps the form's font from reaching the box, which would reformat all its text.
            Box.Font = New Font("Arial", 10.0F)
            Controls.Add(Box)
            AddHandler Box.TextChanged, Sub() If Not mSyncing Then mBoxChanged = True
            ' Mono's RichTextBox drops the formatting when its window is made: show the document again then.
            AddHandler Box.HandleCreated, Sub()
                                              Dim shown = Not mBoxChanged
                                              Box.BeginInvoke(New MethodInvoker(Sub() If shown Then ShowModel()))
                                          End Sub
            AddHandler mServer.Model.Changed, AddressOf ModelChanged
        End Sub

        ''' <summary>
        ''' The value is only stored and never used in this stub. In DevExpress it supplies the menu
        ''' manager that the control's context menus are built with.
        ''' </summary>
        Public Property MenuManager As Object
        Public ReadOnly Property Options As RichEditControlOptions
            Get
                Return mServer.Options
            End Get
        End Property
        Public ReadOnly Property Document As Document
            Get
                CurrentModel()
                Return mServer.Document
            End Get
        End Property
        Public Property RtfText As String
            Get
                Return Export.RtfExporter.Export(CurrentModel())
            End Get
            Set(value As String)
                mBoxChanged = False
                mServer.RtfText = value
                ShowModel()
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                mBoxChanged = False
                mServer.Text = value
                ShowModel()
            End Set
        End Property
        Public Property Modified As Boolean
            Get
                Return Box.Modified
            End Get
            Set(value As Boolean)
                Box.Modified = value
            End Set
        End Property

        ''' <summary>The document, first taking over what was typed into the box.</summary>
        Friend Function CurrentModel() As DocumentModel Implements IDocumentSource.CurrentModel
            If mBoxChanged Then
                mSyncing = True
                Try
                    Import.Rtf.RtfImporter.Import(mServer.Model, Box.Rtf)
                Finally
                    mSyncing = False : mBoxChanged = False : mModelChanged = False
                End Try
            End If
            Return mServer.Model
        End Function

        Private Sub ModelChanged(sender As Object, e As EventArgs)
            If mSyncing OrElse mModelChanged Then Return
            mModelChanged = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf ShowModel))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If mModelChanged Then ShowModel()
        End Sub

        Friend Sub ShowModel()
            mSyncing = True
            Try
                Box.Rtf = Export.RtfExporter.Export(mServer.Model)
                Box.Modified = False
            Finally
                mSyncing = False : mModelChanged = False : mBoxChanged = False
            End Try
        End Sub

        Public Sub LoadDocument(fileName As String, Optional format As DocumentFormat = DocumentFormat.Undefined)
            mServer.LoadDocument(fileName, format) : FileName = fileName
            ShowModel()
        End Sub
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            CurrentModel()
            mServer.SaveDocument(fileName, format) : FileName = fileName
            Box.Modified = False
        End Sub
        Public Sub ExportToPdf(fileName As String)
            CurrentModel()
            mServer.ExportToPdf(fileName)
        End Sub
        ''' <summary>Prints on the default printer (a file in the temp folder).</summary>
        Public Sub Print()
            Using ps As New XtraPrinting.PrintingSystem()
                ps.Document = CurrentModel()
                ps.Print()
            End Using
        End Sub
        Public Sub ShowPrintPreview()
            Using ps As New XtraPrinting.PrintingSystem()
                ps.Document = CurrentModel()
                ps.PreviewFormEx.Show()
            End Using
        End Sub
    End Class

End Namespace
