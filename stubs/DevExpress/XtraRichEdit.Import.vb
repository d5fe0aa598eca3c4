' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.Import): reads RTF and plain text
' into the document model: text with its character and paragraph format, bookmarks
' (\bkmkstart/\bkmkend), fields (\field with \fldinst and \fldrslt), tables, and embedded
' pictures and headers kept as raw RTF.
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraRichEdit.Import.Rtf

    Public Class RtfImporter
        Private Const CharWords = "|f|fs|b|i|ul|uld|uldb|ulw|ulth|uldash|ulwave|strike|striked|cf|cb|chcbpat|highlight|super|sub|up|dn|caps|scaps|v|expnd|expndtw|charscalex|"
        Private Const ToggleWords = "|b|i|ul|uld|uldb|ulw|ulth|uldash|ulwave|strike|striked|caps|scaps|v|"
        Private Const ParaWords = "^(q[lcrj]|li|ri|fi|lin|rin|sb|sa|sl|slmult|intbl|tx|tq[rcd]|tqdec|tl\w+|keepn?|ls|ilvl|nowidctlpar|widctlpar|brdr\w+|box)$"
        ''' <summary>
        ''' Groups listed here are dropped whole, so imported text keeps none of the stylesheet's
        ''' named styles or the document info. DevExpress reads both of these into the document.
        ''' </summary>
        Private Const SkipGroups = "|stylesheet|info|listtext|pntext|pn|nonshppict|xmlnstbl|rsidtbl|generator|themedata|colorschememapping|latentstyles|datastore|pgdsctbl|fchars|lchars|revtbl|filetbl|mmathPr|"
        ''' <summary>
        ''' Headers, footers and list tables are not parsed here. They are appended as raw RTF to
        ''' the model's Header and written back unchanged. DevExpress builds section headers,
        ''' footers and numbering lists from these groups.
        ''' </summary>
        Private Const KeepGroups = "|listtable|listoverridetable|header|headerl|headerr|headerf|footer|footerl|footerr|footerf|"
        ''' <summary>
        ''' A picture or shape group becomes one ObjectMark character that carries its raw RTF,
        ''' unlike DevExpress, which loads it as an inline picture or floating object.
        ''' </summary>
        Private Const ObjectGroups = "|pict|object|shp|shpgrp|shppict|"
        Private Const DocWords = "^(paperw|paperh|margl|margr|margt|margb|landscape|gutter|deftab|headery|footery|titlepg|facingp)$"

        Private Class St
            Public CF As SortedDictionary(Of String, String)
            Public P As String
            Public Uc As Integer
            Public IsField As Boolean, IsResult As Boolean
            Public Function Copy() As St
                Return New St With {.CF = New SortedDictionary(Of String, String)(CF), .P = P, .Uc = Uc}
            End Function
        End Class

        Public Shared Sub Import(model As DocumentModel, rtf As String)
            model.Clear()
            If rtf Is Nothing OrElse Not rtf.TrimStart().StartsWith("{\rtf") Then
                model.Insert(0, If(rtf, ""))
                Return
            End If
            Dim chars As New List(Of RtfChar)
            Dim fields As New List(Of Tuple(Of String, Integer, Integer))
            Dim marks As New Dictionary(Of String, Integer)
            Dim bms As New List(Of Tuple(Of String, Integer, Integer))
            Dim fstack As New Stack(Of Object())
            Dim stack As New Stack(Of St)
            Dim st As New St With {.CF = New SortedDictionary(Of String, String), .P = "", .Uc = 1}
            Dim enc As Text.Encoding = Text.Encoding.GetEncoding(28591)
            Dim rowDef As String = "", inRowDef = False, skipN = 0, fmt As String = Nothing
            Dim i = 0, n = rtf.Length

            Dim add = Sub(c As Char, x As String)
                          If skipN > 0 Then skipN -= 1 : Return
                          inRowDef = False
                          If fmt Is Nothing Then
                              If Not st.CF.ContainsKey("f") Then st.CF("f") = model.DefaultFont.ToString()
                              Dim sb As New Text.StringBuilder()
                              For Each kv In st.CF : sb.Append("\" & kv.Key & kv.Value) : Next
                              fmt = String.Intern(sb.ToString())
                          End If
                          chars.Add(New RtfChar With {.C = c, .F = fmt, .P = st.P, .X = x})
                      End Sub

            While i < n
                Dim c = rtf(i)
                If c = "{"c Then
                    Dim close = MatchBrace(rtf, i)
                    Dim m = Regex.Match(rtf.Substring(i, Math.Min(40, n - i)), "^\{\s*(\\\*\s*)?\\([a-z]+)")
                    Dim w = If(m.Success, m.Groups(2).Value, "")
                    Dim starred = m.Success AndAlso m.Groups(1).Success
                    Dim raw = rtf.Substring(i, close - i + 1)
                    If w = "bkmkstart" AndAlso starred Then
                        marks(GroupText(raw)) = chars.Count : i = close + 1 : Continue While
                    ElseIf w = "bkmkend" AndAlso starred Then
                        Dim name = GroupText(raw)
                        If marks.ContainsKey(name) Then bms.Add(Tuple.Create(name, marks(name), chars.Count)) : marks.Remove(name)
                        i = close + 1 : Continue While
                    ElseIf w = "fldinst" Then
                        If fstack.Count > 0 Then fstack.Peek()(0) = GroupText(raw).Trim()
                        i = close + 1 : Continue While
                    ElseIf w = "fonttbl" Then
                        For Each fm As Match In Regex.Matches(raw, "\\f(\d+)(?:\\[a-z]+-?\d* ?|\{[^{}]*\}|\s)*([^;{}\\]*);")
                            model.Fonts(CInt(fm.Groups(1).Value)) = fm.Groups(2).Value.Trim()
                        Next
                        i = close + 1 : Continue While
                    ElseIf w = "colortbl" Then
                        Dim parts = raw.Substring(10, raw.Length - 11).Split(";"c)
                        For k = 0 To parts.Length - 2
                            Dim r = Regex.Match(parts(k), "\\red(\d+)"), g = Regex.Match(parts(k), "\\green(\d+)"), b = Regex.Match(parts(k), "\\blue(\d+)")
                            model.Colors.Add(Color.FromArgb(If(r.Success, CInt(r.Groups(1).Value), 0), If(g.Success, CInt(g.Groups(1).Value), 0), If(b.Success, CInt(b.Groups(1).Value), 0)))
                        Next
                        i = close + 1 : Continue While
                    ElseIf KeepGroups.Contains("|" & w & "|") Then
                        model.Header &= raw : i = close + 1 : Continue While
                    ElseIf ObjectGroups.Contains("|" & w & "|") Then
                        add(DocumentModel.ObjectMark, raw) : i = close + 1 : Continue While
                    ElseIf starred OrElse SkipGroups.Contains("|" & w & "|") Then
                        i = close + 1 : Continue While
                    End If
                    stack.Push(st) : st = st.Copy() : fmt = Nothing
                    If w = "field" Then
                        st.IsField = True : fstack.Push(New Object() {"", -1, -1})
                    ElseIf w = "fldrslt" AndAlso fstack.Count > 0 Then
                        st.IsResult = True : fstack.Peek()(1) = chars.Count
                    End If
                    i += 1
                ElseIf c = "}"c Then
                    If st.IsResult AndAlso fstack.Count > 0 Then fstack.Peek()(2) = chars.Count
                    If st.IsField AndAlso fstack.Count > 0 Then
                        Dim f = fstack.Pop()
                        Dim s0 = If(CInt(f(1)) < 0, chars.Count, CInt(f(1))), e0 = If(CInt(f(2)) < 0, chars.Count, CInt(f(2)))
                        fields.Add(Tuple.Create(CStr(f(0)), s0, e0))
                    End If
                    If stack.Count > 0 Then st = stack.Pop() : fmt = Nothing
                    i += 1
                ElseIf c = "\"c Then
                    Dim m = Regex.Match(rtf.Substring(i, Math.Min(48, n - i)), "^\\([a-z]+)(-?\d+)? ?")
                    If Not m.Success Then
                        Dim sym = If(i + 1 < n, rtf(i + 1), " "c)
                        i += 2
                        Select Case sym
                            Case "'"c
                                Dim b = Convert.ToByte(rtf.Substring(i, 2), 16) : i += 2
                                add(enc.GetString(New Byte() {b})(0), Nothing)
                            Case "~"c : add(ChrW(160), Nothing)
                            Case "_"c : add("-"c, Nothing)
                            Case "-"c, "*"c
                            Case ChrW(13), ChrW(10) : add(DocumentModel.ParaMark, Nothing)
                            Case Else : add(sym, Nothing)
                        End Select
                        Continue While
                    End If
                    i += m.Length
                    Dim w = m.Groups(1).Value, prm = m.Groups(2).Value
                    Select Case w
                        ' In this stub \sect becomes an ordinary paragraph mark, so section breaks
                        ' are lost. DevExpress starts a new section at each \sect.
                        Case "par", "sect" : add(DocumentModel.ParaMark, Nothing)
                        Case "line" : add(DocumentModel.LineBreak, Nothing)
                        Case "tab" : add(ChrW(9), Nothing)
                        Case "page" : add(DocumentModel.PageBreak, Nothing)
                        Case "cell", "nestcell" : add(DocumentModel.CellMark, Nothing)
                        Case "row", "nestrow" : add(DocumentModel.RowMark, rowDef)
                        Case "emdash" : add(ChrW(&H2014), Nothing)
                        Case "endash" : add(ChrW(&H2013), Nothing)
                        Case "bullet" : add(ChrW(&H2022), Nothing)
                        Case "lquote" : add(ChrW(&H2018), Nothing)
                        Case "rquote" : add(ChrW(&H2019), Nothing)
                        Case "ldblquote" : add(ChrW(&H201C), Nothing)
                        Case "rdblquote" : add(ChrW(&H201D), Nothing)
                        Case "emspace", "enspace", "qmspace" : add(" "c, Nothing)
                        Case "u"
                            Dim v = CInt(prm) : If v < 0 Then v += 65536
                            add(ChrW(v), Nothing) : skipN = st.Uc
                        Case "uc" : st.Uc = CInt(prm)
                        Case "ansicpg"
                            Try
                                enc = Text.Encoding.GetEncoding(CInt(prm))
                            Catch ex As Exception
                            End Try
                        Case "deff" : model.DefaultFont = CInt(prm)
                        Case "bin" : i += CInt(prm)
                        Case "plain" : st.CF.Clear() : fmt = Nothing
                        Case "pard" : st.P = "" : inRowDef = False
                        Case "trowd" : rowDef = "\trowd" : inRowDef = True
                        Case "ulnone", "nosupersub"
                            For Each k In st.CF.Keys.Where(Function(x) If(w = "ulnone", x.StartsWith("ul"), x = "super" OrElse x = "sub")).ToList()
                                st.CF.Remove(k)
                            Next
                            fmt = Nothing
                        Case Else
                            If CharWords.Contains("|" & w & "|") Then
                                If w.StartsWith("ul") Then
                                    For Each k In st.CF.Keys.Where(Function(x) x.StartsWith("ul")).ToList() : st.CF.Remove(k) : Next
                                End If
                                If w = "super" Then st.CF.Remove("sub")
                                If w = "sub" Then st.CF.Remove("super")
                                If prm = "0" AndAlso ToggleWords.Contains("|" & w & "|") Then st.CF.Remove(w) Else st.CF(w) = prm
                                fmt = Nothing
                            ElseIf Regex.IsMatch(w, ParaWords) Then
                                st.P &= "\" & w & prm
                                If w = "intbl" Then inRowDef = False
                            ElseIf Regex.IsMatch(w, DocWords) Then
                                model.Header &= "\" & w & prm
                            ElseIf inRowDef Then
                                rowDef &= "\" & w & prm
                            End If
                    End Select
                ElseIf c = ChrW(13) OrElse c = ChrW(10) Then
                    i += 1
                Else
                    add(c, Nothing) : i += 1
                End If
            End While

            model.InsertChars(0, chars)
            For Each b In bms
                model.Bookmarks.Add(New API.Native.Bookmark(b.Item1, model.Track(b.Item2, b.Item3 - b.Item2)))
            Next
            For Each f In fields.OrderBy(Function(x) x.Item2)
                model.Fields.Add(New FieldData With {.Code = f.Item1, .Result = model.Track(f.Item2, f.Item3 - f.Item2)})
            Next
            model.OnChanged()
        End Sub

        ''' <summary>Index of the brace closing the group that opens at start.</summary>
        Friend Shared Function MatchBrace(s As String, start As Integer) As Integer
            Dim depth = 0, i = start
            While i < s.Length
                Select Case s(i)
                    Case "\"c : i += 1
                    Case "{"c : depth += 1
                    Case "}"c
                        depth -= 1
                        If depth = 0 Then Return i
                End Select
                i += 1
            End While
            Return s.Length - 1
        End Function

        ''' <summary>The plain text of a group: control words dropped, escapes decoded.</summary>
        Friend Shared Function GroupText(raw As String) As String
            Dim t = Regex.Replace(raw, "\\'([0-9a-fA-F]{2})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)).ToString())
            t = Regex.Replace(t, "\\u(-?\d+)\??", Function(m) ChrW((CInt(m.Groups(1).Value) + 65536) Mod 65536).ToString())
            t = Regex.Replace(t, "\\([\\{}])|\\\*|\\[a-z]+-?\d* ?|[{}\r\n]", "$1")
            Return t
        End Function
    End Class

End Namespace
