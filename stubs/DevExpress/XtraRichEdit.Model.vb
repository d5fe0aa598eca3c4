' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.Model): the document model behind
' RichEditDocumentServer and RichEditControl. A document is a list of characters, each with its
' character and paragraph format kept as RTF control words, plus live ranges (selection,
' bookmarks, field results) that follow every insertion and deletion.
Imports DevExpress.XtraRichEdit.API.Native

Namespace Global.DevExpress.XtraRichEdit.Model

    ''' <summary>One character: C, its character format F and paragraph format P (RTF control
    ''' words), and X, the raw RTF of an embedded object or the row definition of a row end.</summary>
    Public Structure RtfChar
        Public C As Char
        Public F As String
        Public P As String
        Public X As String
    End Structure

    ''' <summary>A field: its code (e.g. "MERGEFIELD Name") and the range of its result.</summary>
    Public Class FieldData
        Public Code As String
        Public Result As DocumentRange
        Public ReadOnly Property MergeFieldName As String
            Get
                Dim m = Text.RegularExpressions.Regex.Match(Code, "^\s*MERGEFIELD\s+(?:""([^""]+)""|([^\s\\]+))", Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not m.Success Then Return Nothing
                Return If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value)
            End Get
        End Property
    End Class

    Public Class DocumentModel
        Public Const ParaMark As Char = ChrW(13), LineBreak As Char = ChrW(11), PageBreak As Char = ChrW(12)
        Public Const CellMark As Char = ChrW(7), RowMark As Char = ChrW(30), ObjectMark As Char = ChrW(&HFFFC)

        Public ReadOnly Chars As New List(Of RtfChar)
        Public ReadOnly Bookmarks As New List(Of Bookmark)
        Public ReadOnly Fields As New List(Of FieldData)
        Public ReadOnly Fonts As New SortedDictionary(Of Integer, String)
        Public ReadOnly Colors As New List(Of Color)
        Public DefaultFont As Integer
        ''' <summary>Raw RTF kept as read: list tables, page and section settings, headers, footers.</summary>
        Public Header As String = ""
        Public ReadOnly Selection As DocumentRange
        Private ReadOnly mTracked As New List(Of DocumentRange)
        Public Event Changed As EventHandler

        Public Sub New()
            Selection = Track(0, 0)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Chars.Count
            End Get
        End Property

        ''' <summary>A range that follows later edits.</summary>
        Public Function Track(start As Integer, length As Integer) As DocumentRange
            Dim r As New DocumentRange(Me, start, length)
            mTracked.Add(r)
            Return r
        End Function

        Public Sub Clear()
            Chars.Clear() : Bookmarks.Clear() : Fields.Clear() : Fonts.Clear() : Colors.Clear()
            mTracked.Clear() : mTracked.Add(Selection)
            Selection.S = 0 : Selection.L = 0
            Header = "" : DefaultFont = 0
            OnChanged()
        End Sub

        Public Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Function PlainText() As String
            Dim sb As New Text.StringBuilder(Chars.Count)
            For Each c In Chars
                sb.Append(c.C)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Text as a reader sees it: paragraphs and rows end in CR LF, cells in a tab.</summary>
        Public Function GetText(start As Integer, length As Integer) As String
            Dim sb As New Text.StringBuilder()
            For i = start To Math.Min(start + length, Chars.Count) - 1
                Select Case Chars(i).C
                    Case ParaMark, RowMark, LineBreak : sb.Append(vbCrLf)
                    Case CellMark : sb.Append(vbTab)
                    Case ObjectMark, PageBreak
                    Case Else : sb.Append(Chars(i).C)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Inserts text at pos in the format found there; CR LF, CR or LF start a new paragraph.</summary>
        Public Sub Insert(pos As Integer, text As String)
            If String.IsNullOrEmpty(text) Then Return
            text = text.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
            Dim f = "", p = ""
            Dim n = If(pos > 0 AndAlso (pos >= Chars.Count OrElse Chars(pos - 1).C <> ParaMark), pos - 1, pos)
            If n >= 0 AndAlso n < Chars.Count Then f = Chars(n).F : p = Chars(n).P
            If pos < Chars.Count Then p = Chars(pos).P
            Dim list As New List(Of RtfChar)
            For Each c In text
                list.Add(New RtfChar With {.C = c, .F = f, .P = p})
            Next
            InsertChars(pos, list)
        End Sub

        Public Sub InsertChars(pos As Integer, list As List(Of RtfChar))
            Chars.InsertRange(pos, list)
            Dim k = list.Count
            For Each r In mTracked
                If pos < r.S OrElse (pos = r.S AndAlso r.L = 0) Then
                    r.S += k
                ElseIf pos < r.S + r.L Then
                    r.L += k
                End If
            Next
            OnChanged()
        End Sub

        ''' <summary>Deletes the characters; bookmarks and fields lying wholly inside go with them.</summary>
        Public Sub Delete(start As Integer, length As Integer)
            If length <= 0 Then Return
            Dim a = start, b = start + length
            Chars.RemoveRange(a, length)
            Bookmarks.RemoveAll(Function(x) Inside(x.Range, a, b))
            Fields.RemoveAll(Function(x) Inside(x.Result, a, b))
            mTracked.RemoveAll(Function(r) r IsNot Selection AndAlso Inside(r, a, b))
            For Each r In mTracked
                Dim e = r.S + r.L
                r.S = MapPos(r.S, a, b) : r.L = MapPos(e, a, b) - r.S
            Next
            OnChanged()
        End Sub

        Private Shared Function Inside(r As DocumentRange, a As Integer, b As Integer) As Boolean
            Return (r.L > 0 AndAlso a <= r.S AndAlso r.S + r.L <= b) OrElse (r.L = 0 AndAlso a < r.S AndAlso r.S < b)
        End Function

        Private Shared Function MapPos(x As Integer, a As Integer, b As Integer) As Integer
            Return If(x <= a, x, If(x >= b, x - (b - a), a))
        End Function

        ''' <summary>Replaces a span with text in the span's own format.</summary>
        Public Sub Replace(start As Integer, length As Integer, text As String)
            If String.IsNullOrEmpty(text) Then Delete(start, length) : Return
            Dim f = If(start < Chars.Count, Chars(start).F, ""), k = Chars.Count
            Insert(start, text)
            ' Insert makes one paragraph mark of CR LF: the new text is as long as the document grew.
            k = Chars.Count - k
            For i = start To start + k - 1
                If i < Chars.Count AndAlso Chars(i).C <> ParaMark Then
                    Dim c = Chars(i) : c.F = f : Chars(i) = c
                End If
            Next
            Delete(start + k, length)
        End Sub

        ''' <summary>Replaces every match inside [start, start+length); returns the count.</summary>
        Public Function ReplaceAll(find As String, repl As String, start As Integer, length As Integer, caseSensitive As Boolean, wholeWord As Boolean) As Integer
            If String.IsNullOrEmpty(find) Then Return 0
            Dim text = PlainText()
            Dim cmp = If(caseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim hits As New List(Of Integer)
            Dim stop0 = Math.Min(start + length, text.Length)
            Dim i = text.IndexOf(find, start, Math.Max(0, stop0 - start), cmp)
            While i >= 0 AndAlso i + find.Length <= stop0
                If Not wholeWord OrElse ((i = 0 OrElse Not Char.IsLetterOrDigit(text(i - 1))) AndAlso (i + find.Length >= text.Length OrElse Not Char.IsLetterOrDigit(text(i + find.Length)))) Then
                    hits.Add(i) : i += find.Length
                Else
                    i += 1
                End If
                If i >= stop0 Then Exit While
                i = text.IndexOf(find, i, stop0 - i, cmp)
            End While
            For k = hits.Count - 1 To 0 Step -1
                Replace(hits(k), find.Length, repl)
            Next
            Return hits.Count
        End Function

        ''' <summary>Appends a copy of another document's content, bookmarks and fields.</summary>
        Public Sub AppendModel(src As DocumentModel)
            Dim off = Chars.Count
            If off = 0 Then
                For Each kv In src.Fonts : Fonts(kv.Key) = kv.Value : Next
                Colors.AddRange(src.Colors) : Header = src.Header : DefaultFont = src.DefaultFont
            End If
            InsertChars(off, New List(Of RtfChar)(src.Chars))
            For Each b In src.Bookmarks
                Bookmarks.Add(New Bookmark(b.Name, Track(b.Range.S + off, b.Range.L)))
            Next
            For Each f In src.Fields
                Fields.Add(New FieldData With {.Code = f.Code, .Result = Track(f.Result.S + off, f.Result.L)})
            Next
        End Sub

        ''' <summary>Fills every MERGEFIELD from the record's columns (an unknown column gives an
        ''' empty text); the fields become plain text.</summary>
        Public Sub MergeRecord(row As DataRow)
            Dim list = Fields.Where(Function(x) x.MergeFieldName IsNot Nothing).OrderByDescending(Function(x) x.Result.S).ToList()
            For Each fld In list
                Dim name = fld.MergeFieldName, value = ""
                If row IsNot Nothing AndAlso row.Table.Columns.Contains(name) AndAlso Not IsDBNull(row(name)) Then value = row(name).ToString()
                Dim s = fld.Result.S, l = fld.Result.L
                Fields.Remove(fld)
                Replace(s, l, value)
            Next
        End Sub
    End Class

End Namespace
