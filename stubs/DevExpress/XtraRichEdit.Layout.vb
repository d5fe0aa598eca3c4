' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.Layout): lays the document model out
' on pages (paper size and margins of the document, word wrap, tabs, alignment, page breaks) for
' printing and PDF export. Text is measured with the widths of the standard Helvetica font.
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit.Model

Namespace Global.DevExpress.XtraRichEdit.Layout

    Public Class LayoutText
        Public X As Single, Y As Single, Size As Single
        Public Bold As Boolean, Italic As Boolean
        Public Text As String
    End Class

    Public Class LayoutPage
        Public Width As Single, Height As Single
        Public ReadOnly Items As New List(Of LayoutText)
    End Class

    Public Class DocumentLayouter
        ' Helvetica advance widths (1/1000 em) of the characters 32 to 126.
        Private Shared ReadOnly W As Integer() = {278, 278, 355, 556, 556, 889, 667, 191, 333, 333, 389, 584, 278, 333, 278, 278,
            556, 556, 556, 556, 556, 556, 556, 556, 556, 556, 278, 278, 584, 584, 584, 556, 1015, 667, 667, 722, 722, 667, 611, 778,
            722, 278, 500, 667, 556, 833, 722, 778, 667, 778, 722, 667, 611, 722, 667, 944, 667, 667, 611, 278, 278, 278, 469, 556,
            333, 556, 556, 500, 556, 556, 278, 556, 556, 222, 222, 500, 222, 833, 556, 556, 556, 556, 333, 500, 278, 556, 500, 722,
            500, 500, 500, 334, 260, 334, 584}
        ' Helvetica-Bold advance widths of the same characters: the PDF draws bold text in that font.
        Private Shared ReadOnly WB As Integer() = {278, 333, 474, 556, 556, 889, 722, 238, 333, 333, 389, 584, 278, 333, 278, 278,
            556, 556, 556, 556, 556, 556, 556, 556, 556, 556, 333, 333, 584, 584, 584, 611, 975, 722, 722, 722, 722, 667, 611, 778,
            722, 278, 556, 722, 611, 833, 722, 778, 667, 778, 722, 667, 611, 722, 667, 944, 667, 667, 611, 333, 278, 333, 584, 556,
            333, 556, 611, 556, 611, 556, 333, 611, 611, 278, 278, 556, 278, 889, 611, 611, 611, 611, 389, 556, 333, 611, 556, 778,
            556, 556, 500, 389, 280, 389, 584}

        Public Shared Function CharWidth(c As Char, size As Single, bold As Boolean) As Single
            ' A letter with umlaut or accent is as wide as its base letter.
            If AscW(c) > 126 Then c = c.ToString().Normalize(Text.NormalizationForm.FormD)(0)
            Dim v = AscW(c)
            Dim wd = If(v >= 32 AndAlso v <= 126, If(bold, WB, W)(v - 32), If(c = "ß"c, 611, If(Char.IsUpper(c), 700, 556)))
            Return wd * size / 1000.0F
        End Function

        Private Shared Function Twips(header As String, word As String, def As Single) As Single
            Dim m = Regex.Match(header, "\\" & word & "(\d+)")
            Return If(m.Success, CSng(m.Groups(1).Value) / 20.0F, def)
        End Function

        ''' <summary>Pages of the document; paper A4 unless the document or paper names another size.</summary>
        Public Shared Function Paginate(m As DocumentModel, Optional paper As Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.Custom) As List(Of LayoutPage)
            Dim pw = Twips(m.Header, "paperw", 595.3F), ph = Twips(m.Header, "paperh", 841.9F)
            If paper = Drawing.Printing.PaperKind.A4 Then pw = 595.3F : ph = 841.9F
            If paper = Drawing.Printing.PaperKind.Letter Then pw = 612 : ph = 792
            Dim left = Twips(m.Header, "margl", 72), right = pw - Twips(m.Header, "margr", 72)
            Dim top = Twips(m.Header, "margt", 72), bottom = ph - Twips(m.Header, "margb", 72)
            Dim pages As New List(Of LayoutPage)
            Dim page As LayoutPage = Nothing, y = 0.0F
            ' Table rows: cells sit side by side between their \cellx borders, the row as high as its highest cell.
            Dim left0 = left, right0 = right, inRow = False, cellStart = False, rowTop = 0.0F, rowBottom = 0.0F, cellIdx = 0
            Dim cellX As New List(Of Single)
            Dim newPage = Sub()
                              page = New LayoutPage With {.Width = pw, .Height = ph}
                              pages.Add(page) : y = top
                              If inRow Then rowTop = top : rowBottom = top
                          End Sub
            newPage()
            Dim line As New List(Of LayoutText), word As New List(Of LayoutText)
            Dim x = 0.0F, wordW = 0.0F, lineSize = 0.0F, indent = 0.0F, align = ""
            Dim emitLine = Sub(size As Single)
                               ' Each line is always 1.2 times its largest font size high, because
                               ' the line spacing in the paragraph format is not read; DevExpress
                               ' applies that spacing.
                               Dim h = Math.Max(lineSize, size) * 1.2F
                               If y + h > bottom AndAlso y > top Then newPage()
                               Dim shift = 0.0F
                               If line.Count > 0 Then
                                   Dim last = line(line.Count - 1)
                                   Dim used = last.X + last.Text.Sum(Function(c) CharWidth(c, last.Size, last.Bold))
                                   ' Only centred and right-aligned lines are shifted, so
                                   ' justified lines stay left-aligned here, while DevExpress
                                   ' stretches them to both margins.
                                   If align = "qc" Then shift = (right - used) / 2
                                   If align = "qr" Then shift = right - used
                               End If
                               For Each t In line
                                   t.X += shift : t.Y = y + Math.Max(lineSize, size) : page.Items.Add(t)
                               Next
                               y += h : line.Clear() : lineSize = 0 : x = left + indent
                           End Sub
            Dim flushWord = Sub()
                                If word.Count = 0 Then Return
                                If x + wordW > right AndAlso line.Count > 0 Then
                                    emitLine(0)
                                End If
                                For Each t In word
                                    t.X = x : x += t.Text.Sum(Function(c) CharWidth(c, t.Size, t.Bold))
                                    lineSize = Math.Max(lineSize, t.Size)
                                    Dim lt = If(line.Count > 0, line(line.Count - 1), Nothing)
                                    If lt IsNot Nothing AndAlso lt.Size = t.Size AndAlso lt.Bold = t.Bold AndAlso lt.Italic = t.Italic AndAlso Math.Abs(lt.X + lt.Text.Sum(Function(c) CharWidth(c, lt.Size, lt.Bold)) - t.X) < 0.01 Then
                                        line(line.Count - 1).Text &= t.Text
                                    Else
                                        line.Add(t)
                                    End If
                                Next
                                word.Clear() : wordW = 0
                            End Sub
            Dim paraStart = True, size0 = 12.0F
            For i = 0 To m.Count - 1
                Dim ch = m.Chars(i)
                If paraStart Then
                    Dim j = i
                    While j < m.Count - 1 AndAlso m.Chars(j).C <> DocumentModel.ParaMark AndAlso m.Chars(j).C <> DocumentModel.CellMark AndAlso m.Chars(j).C <> DocumentModel.RowMark : j += 1 : End While
                    Dim p = If(m.Chars(j).P, "")
                    align = Regex.Match(p, "\\(q[lcrj])").Groups(1).Value
                    indent = Twips(p, "li", 0)
                    left = left0 : right = right0
                    If p.Contains("\intbl") Then
                        If Not inRow Then
                            inRow = True : cellStart = True : rowTop = y : rowBottom = y : cellIdx = 0 : cellX.Clear()
                            Dim k = i
                            While k < m.Count AndAlso m.Chars(k).C <> DocumentModel.RowMark : k += 1 : End While
                            If k < m.Count Then
                                For Each cm As Match In Regex.Matches(If(m.Chars(k).X, ""), "\\cellx(-?\d+)") : cellX.Add(CSng(cm.Groups(1).Value) / 20) : Next
                            End If
                        End If
                        If cellStart Then y = rowTop : cellStart = False
                        left = left0 + If(cellIdx > 0 AndAlso cellIdx <= cellX.Count, cellX(cellIdx - 1), 0) + 3
                        right = If(cellIdx < cellX.Count, left0 + cellX(cellIdx) - 3, right0)
                    End If
                    y += Twips(p, "sb", 0)
                    x = left + indent + Twips(p, "fi", 0)
                    paraStart = False
                End If
                Dim f = If(ch.F, "")
                Dim sm = Regex.Match(f, "\\fs(\d+)")
                Dim size = If(sm.Success, CSng(sm.Groups(1).Value) / 2, 12.0F)
                If Regex.IsMatch(f, "\\v(?=\\|$)") Then Continue For
                Select Case ch.C
                    Case DocumentModel.ParaMark
                        flushWord() : emitLine(size)
                        y += Twips(If(ch.P, ""), "sa", 0) : paraStart = True
                    Case DocumentModel.CellMark
                        flushWord() : emitLine(size)
                        rowBottom = Math.Max(rowBottom, y) : cellIdx += 1 : cellStart = True : paraStart = True
                    Case DocumentModel.RowMark
                        flushWord() : If line.Count > 0 Then emitLine(size)
                        y = Math.Max(rowBottom, y) : inRow = False : paraStart = True
                    Case DocumentModel.LineBreak
                        flushWord() : emitLine(size)
                    Case DocumentModel.PageBreak
                        flushWord() : If line.Count > 0 Then emitLine(size)
                        newPage()
                    Case ChrW(9)
                        ' A tab always moves to the next multiple of 36 points from the left edge,
                        ' and tab stops set in the paragraph format are ignored; DevExpress places
                        ' tabs at those stops.
                        flushWord() : x = left + (CInt(Math.Floor((x - left) / 36.0F)) + 1) * 36.0F
                    ' Embedded objects such as pictures take no space and are not drawn, while the
                    ' DevExpress layout places them on the page.
                    Case DocumentModel.ObjectMark
                    Case Else
                        Dim t As New LayoutText With {.Size = size, .Bold = Regex.IsMatch(f, "\\b(?=\\|$)"), .Italic = Regex.IsMatch(f, "\\i(?=\\|$)"), .Text = ch.C}
                        wordW += CharWidth(ch.C, size, t.Bold)
                        If word.Count > 0 AndAlso word(word.Count - 1).Size = t.Size AndAlso word(word.Count - 1).Bold = t.Bold AndAlso word(word.Count - 1).Italic = t.Italic Then
                            word(word.Count - 1).Text &= t.Text
                        Else
                            word.Add(t)
                        End If
                        If ch.C = " "c Then flushWord()
                End Select
            Next
            flushWord()
            If line.Count > 0 Then emitLine(0)
            Return pages
        End Function
    End Class

End Namespace
