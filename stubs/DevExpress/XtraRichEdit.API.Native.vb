' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.API.Native): the document API
' (Document, SubDocument, DocumentRange, DocumentPosition, Bookmarks, search and replace, mail
' merge) over the document model of DevExpress.XtraRichEdit.Model.
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraRichEdit.API.Native

    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Class DocumentPosition
        Private ReadOnly mPos As Integer
        Public Sub New(pos As Integer)
            mPos = pos
        End Sub
        Public Function ToInt() As Integer
            Return mPos
        End Function
        Public Overrides Function ToString() As String
            Return mPos.ToString()
        End Function
    End Class

    ''' <summary>A span of the document; ranges kept by the document follow its edits.</summary>
    Public Class DocumentRange
        Friend ReadOnly Model As DocumentModel
        Friend S As Integer, L As Integer
        Friend Sub New(model As DocumentModel, start As Integer, length As Integer)
            Me.Model = model : S = start : L = length
        End Sub
        Public ReadOnly Property Start As DocumentPosition
            Get
                Return New DocumentPosition(S)
            End Get
        End Property
        Public ReadOnly Property [End] As DocumentPosition
            Get
                Return New DocumentPosition(S + L)
            End Get
        End Property
        Public ReadOnly Property Length As Integer
            Get
                Return L
            End Get
        End Property
    End Class

    Public Class Bookmark
        Public Sub New(name As String, range As DocumentRange)
            Me.Name = name : Me.Range = range
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Range As DocumentRange
    End Class

    Public Class BookmarkCollection
        Implements IEnumerable(Of Bookmark)
        Private ReadOnly mModel As DocumentModel
        Friend Sub New(model As DocumentModel)
            mModel = model
        End Sub
        ''' <summary>The bookmark of that name (case-insensitive), or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As Bookmark
            Get
                Return mModel.Bookmarks.FirstOrDefault(Function(b) String.Equals(b.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return mModel.Bookmarks.Count
            End Get
        End Property
        Public Function Create(range As DocumentRange, name As String) As Bookmark
            Dim b As New Bookmark(name, mModel.Track(range.S, range.L))
            mModel.Bookmarks.Add(b)
            Return b
        End Function
        Public Function GetEnumerator() As IEnumerator(Of Bookmark) Implements IEnumerable(Of Bookmark).GetEnumerator
            Return mModel.Bookmarks.ToList().GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class SubDocument
        Friend ReadOnly Model As DocumentModel
        Friend Sub New(model As DocumentModel)
            Me.Model = model
        End Sub

        Public ReadOnly Property Bookmarks As BookmarkCollection
            Get
                Return New BookmarkCollection(Model)
            End Get
        End Property
        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(Model, 0, Model.Count)
            End Get
        End Property
        Public Property Selection As DocumentRange
            Get
                Return Model.Selection
            End Get
            Set(value As DocumentRange)
                Model.Selection.S = value.S : Model.Selection.L = value.L
            End Set
        End Property
        Public Sub SelectAll()
            Selection = Range
        End Sub
        Public Sub SelectBookmark(bookmark As Bookmark)
            Selection = bookmark.Range
        End Sub
        Public Function CreatePosition(pos As Integer) As DocumentPosition
            Return New DocumentPosition(pos)
        End Function
        Public Function CreateRange(start As Integer, length As Integer) As DocumentRange
            Return New DocumentRange(Model, start, length)
        End Function
        Public Function GetText(range As DocumentRange) As String
            Return Model.GetText(range.S, range.L)
        End Function
        Public Property Text As String
            Get
                Return Model.GetText(0, Model.Count)
            End Get
            Set(value As String)
                Model.Delete(0, Model.Count)
                Model.Insert(0, value)
            End Set
        End Property
        Public Sub Delete(range As DocumentRange)
            Model.Delete(range.S, range.L)
        End Sub
        Public Function InsertText(pos As DocumentPosition, text As String) As DocumentRange
            Model.Insert(pos.ToInt(), text)
            Return New DocumentRange(Model, pos.ToInt(), If(text, "").Replace(vbCrLf, vbCr).Length)
        End Function
        Public Sub Replace(range As DocumentRange, text As String)
            Model.Replace(range.S, range.L, text)
        End Sub
        ''' <summary>Replaces every match in range (the whole document when Nothing).</summary>
        Public Function ReplaceAll(find As String, replaceWith As String, options As SearchOptions, Optional range As DocumentRange = Nothing) As Integer
            If range Is Nothing Then range = Me.Range
            Return Model.ReplaceAll(find, replaceWith, range.S, range.L, (options And SearchOptions.CaseSensitive) <> 0, (options And SearchOptions.WholeWord) <> 0)
        End Function
    End Class

    Public Class Document
        Inherits SubDocument
        Friend ReadOnly Options As RichEditControlOptions
        Friend Sub New(model As DocumentModel, options As RichEditControlOptions)
            MyBase.New(model)
            Me.Options = options
        End Sub

        Public Property RtfText As String
            Get
                Return Export.RtfExporter.Export(Model)
            End Get
            Set(value As String)
                Import.Rtf.RtfImporter.Import(Model, value)
            End Set
        End Property

        ''' <summary>Merges Options.MailMerge.DataSource (a DataTable, DataView or DataSet) into a
        ''' copy of this document held by target: one copy per record, each on a new page.</summary>
        Public Sub MailMerge(target As Document)
            Dim rows = RichEditMailMergeOptions.Records(Options.MailMerge)
            target.Model.Clear()
            If rows.Count = 0 Then rows.Add(Nothing)
            For i = 0 To rows.Count - 1
                Dim one As New DocumentModel()
                one.AppendModel(Model)
                one.MergeRecord(rows(i))
                ' Each record after the first is preceded here by a page-break character.
                ' DevExpress mail merge by default starts each record in a new section instead.
                If i > 0 Then target.Model.Insert(target.Model.Count, ChrW(12))
                target.Model.AppendModel(one)
            Next
        End Sub
    End Class

End Namespace
