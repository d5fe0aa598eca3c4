' Stand-in for DevExpress WinForms (DevExpress.XtraPrinting): PrintingSystem, PrintableComponentLink,
' export options, the e-mail sender (Export.EmailSender) and the preview control (Preview.PrintControl).
' The printer is a device: a print is written as a PDF file into the temp folder. Mail goes through
' System.Net.Mail into the pickup folder %TEMP%\Mail as an .eml file.
Imports System.ComponentModel
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraPrinting

    Public Enum PrintingSystemCommand
        None
        ShowFirstPage
        ShowPrevPage
        ShowNextPage
        ShowLastPage
        Print
        PrintDirect
        ExportPdf
        SendPdf
        ZoomIn
        ZoomOut
        ClosePreview
    End Enum

    Public Class PdfDocumentOptions
        Public Property Application As String = ""
        Public Property Author As String = ""
        Public Property Title As String = ""
        Public Property Subject As String = ""
        Public Property Keywords As String = ""
    End Class

    Public Class PdfExportOptions
        Public ReadOnly Property DocumentOptions As New PdfDocumentOptions
    End Class

    Public Class TextExportOptions
        Public Property Encoding As Text.Encoding = Text.Encoding.UTF8
    End Class

    Public Class XpsExportOptions
    End Class

    Public Class EmailOptions
        Public Property RecipientAddress As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""
    End Class

    Public Class ExportOptions
        Public ReadOnly Property Pdf As New PdfExportOptions
    End Class

    ''' <summary>The links of a printing system; a link added here prints into it.</summary>
    Public Class LinkCollection
        Inherits ObjectModel.Collection(Of Object)
        Private ReadOnly mOwner As PrintingSystem
        Friend Sub New(owner As PrintingSystem)
            mOwner = owner
        End Sub
        Public Sub AddRange(links As Object())
            For Each l In links : Add(l) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If TypeOf item Is PrintableComponentLink Then DirectCast(item, PrintableComponentLink).PrintingSystem = mOwner
        End Sub
    End Class

    ''' <summary>Holds the created document; exports it to PDF, prints it and shows it.</summary>
    Public Class PrintingSystem
        Inherits Component
        Implements ISupportInitialize
        Private mDocument As DocumentModel
        Public Event DocumentChanged As EventHandler

        Public Sub New()
            Links = New LinkCollection(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub
        Public ReadOnly Property Links As LinkCollection
        Public ReadOnly Property ExportOptions As New ExportOptions
        Public Property PaperKind As Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.A4

        ''' <summary>The document the last CreateDocument made (empty before).</summary>
        Public Property Document As DocumentModel
            Get
                If mDocument Is Nothing Then mDocument = New DocumentModel()
                Return mDocument
            End Get
            Set(value As DocumentModel)
                mDocument = value
                RaiseEvent DocumentChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Function Info() As Dictionary(Of String, String)
            With ExportOptions.Pdf.DocumentOptions
                Return New Dictionary(Of String, String) From {{"Title", .Title}, {"Author", .Author}, {"Subject", .Subject}, {"Keywords", .Keywords}, {"Creator", .Application}}
            End With
        End Function

        Public Sub ExportToPdf(fileName As String)
            Using fs As New IO.FileStream(fileName, IO.FileMode.Create)
                ExportToPdf(fs)
            End Using
        End Sub
        Public Sub ExportToPdf(stream As IO.Stream)
            DevExpress.Pdf.Native.PdfWriter.Write(XtraRichEdit.Layout.DocumentLayouter.Paginate(Document, PaperKind), stream, Info())
        End Sub

        ''' <summary>Prints on the named printer (the default one when empty): the pages go as a PDF
        ''' file named Druck_printer_time.pdf into the temp folder.</summary>
        Public Sub Print(Optional printerName As String = "")
            ' No printer is reached here, unlike DevExpress, whose Print sends the document to the
            ' named or default printer. Characters not allowed in file names are replaced by
            ' underscores so that the printer name can be part of the PDF file name.
            Dim name = If(String.IsNullOrEmpty(printerName), "Standarddrucker", printerName)
            For Each c In IO.Path.GetInvalidFileNameChars() : name = name.Replace(c, "_"c) : Next
            ExportToPdf(IO.Path.Combine(IO.Path.GetTempPath(), String.Format("Druck_{0}_{1:yyyyMMdd_HHmmss_fff}.pdf", name, Date.Now)))
        End Sub

        ''' <summary>A preview window showing the document.</summary>
        Public ReadOnly Property PreviewFormEx As Form
            Get
                Dim f As New Form With {.Text = "Vorschau", .Size = New Size(800, 900)}
                f.Controls.Add(New Preview.PrintControl With {.Dock = DockStyle.Fill, .PrintingSystem = Me})
                Return f
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LinkImageCollection
        Public Property ImageStream As Object
    End Class

    ''' <summary>Prints a component (a RichEditControl or RichEditDocumentServer) through a printing system.</summary>
    Public Class PrintableComponentLink
        Inherits Component
        Private mPs As PrintingSystem

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub New(ps As PrintingSystem)
            mPs = ps
        End Sub

        Public Property Component As Object
        Public Property PaperKind As Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.A4
        Public Property EnablePageDialog As Boolean = True
        Public ReadOnly Property ImageCollection As New LinkImageCollection
        Public Property PrintingSystem As PrintingSystem
            Get
                If mPs Is Nothing Then mPs = New PrintingSystem()
                Return mPs
            End Get
            Set(value As PrintingSystem)
                mPs = value
            End Set
        End Property
        Public Property PrintingSystemBase As PrintingSystem
            Get
                Return PrintingSystem
            End Get
            Set(value As PrintingSystem)
                PrintingSystem = value
            End Set
        End Property

        ''' <summary>Takes a copy of the component's current document into the printing system.</summary>
        Public Sub CreateDocument()
            Dim copy As New DocumentModel()
            Dim src = TryCast(Component, XtraRichEdit.IDocumentSource)
            If src IsNot Nothing Then copy.AppendModel(src.CurrentModel())
            PrintingSystem.PaperKind = PaperKind
            PrintingSystem.Document = copy
        End Sub
        Public Sub ExportToPdf(fileName As String)
            CreateDocument() : PrintingSystem.ExportToPdf(fileName)
        End Sub
        Public Sub Print(Optional printerName As String = "")
            CreateDocument() : PrintingSystem.Print(printerName)
        End Sub
        Public Sub ShowPreview()
            CreateDocument() : PrintingSystem.PreviewFormEx.Show()
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraPrinting.Preview

    ''' <summary>The preview: draws the pages of its printing system's document, one under the other.</summary>
    Public Class PrintControl
        Inherits ScrollableControl
        Private mPs As PrintingSystem
        Private mPages As New List(Of XtraRichEdit.Layout.LayoutPage)
        Private Const Zoom As Single = 96.0F / 72.0F, Gap As Integer = 16

        Public Sub New()
            AutoScroll = True : BackColor = Color.Gray : DoubleBuffered = True
        End Sub
        Public Property PrintingSystem As PrintingSystem
            Get
                Return mPs
            End Get
            Set(value As PrintingSystem)
                If mPs IsNot Nothing Then RemoveHandler mPs.DocumentChanged, AddressOf ShowDocument
                mPs = value
                If mPs IsNot Nothing Then AddHandler mPs.DocumentChanged, AddressOf ShowDocument
                ShowDocument(Nothing, EventArgs.Empty)
            End Set
        End Property
        Public ReadOnly Property PageCount As Integer
            Get
                Return mPages.Count
            End Get
        End Property
        Private Sub ShowDocument(sender As Object, e As EventArgs)
            mPages = If(mPs Is Nothing, New List(Of XtraRichEdit.Layout.LayoutPage), XtraRichEdit.Layout.DocumentLayouter.Paginate(mPs.Document, mPs.PaperKind))
            Dim w = If(mPages.Count = 0, 0, CInt(mPages(0).Width * Zoom))
            AutoScrollMinSize = New Size(w + 2 * Gap, mPages.Sum(Function(p) CInt(p.Height * Zoom) + Gap) + Gap)
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = Gap + AutoScrollPosition.Y
            For Each pg In mPages
                Dim r As New Rectangle(Gap + AutoScrollPosition.X, y, CInt(pg.Width * Zoom), CInt(pg.Height * Zoom))
                e.Graphics.FillRectangle(Brushes.White, r)
                For Each t In pg.Items
                    Using f As New Font("Arial", Math.Max(1.0F, t.Size), If(t.Bold, FontStyle.Bold, FontStyle.Regular) Or If(t.Italic, FontStyle.Italic, FontStyle.Regular), GraphicsUnit.Point)
                        ' The text is squeezed to the width the layout gave it, so runs do not overlap.
                        Dim want = t.Text.Sum(Function(c) XtraRichEdit.Layout.DocumentLayouter.CharWidth(c, t.Size, t.Bold)) * Zoom
                        Dim have = e.Graphics.MeasureString(t.Text, f, PointF.Empty, StringFormat.GenericTypographic).Width
                        Dim st = e.Graphics.Save()
                        e.Graphics.TranslateTransform(r.X + t.X * Zoom, r.Y + (t.Y - t.Size) * Zoom)
                        If have > 0 Then e.Graphics.ScaleTransform(want / have, 1)
                        e.Graphics.DrawString(t.Text, f, Brushes.Black, 0, 0, StringFormat.GenericTypographic)
                        e.Graphics.Restore(st)
                    End Using
                Next
                y += r.Height + Gap
            Next
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraPrinting.Export

    ''' <summary>Sends files as attachments of one message to EmailOptions.RecipientAddress. The mail
    ''' client is a host program: the message is written into the pickup folder %TEMP%\Mail.</summary>
    Public Class EmailSender
        Private ReadOnly mOwner As Object
        Public Sub New(owner As Object)
            mOwner = owner
        End Sub
        Public Shared ReadOnly Property PickupFolder As String
            Get
                Return IO.Path.Combine(IO.Path.GetTempPath(), "Mail")
            End Get
        End Property
        Public Sub Send(files As String(), options As EmailOptions)
            IO.Directory.CreateDirectory(PickupFolder)
            Using msg As New Net.Mail.MailMessage("tarifrechner@localhost", options.RecipientAddress, options.Subject, options.Body)
                For Each f In If(files, New String() {})
                    If Not String.IsNullOrEmpty(f) Then msg.Attachments.Add(New Net.Mail.Attachment(f))
                Next
                Using smtp As New Net.Mail.SmtpClient("localhost") With {.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.SpecifiedPickupDirectory, .PickupDirectoryLocation = PickupFolder}
                    smtp.Send(msg)
                End Using
            End Using
        End Sub
    End Class

End Namespace
