' Stand-in for DevExpress (DevExpress.Pdf.Native): a small PDF 1.4 writer. It writes laid-out
' pages as text in the standard Helvetica fonts (WinAnsi encoding, uncompressed content streams)
' with the document information (title, author, subject, creator).
Imports System.Globalization
Imports DevExpress.XtraRichEdit.Layout

Namespace Global.DevExpress.Pdf.Native

    Public Class PdfWriter

        Public Shared Sub Write(pages As List(Of LayoutPage), stream As IO.Stream, info As IDictionary(Of String, String))
            If pages.Count = 0 Then pages.Add(New LayoutPage With {.Width = 595.3F, .Height = 841.9F})
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids = String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(k) (8 + 2 * k) & " 0 R"))
            objs.Add("<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count & " >>")
            For Each f In {"Helvetica", "Helvetica-Bold", "Helvetica-Oblique", "Helvetica-BoldOblique"}
                objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /" & f & " /Encoding /WinAnsiEncoding >>")
            Next
            Dim sb As New Text.StringBuilder("<<")
            If info IsNot Nothing Then
                For Each kv In info
                    If Not String.IsNullOrEmpty(kv.Value) Then sb.Append(" /").Append(kv.Key).Append(" (").Append(Str(kv.Value)).Append(")")
                Next
            End If
            objs.Add(sb.Append(" >>").ToString())
            For k = 0 To pages.Count - 1
                Dim pg = pages(k)
                objs.Add(String.Format(CultureInfo.InvariantCulture, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /Font << /F1 3 0 R /F2 4 0 R /F3 5 0 R /F4 6 0 R >> >> /Contents {2} 0 R >>", pg.Width, pg.Height, 9 + 2 * k))
                Dim c As New Text.StringBuilder()
                For Each t In pg.Items
                    ' A run of spaces alone (e.g. a narrow spacer between digits) stays a gap: a text reader
                    ' takes every space glyph for a word break, however narrow.
                    If t.Text.Trim() = "" Then Continue For
                    Dim fnt = 1 + If(t.Bold, 1, 0) + If(t.Italic, 2, 0)
                    c.AppendFormat(CultureInfo.InvariantCulture, "BT /F{0} {1:0.##} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET" & vbLf, fnt, t.Size, t.X, pg.Height - t.Y, Str(t.Text))
                Next
                objs.Add("<< /Length " & c.Length & " >>" & vbLf & "stream" & vbLf & c.ToString() & "endstream")
            Next

            Dim latin = Text.Encoding.GetEncoding(28591)
            Dim pos As Long = 0
            Dim offsets As New List(Of Long)
            Dim w = Sub(s As String)
                        Dim b = latin.GetBytes(s)
                        stream.Write(b, 0, b.Length) : pos += b.Length
                    End Sub
            w("%PDF-1.4" & vbLf)
            For k = 0 To objs.Count - 1
                offsets.Add(pos)
                w((k + 1) & " 0 obj" & vbLf & objs(k) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = pos
            w("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                w(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            w("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R /Info 7 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            stream.Flush()
        End Sub

        ''' <summary>A PDF string body in WinAnsi: ( ) \ escaped, other bytes above 126 as octal.</summary>
        Private Shared Function Str(s As String) As String
            ' Characters outside Windows-1252 come out as "?" in this stub, because it writes only
            ' the standard Helvetica fonts; DevExpress's PDF export embeds the document's fonts
            ' and keeps such text.
            Dim bytes = Text.Encoding.GetEncoding(1252, Text.EncoderFallback.ReplacementFallback, Text.DecoderFallback.ReplacementFallback).GetBytes(s)
            Dim sb As New Text.StringBuilder()
            For Each b In bytes
                Select Case b
                    Case 40, 41, 92 : sb.Append("\"c).Append(ChrW(b))
                    Case 32 To 126 : sb.Append(ChrW(b))
                    Case Else : sb.Append("\").Append(Convert.ToString(b, 8).PadLeft(3, "0"c))
                End Select
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
