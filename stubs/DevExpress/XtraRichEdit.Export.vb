' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.Export): writes the document model
' as RTF: font and colour tables, then one group per run of equally formatted text, with
' bookmarks, fields, tables and kept raw parts in place.
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraRichEdit.Export

    Public Class RtfExporter

        Public Shared Function Export(m As DocumentModel) As String
            Dim sb As New Text.StringBuilder()
            ' The header here holds only the font table, the colour table, and the kept header and
            ' document words. DevExpress writes a stylesheet into its RTF output, and this stub
            ' writes none.
            sb.Append("{\rtf1\deff").Append(m.DefaultFont).Append("{\fonttbl")
            If m.Fonts.Count = 0 Then sb.Append("{\f0 Times New Roman;}")
            For Each kv In m.Fonts
                sb.Append("{\f").Append(kv.Key).Append(" ").Append(Escape(kv.Value)).Append(";}")
            Next
            sb.Append("}{\colortbl")
            If m.Colors.Count = 0 Then sb.Append("\red0\green0\blue0;")
            For Each c In m.Colors
                sb.AppendFormat("\red{0}\green{1}\blue{2};", c.R, c.G, c.B)
            Next
            sb.Append("}").Append(m.Header).Append(vbCrLf)

            Dim n = m.Count
            Dim run As String = Nothing
            Dim closeRun = Sub()
                               If run IsNot Nothing Then sb.Append("}") : run = Nothing
                           End Sub
            Dim paraEnd = -1
            Dim fEnd = m.Fields.Where(Function(x) x.Result.L > 0).ToLookup(Function(x) x.Result.S + x.Result.L)
            Dim bEnd = m.Bookmarks.Where(Function(x) x.Range.L > 0).ToLookup(Function(x) x.Range.S + x.Range.L)
            Dim fStart = m.Fields.ToLookup(Function(x) x.Result.S), bStart = m.Bookmarks.ToLookup(Function(x) x.Range.S)
            For i = 0 To n
                For Each f In fEnd(i)
                    closeRun() : sb.Append("}}")
                Next
                For Each b In bEnd(i)
                    sb.Append("{\*\bkmkend ").Append(Escape(b.Name)).Append("}")
                Next
                If i = n Then Exit For
                Dim ch = m.Chars(i)
                If i > paraEnd Then
                    closeRun()
                    paraEnd = i
                    While paraEnd < n - 1 AndAlso Not IsParaEnd(m.Chars(paraEnd).C) : paraEnd += 1 : End While
                    Dim p = If(m.Chars(paraEnd).P, "")
                    If p.Contains("\intbl") AndAlso (i = 0 OrElse m.Chars(i - 1).C = DocumentModel.RowMark OrElse Not If(m.Chars(i - 1).P, "").Contains("\intbl")) Then
                        For k = i To n - 1
                            If m.Chars(k).C = DocumentModel.RowMark Then sb.Append(m.Chars(k).X) : Exit For
                        Next
                    End If
                    sb.Append("\pard").Append(p).Append(" ")
                End If
                For Each b In bStart(i)
                    sb.Append("{\*\bkmkstart ").Append(Escape(b.Name)).Append("}")
                    If b.Range.L = 0 Then sb.Append("{\*\bkmkend ").Append(Escape(b.Name)).Append("}")
                Next
                For Each f In fStart(i)
                    closeRun()
                    sb.Append("{\field{\*\fldinst{ ").Append(Escape(f.Code)).Append(" }}{\fldrslt ")
                    If f.Result.L = 0 Then sb.Append("}}")
                Next
                Select Case ch.C
                    Case DocumentModel.ParaMark : closeRun() : sb.Append("\par" & vbCrLf)
                    Case DocumentModel.CellMark : closeRun() : sb.Append("\cell ")
                    Case DocumentModel.RowMark : closeRun() : sb.Append("\row" & vbCrLf)
                    Case DocumentModel.ObjectMark : closeRun() : sb.Append(ch.X)
                    Case Else
                        If run Is Nothing OrElse run <> If(ch.F, "") Then
                            closeRun() : run = If(ch.F, "")
                            sb.Append("{").Append(run).Append(If(run = "", "", " "))
                        End If
                        Select Case ch.C
                            Case ChrW(9) : sb.Append("\tab ")
                            Case DocumentModel.LineBreak : sb.Append("\line ")
                            Case DocumentModel.PageBreak : sb.Append("\page ")
                            Case Else : sb.Append(Escape(ch.C))
                        End Select
                End Select
            Next
            closeRun()
            sb.Append("}")
            Return sb.ToString()
        End Function

        Private Shared Function IsParaEnd(c As Char) As Boolean
            Return c = DocumentModel.ParaMark OrElse c = DocumentModel.CellMark OrElse c = DocumentModel.RowMark
        End Function

        Friend Shared Function Escape(s As String) As String
            Dim sb As New Text.StringBuilder()
            For Each c In s
                Select Case c
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(c)
                    Case ChrW(0) To ChrW(31) : sb.Append(" ")
                    Case ChrW(32) To ChrW(126) : sb.Append(c)
                    Case Else
                        Dim v = AscW(c)
                        sb.Append("\u").Append(If(v > 32767, v - 65536, v)).Append("?")
                End Select
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
