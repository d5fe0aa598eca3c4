' Stand-in for DevExpress WinForms (DevExpress.XtraRichEdit.UI): RichEditBarController, the
' rich-edit bars and their bar items. Each item acts on its RichEditControl (the controller's, or
' the first one on the bar manager's form) as far as the RichTextBox inside it can.
Imports System.ComponentModel
Imports DevExpress.XtraBars

Namespace Global.DevExpress.XtraRichEdit.UI

    Friend Interface IRichEditItem
        Property Control As RichEditControl
    End Interface

    ''' <summary>What the items do on the editor's RichTextBox.</summary>
    Friend Class ItemAction
        Public Caption As String
        Public Run As Action(Of RichEditControl)
        Public Edit As Action(Of RichEditControl, Object)
    End Class

    Friend Module RichEditActions
        Private mLastFind As String = ""

        ''' <summary>Caption and action of each item class, by class name.</summary>
        Friend ReadOnly Items As New Dictionary(Of String, ItemAction) From {
            {"FileNewItem", New ItemAction With {.Caption = "Neu", .Run = Sub(c) c.Text = ""}},
            {"FileOpenItem", New ItemAction With {.Caption = "Öffnen", .Run = New Action(Of RichEditControl)(AddressOf FileOpen)}},
            {"FileSaveItem", New ItemAction With {.Caption = "Speichern", .Run = Sub(c) FileSave(c, False)}},
            {"FileSaveAsItem", New ItemAction With {.Caption = "Speichern unter", .Run = Sub(c) FileSave(c, True)}},
            {"QuickPrintItem", New ItemAction With {.Caption = "Schnelldruck", .Run = Sub(c) c.Print()}},
            {"PrintItem", New ItemAction With {.Caption = "Drucken", .Run = Sub(c) c.Print()}},
            {"PrintPreviewItem", New ItemAction With {.Caption = "Seitenansicht", .Run = Sub(c) c.ShowPrintPreview()}},
            {"UndoItem", New ItemAction With {.Caption = "Rückgängig", .Run = Sub(c) c.Box.Undo()}},
            {"RedoItem", New ItemAction With {.Caption = "Wiederholen", .Run = Sub(c) c.Box.Redo()}},
            {"CutItem", New ItemAction With {.Caption = "Ausschneiden", .Run = Sub(c) c.Box.Cut()}},
            {"CopyItem", New ItemAction With {.Caption = "Kopieren", .Run = Sub(c) c.Box.Copy()}},
            {"PasteItem", New ItemAction With {.Caption = "Einfügen", .Run = Sub(c) c.Box.Paste()}},
            {"FindItem", New ItemAction With {.Caption = "Suchen", .Run = New Action(Of RichEditControl)(AddressOf RichEditActions.Find)}},
            {"ReplaceItem", New ItemAction With {.Caption = "Ersetzen", .Run = New Action(Of RichEditControl)(AddressOf RichEditActions.Replace)}},
            {"ZoomInItem", New ItemAction With {.Caption = "Vergrößern", .Run = Sub(c) Zoom(c, 0.1F)}},
            {"ZoomOutItem", New ItemAction With {.Caption = "Verkleinern", .Run = Sub(c) Zoom(c, -0.1F)}},
            {"ChangeFontColorItem", New ItemAction With {.Caption = "Schriftfarbe", .Run = Sub(c) PickColor(c, False)}},
            {"ChangeFontBackColorItem", New ItemAction With {.Caption = "Hervorheben", .Run = Sub(c) PickColor(c, True)}},
            {"ToggleFontBoldItem", New ItemAction With {.Caption = "Fett", .Run = Sub(c) ToggleStyle(c, FontStyle.Bold)}},
            {"ToggleFontItalicItem", New ItemAction With {.Caption = "Kursiv", .Run = Sub(c) ToggleStyle(c, FontStyle.Italic)}},
            {"ToggleFontUnderlineItem", New ItemAction With {.Caption = "Unterstrichen", .Run = Sub(c) ToggleStyle(c, FontStyle.Underline)}},
            {"ToggleFontDoubleUnderlineItem", New ItemAction With {.Caption = "Doppelt unterstrichen", .Run = Sub(c) ToggleStyle(c, FontStyle.Underline)}},
            {"ToggleFontStrikeoutItem", New ItemAction With {.Caption = "Durchgestrichen", .Run = Sub(c) ToggleStyle(c, FontStyle.Strikeout)}},
            {"ToggleFontDoubleStrikeoutItem", New ItemAction With {.Caption = "Doppelt durchgestrichen", .Run = Sub(c) ToggleStyle(c, FontStyle.Strikeout)}},
            {"ToggleFontSuperscriptItem", New ItemAction With {.Caption = "Hochgestellt", .Run = Sub(c) Offset(c, 4)}},
            {"ToggleFontSubscriptItem", New ItemAction With {.Caption = "Tiefgestellt", .Run = Sub(c) Offset(c, -4)}},
            {"MakeTextUpperCaseItem", New ItemAction With {.Caption = "GROSSBUCHSTABEN", .Run = Sub(c) ChangeCase(c, 0)}},
            {"MakeTextLowerCaseItem", New ItemAction With {.Caption = "kleinbuchstaben", .Run = Sub(c) ChangeCase(c, 1)}},
            {"ToggleTextCaseItem", New ItemAction With {.Caption = "gROSS-/kLEINSCHREIBUNG umkehren", .Run = Sub(c) ChangeCase(c, 2)}},
            {"FontSizeIncreaseItem", New ItemAction With {.Caption = "Schrift vergrößern", .Run = Sub(c) SetFont(c, Nothing, If(c.Box.SelectionFont, c.Box.Font).Size + 1)}},
            {"FontSizeDecreaseItem", New ItemAction With {.Caption = "Schrift verkleinern", .Run = Sub(c) SetFont(c, Nothing, Math.Max(1, If(c.Box.SelectionFont, c.Box.Font).Size - 1))}},
            {"ClearFormattingItem", New ItemAction With {.Caption = "Formatierung löschen", .Run = New Action(Of RichEditControl)(AddressOf ClearFormat)}},
            {"ShowFontFormItem", New ItemAction With {.Caption = "Schriftart...", .Run = New Action(Of RichEditControl)(AddressOf FontForm)}},
            {"ToggleParagraphAlignmentLeftItem", New ItemAction With {.Caption = "Linksbündig", .Run = Sub(c) c.Box.SelectionAlignment = HorizontalAlignment.Left}},
            {"ToggleParagraphAlignmentCenterItem", New ItemAction With {.Caption = "Zentriert", .Run = Sub(c) c.Box.SelectionAlignment = HorizontalAlignment.Center}},
            {"ToggleParagraphAlignmentRightItem", New ItemAction With {.Caption = "Rechtsbündig", .Run = Sub(c) c.Box.SelectionAlignment = HorizontalAlignment.Right}},
            {"ToggleParagraphAlignmentJustifyItem", New ItemAction With {.Caption = "Blocksatz", .Run = Sub(c) ParagraphWords(c, "\qj")}},
            {"SetSingleParagraphSpacingItem", New ItemAction With {.Caption = "1,0", .Run = Sub(c) ParagraphWords(c, "\sl240\slmult1")}},
            {"SetSesquialteralParagraphSpacingItem", New ItemAction With {.Caption = "1,5", .Run = Sub(c) ParagraphWords(c, "\sl360\slmult1")}},
            {"SetDoubleParagraphSpacingItem", New ItemAction With {.Caption = "2,0", .Run = Sub(c) ParagraphWords(c, "\sl480\slmult1")}},
            {"ShowLineSpacingFormItem", New ItemAction With {.Caption = "Zeilenabstandsoptionen...", .Run = Sub(c) Ask("Zeilenabstand (z. B. 1,5):", Sub(s) ParagraphWords(c, "\sl" & CInt(240 * Val(s.Replace(",", "."))) & "\slmult1"))}},
            {"AddSpacingBeforeParagraphItem", New ItemAction With {.Caption = "Abstand vor Absatz hinzufügen", .Run = Sub(c) ParagraphWords(c, "\sb240")}},
            {"RemoveSpacingBeforeParagraphItem", New ItemAction With {.Caption = "Abstand vor Absatz entfernen", .Run = Sub(c) ParagraphWords(c, "\sb0")}},
            {"AddSpacingAfterParagraphItem", New ItemAction With {.Caption = "Abstand nach Absatz hinzufügen", .Run = Sub(c) ParagraphWords(c, "\sa240")}},
            {"RemoveSpacingAfterParagraphItem", New ItemAction With {.Caption = "Abstand nach Absatz entfernen", .Run = Sub(c) ParagraphWords(c, "\sa0")}},
            {"ToggleBulletedListItem", New ItemAction With {.Caption = "Aufzählungszeichen", .Run = Sub(c) c.Box.SelectionBullet = Not c.Box.SelectionBullet}},
            {"ToggleNumberingListItem", New ItemAction With {.Caption = "Nummerierung", .Run = Sub(c) c.Box.SelectionBullet = Not c.Box.SelectionBullet}},
            {"ToggleMultiLevelListItem", New ItemAction With {.Caption = "Liste mit mehreren Ebenen", .Run = Sub(c) c.Box.SelectionBullet = Not c.Box.SelectionBullet}},
            {"DecreaseIndentItem", New ItemAction With {.Caption = "Einzug verkleinern", .Run = Sub(c) c.Box.SelectionIndent = Math.Max(0, c.Box.SelectionIndent - 30)}},
            {"IncreaseIndentItem", New ItemAction With {.Caption = "Einzug vergrößern", .Run = Sub(c) c.Box.SelectionIndent += 30}},
            {"ToggleShowWhitespaceItem", New ItemAction With {.Caption = "Alle anzeigen", .Run = Nothing}},
            {"ShowParagraphFormItem", New ItemAction With {.Caption = "Absatz...", .Run = Sub(c) Ask("Einzug links (Pixel):", Sub(s) c.Box.SelectionIndent = CInt(Val(s)))}},
            {"InsertPageBreakItem", New ItemAction With {.Caption = "Seitenumbruch", .Run = Sub(c) c.Box.SelectedRtf = "{\rtf1 \page }"}},
            {"InsertTableItem", New ItemAction With {.Caption = "Tabelle", .Run = New Action(Of RichEditControl)(AddressOf InsertTable)}},
            {"InsertPictureItem", New ItemAction With {.Caption = "Grafik", .Run = New Action(Of RichEditControl)(AddressOf InsertPicture)}},
            {"InsertBookmarkItem", New ItemAction With {.Caption = "Textmarke", .Run = Sub(c) Ask("Name der Textmarke:", Sub(s) c.Box.SelectedRtf = "{\rtf1 {\*\bkmkstart " & s & "}{\*\bkmkend " & s & "}}")}},
            {"InsertHyperlinkItem", New ItemAction With {.Caption = "Hyperlink", .Run = Sub(c) Ask("Adresse:", Sub(s) InsertField(c, "HYPERLINK """ & s & """", s))}},
            {"InsertSymbolItem", New ItemAction With {.Caption = "Symbol", .Run = Sub(c) Ask("Zeichen:", Sub(s) c.Box.SelectedText = s)}},
            {"InsertMergeFieldItem", New ItemAction With {.Caption = "Seriendruckfeld einfügen", .Run = Sub(c) Ask("Feldname:", Sub(s) InsertField(c, "MERGEFIELD " & s, "«" & s & "»"))}},
            {"InsertPageNumberItem", New ItemAction With {.Caption = "Seitenzahl", .Run = Sub(c) InsertField(c, "PAGE", "1")}},
            {"InsertPageCountItem", New ItemAction With {.Caption = "Seitenanzahl", .Run = Sub(c) InsertField(c, "NUMPAGES", "1")}},
            {"EditPageHeaderItem", New ItemAction With {.Caption = "Kopfzeile", .Run = Nothing}},
            {"EditPageFooterItem", New ItemAction With {.Caption = "Fußzeile", .Run = Nothing}},
            {"ShowAllFieldCodesItem", New ItemAction With {.Caption = "Feldfunktionen anzeigen", .Run = Nothing}},
            {"ShowAllFieldResultsItem", New ItemAction With {.Caption = "Feldergebnisse anzeigen", .Run = Nothing}},
            {"ToggleViewMergedDataItem", New ItemAction With {.Caption = "Seriendruckvorschau", .Run = Nothing}},
            {"SwitchToSimpleViewItem", New ItemAction With {.Caption = "Einfach", .Run = Nothing}},
            {"SwitchToDraftViewItem", New ItemAction With {.Caption = "Entwurf", .Run = Nothing}},
            {"SwitchToPrintLayoutViewItem", New ItemAction With {.Caption = "Seitenlayout", .Run = Nothing}},
            {"ToggleShowHorizontalRulerItem", New ItemAction With {.Caption = "Horizontales Lineal", .Run = Nothing}},
            {"ToggleShowVerticalRulerItem", New ItemAction With {.Caption = "Vertikales Lineal", .Run = Nothing}},
            {"ChangeFontNameItem", New ItemAction With {.Caption = "Schriftart", .Edit = Sub(c, v) SetFont(c, If(TypeOf v Is Font, DirectCast(v, Font).Name, CStr(v)), 0)}},
            {"ChangeFontSizeItem", New ItemAction With {.Caption = "Schriftgrad", .Edit = Sub(c, v) SetFont(c, Nothing, CSng(Val(v)))}},
            {"ChangeStyleItem", New ItemAction With {.Caption = "Formatvorlage", .Edit = Sub(c, v) SetFont(c, Nothing, 0)}},
            {"ChangeTextCaseItem", New ItemAction With {.Caption = "Groß-/Kleinschreibung"}},
            {"ChangeParagraphLineSpacingItem", New ItemAction With {.Caption = "Zeilenabstand"}}}

        Friend Function ActionOf(item As BarItem) As ItemAction
            Dim a As ItemAction = Nothing
            Items.TryGetValue(item.GetType().Name, a)
            Return If(a, New ItemAction())
        End Function

        Friend Function Target(item As BarItem, own As RichEditControl) As RichEditControl
            If own IsNot Nothing Then Return own
            Dim f = item.Manager?.Form
            Dim q As New Queue(Of Control)
            If f IsNot Nothing Then q.Enqueue(f)
            While q.Count > 0
                Dim c = q.Dequeue()
                If TypeOf c Is RichEditControl Then Return DirectCast(c, RichEditControl)
                For Each k As Control In c.Controls : q.Enqueue(k) : Next
            End While
            Return Nothing
        End Function

        Private Function CurFont(c As RichEditControl) As Font
            Return If(c.Box.SelectionFont, c.Box.Font)
        End Function
        Friend Sub ToggleStyle(c As RichEditControl, s As FontStyle)
            Dim f = CurFont(c) : c.Box.SelectionFont = New Font(f, f.Style Xor s)
        End Sub
        Friend Sub SetFont(c As RichEditControl, name As String, size As Single)
            Dim f = CurFont(c)
            If size <= 0 Then size = f.Size
            If String.IsNullOrEmpty(name) Then name = f.FontFamily.Name
            c.Box.SelectionFont = New Font(name, size, f.Style)
        End Sub
        Friend Sub Offset(c As RichEditControl, v As Integer)
            c.Box.SelectionCharOffset = If(c.Box.SelectionCharOffset = v, 0, v)
        End Sub
        Friend Sub ChangeCase(c As RichEditControl, mode As Integer)
            Dim s = c.Box.SelectedText, st = c.Box.SelectionStart, f = c.Box.SelectionFont, col = c.Box.SelectionColor
            If s = "" Then Return
            c.Box.SelectedText = If(mode = 0, s.ToUpper(), If(mode = 1, s.ToLower(), New String(s.Select(Function(ch) If(Char.IsUpper(ch), Char.ToLower(ch), Char.ToUpper(ch))).ToArray())))
            c.Box.Select(st, s.Length)
            If f IsNot Nothing Then c.Box.SelectionFont = f
            c.Box.SelectionColor = col
        End Sub
        Friend Sub ClearFormat(c As RichEditControl)
            c.Box.SelectionFont = c.Box.Font : c.Box.SelectionColor = c.Box.ForeColor
            c.Box.SelectionBackColor = c.Box.BackColor : c.Box.SelectionCharOffset = 0
        End Sub
        Friend Sub PickColor(c As RichEditControl, back As Boolean)
            Using d As New ColorDialog()
                If d.ShowDialog() <> DialogResult.OK Then Return
                If back Then c.Box.SelectionBackColor = d.Color Else c.Box.SelectionColor = d.Color
            End Using
        End Sub
        Friend Sub FontForm(c As RichEditControl)
            Using d As New FontDialog With {.Font = CurFont(c), .ShowColor = True, .Color = c.Box.SelectionColor}
                If d.ShowDialog() <> DialogResult.OK Then Return
                c.Box.SelectionFont = d.Font : c.Box.SelectionColor = d.Color
            End Using
        End Sub
        Friend Sub Zoom(c As RichEditControl, delta As Single)
            c.Box.ZoomFactor = Math.Max(0.25F, Math.Min(5.0F, c.Box.ZoomFactor + delta))
        End Sub
        ''' <summary>Adds paragraph control words to the selected paragraphs.</summary>
        Friend Sub ParagraphWords(c As RichEditControl, words As String)
            If c.Box.SelectionLength = 0 Then c.Box.Select(c.Box.GetFirstCharIndexOfCurrentLine(), 0)
            c.Box.SelectedRtf = c.Box.SelectedRtf.Replace("\pard", "\pard" & words)
        End Sub
        ''' <summary>
        ''' Asks for the text in an input box and selects the next match after the selection,
        ''' wrapping to the start once, where the DevExpress item opens its find-and-replace dialog.
        ''' </summary>
        Friend Sub Find(c As RichEditControl)
            Dim s = InputBox("Suchen nach:", "Suchen", mLastFind)
            If s = "" Then Return
            mLastFind = s
            Dim i = c.Box.Find(s, Math.Min(c.Box.TextLength, c.Box.SelectionStart + c.Box.SelectionLength), RichTextBoxFinds.None)
            If i < 0 Then i = c.Box.Find(s, 0, RichTextBoxFinds.None)
            If i < 0 Then MsgBox(String.Format("""{0}"" wurde nicht gefunden.", s), MsgBoxStyle.Information, "Suchen")
        End Sub
        ''' <summary>
        ''' Asks for both texts in input boxes and replaces the matches in one pass without asking
        ''' at each, where the DevExpress item opens its find-and-replace dialog.
        ''' </summary>
        Friend Sub Replace(c As RichEditControl)
            Dim s = InputBox("Suchen nach:", "Ersetzen", mLastFind)
            If s = "" Then Return
            mLastFind = s
            Dim r = InputBox("Ersetzen durch:", "Ersetzen", "")
            Dim i = c.Box.Find(s, 0, RichTextBoxFinds.None), n = 0
            While i >= 0
                c.Box.SelectedText = r : n += 1
                If i + r.Length >= c.Box.TextLength Then Exit While
                i = c.Box.Find(s, i + r.Length, RichTextBoxFinds.None)
            End While
            MsgBox(String.Format("{0} Stelle(n) ersetzt.", n), MsgBoxStyle.Information, "Ersetzen")
        End Sub
        Friend Sub InsertPicture(c As RichEditControl)
            Using d As New OpenFileDialog With {.Filter = "Bilder|*.png;*.jpg;*.jpeg;*.bmp;*.gif"}
                If d.ShowDialog() <> DialogResult.OK Then Return
                Using img = Image.FromFile(d.FileName), ms As New IO.MemoryStream()
                    img.Save(ms, Imaging.ImageFormat.Png)
                    c.Box.SelectedRtf = String.Format("{{\rtf1{{\pict\pngblip\picw{0}\pich{1}\picwgoal{2}\pichgoal{3} {4}}}}}", img.Width, img.Height, img.Width * 15, img.Height * 15, BitConverter.ToString(ms.ToArray()).Replace("-", ""))
                End Using
            End Using
        End Sub
        ''' <summary>
        ''' Always inserts two rows of three cells at the fixed borders written here, while the
        ''' DevExpress item lets the user choose the number of rows and columns.
        ''' </summary>
        Friend Sub InsertTable(c As RichEditControl)
            Dim row = "\trowd\cellx3000\cellx6000\cellx9000\pard\intbl\cell\cell\cell\row "
            c.Box.SelectedRtf = "{\rtf1 " & row & row & "\pard\par}"
        End Sub
        Friend Sub InsertField(c As RichEditControl, code As String, result As String)
            c.Box.SelectedRtf = "{\rtf1 {\field{\*\fldinst " & code & "}{\fldrslt " & result & "}}}"
        End Sub
        Friend Sub Ask(prompt As String, act As Action(Of String))
            Dim s = InputBox(prompt, "Einfügen", "")
            If s <> "" Then act(s)
        End Sub
        Friend Sub FileOpen(c As RichEditControl)
            Using d As New OpenFileDialog With {.Filter = "Rich Text|*.rtf|Text|*.txt|Alle Dateien|*.*"}
                If d.ShowDialog() = DialogResult.OK Then c.LoadDocument(d.FileName)
            End Using
        End Sub
        Friend Sub FileSave(c As RichEditControl, ask As Boolean)
            Dim name = c.FileName
            If ask OrElse name = "" Then
                Using d As New SaveFileDialog With {.Filter = "Rich Text|*.rtf|Text|*.txt", .DefaultExt = "rtf", .AddExtension = True}
                    If d.ShowDialog() <> DialogResult.OK Then Return
                    name = d.FileName
                End Using
            End If
            c.SaveDocument(name, DocumentFormat.Undefined)
        End Sub
    End Module

    ''' <summary>Binds bar items to a RichEditControl.</summary>
    Public Class RichEditBarController
        Inherits Component
        Implements ISupportInitialize
        Private mControl As RichEditControl
        Public ReadOnly Property BarItems As New List(Of BarItem)
        Public Property RichEditControl As RichEditControl
            Get
                Return mControl
            End Get
            Set(value As RichEditControl)
                mControl = value
                For Each i In BarItems.OfType(Of IRichEditItem)() : i.Control = value : Next
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RichEditControl = mControl
        End Sub
    End Class

    ' Item bases: each runs its action on the control when clicked (or, for edit items, when its value changes).
    Public Class RichEditButtonItem
        Inherits BarButtonItem
        Implements IRichEditItem
        Public Sub New()
            Caption = ActionOf(Me).Caption
        End Sub
        Private Property Control As RichEditControl Implements IRichEditItem.Control
        Protected Overrides Sub OnClick(link As LinkPersistInfo)
            MyBase.OnClick(link)
            Dim c = Target(Me, Control), a = ActionOf(Me).Run
            If c IsNot Nothing AndAlso a IsNot Nothing Then a(c)
        End Sub
    End Class

    ''' <summary>
    ''' The check state is never set from the selection, while DevExpress check items show the
    ''' formatting at the caret.
    ''' </summary>
    Public Class RichEditCheckItem
        Inherits BarCheckItem
        Implements IRichEditItem
        Public Sub New()
            Caption = ActionOf(Me).Caption
        End Sub
        Private Property Control As RichEditControl Implements IRichEditItem.Control
        Protected Overrides Sub OnClick(link As LinkPersistInfo)
            MyBase.OnClick(link)
            Dim c = Target(Me, Control), a = ActionOf(Me).Run
            If c IsNot Nothing AndAlso a IsNot Nothing Then a(c)
        End Sub
    End Class

    Public Class RichEditSubItem
        Inherits BarSubItem
        Public Sub New()
            Caption = ActionOf(Me).Caption
        End Sub
    End Class

    ''' <summary>
    ''' The value only flows from the item to the editor; the item does not show the font of the
    ''' current selection as the DevExpress items do.
    ''' </summary>
    Public Class RichEditEditItem
        Inherits BarEditItem
        Implements IRichEditItem
        Public Sub New()
            Caption = ActionOf(Me).Caption
            AddHandler EditValueChanged, Sub()
                                             Dim c = Target(Me, Control), a = ActionOf(Me).Edit
                                             If c IsNot Nothing AndAlso a IsNot Nothing AndAlso EditValue IsNot Nothing Then a(c, EditValue)
                                         End Sub
        End Sub
        Private Property Control As RichEditControl Implements IRichEditItem.Control
    End Class

    ' The items of frmRichTextEditor.
    Public Class FileNewItem : Inherits RichEditButtonItem : End Class
    Public Class FileOpenItem : Inherits RichEditButtonItem : End Class
    Public Class FileSaveItem : Inherits RichEditButtonItem : End Class
    Public Class FileSaveAsItem : Inherits RichEditButtonItem : End Class
    Public Class QuickPrintItem : Inherits RichEditButtonItem : End Class
    Public Class PrintItem : Inherits RichEditButtonItem : End Class
    Public Class PrintPreviewItem : Inherits RichEditButtonItem : End Class
    Public Class UndoItem : Inherits RichEditButtonItem : End Class
    Public Class RedoItem : Inherits RichEditButtonItem : End Class
    Public Class CutItem : Inherits RichEditButtonItem : End Class
    Public Class CopyItem : Inherits RichEditButtonItem : End Class
    Public Class PasteItem : Inherits RichEditButtonItem : End Class
    Public Class FindItem : Inherits RichEditButtonItem : End Class
    Public Class ReplaceItem : Inherits RichEditButtonItem : End Class
    Public Class ZoomInItem : Inherits RichEditButtonItem : End Class
    Public Class ZoomOutItem : Inherits RichEditButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits RichEditButtonItem : End Class
    Public Class ChangeFontBackColorItem : Inherits RichEditButtonItem : End Class
    Public Class ToggleFontBoldItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleFontItalicItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits RichEditCheckItem : End Class
    ''' <summary>
    ''' Applied as a single underline, since its action maps it to FontStyle.Underline, while
    ''' DevExpress sets a double underline.
    ''' </summary>
    Public Class ToggleFontDoubleUnderlineItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits RichEditCheckItem : End Class
    ''' <summary>
    ''' Applied as a single strikeout through FontStyle.Strikeout, while DevExpress sets a double
    ''' strikeout.
    ''' </summary>
    Public Class ToggleFontDoubleStrikeoutItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits RichEditCheckItem : End Class
    Public Class ChangeTextCaseItem : Inherits RichEditSubItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits RichEditButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits RichEditButtonItem : End Class
    Public Class ToggleTextCaseItem : Inherits RichEditButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits RichEditButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits RichEditButtonItem : End Class
    Public Class ClearFormattingItem : Inherits RichEditButtonItem : End Class
    Public Class ShowFontFormItem : Inherits RichEditButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits RichEditEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits RichEditEditItem : End Class
    ''' <summary>
    ''' Choosing a style reapplies the current font name, size and style, so the text keeps its
    ''' look; DevExpress applies the chosen style.
    ''' </summary>
    Public Class ChangeStyleItem : Inherits RichEditEditItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits RichEditCheckItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits RichEditSubItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits RichEditButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits RichEditButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Reads the spacing from an input box as a multiple of single spacing instead of opening the
    ''' DevExpress paragraph dialog.
    ''' </summary>
    Public Class ShowLineSpacingFormItem : Inherits RichEditButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits RichEditButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits RichEditButtonItem : End Class
    Public Class AddSpacingAfterParagraphItem : Inherits RichEditButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits RichEditButtonItem : End Class
    Public Class ToggleBulletedListItem : Inherits RichEditCheckItem : End Class
    ''' <summary>
    ''' Both toggle the same plain bullet as the bulleted item, so no numbers or levels appear,
    ''' unlike DevExpress.
    ''' </summary>
    Public Class ToggleNumberingListItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits RichEditCheckItem : End Class
    Public Class DecreaseIndentItem : Inherits RichEditButtonItem : End Class
    Public Class IncreaseIndentItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Has no action here, so clicking changes nothing in the editor; DevExpress shows or hides the
    ''' formatting marks.
    ''' </summary>
    Public Class ToggleShowWhitespaceItem : Inherits RichEditCheckItem : End Class
    ''' <summary>
    ''' Asks only for a left indent in pixels instead of opening the DevExpress paragraph dialog.
    ''' </summary>
    Public Class ShowParagraphFormItem : Inherits RichEditButtonItem : End Class
    Public Class InsertPageBreakItem : Inherits RichEditButtonItem : End Class
    Public Class InsertTableItem : Inherits RichEditButtonItem : End Class
    Public Class InsertPictureItem : Inherits RichEditButtonItem : End Class
    Public Class InsertBookmarkItem : Inherits RichEditButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Inserts whatever text is typed in an input box, where DevExpress opens a symbol dialog.
    ''' </summary>
    Public Class InsertSymbolItem : Inherits RichEditButtonItem : End Class
    Public Class InsertMergeFieldItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Page number and page count are inserted as fields whose result is a fixed 1, while
    ''' DevExpress fills in the real page values.
    ''' </summary>
    Public Class InsertPageNumberItem : Inherits RichEditButtonItem : End Class
    Public Class InsertPageCountItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Header and footer items have no action here and do nothing when clicked, while DevExpress
    ''' opens the header or footer for editing.
    ''' </summary>
    Public Class EditPageHeaderItem : Inherits RichEditButtonItem : End Class
    Public Class EditPageFooterItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Showing field codes or field results has no action here, so clicking changes nothing.
    ''' </summary>
    Public Class ShowAllFieldCodesItem : Inherits RichEditButtonItem : End Class
    Public Class ShowAllFieldResultsItem : Inherits RichEditButtonItem : End Class
    ''' <summary>
    ''' Merged-data preview, the view switches and the rulers have no action here, so clicking them
    ''' changes nothing in the editor.
    ''' </summary>
    Public Class ToggleViewMergedDataItem : Inherits RichEditCheckItem : End Class
    Public Class SwitchToSimpleViewItem : Inherits RichEditCheckItem : End Class
    Public Class SwitchToDraftViewItem : Inherits RichEditCheckItem : End Class
    Public Class SwitchToPrintLayoutViewItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleShowHorizontalRulerItem : Inherits RichEditCheckItem : End Class
    Public Class ToggleShowVerticalRulerItem : Inherits RichEditCheckItem : End Class

    ' The bars of frmRichTextEditor.
    Public Class CommonBar
        Inherits Bar
        Public Sub New()
            BarName = "Common" : Text = "Allgemein"
        End Sub
    End Class
    Public Class ClipboardBar
        Inherits Bar
        Public Sub New()
            BarName = "Clipboard" : Text = "Zwischenablage"
        End Sub
    End Class
    Public Class FontBar
        Inherits Bar
        Public Sub New()
            BarName = "Font" : Text = "Schriftart"
        End Sub
    End Class
    Public Class ParagraphBar
        Inherits Bar
        Public Sub New()
            BarName = "Paragraph" : Text = "Absatz"
        End Sub
    End Class
    Public Class PagesBar
        Inherits Bar
        Public Sub New()
            BarName = "Pages" : Text = "Seiten"
        End Sub
    End Class
    Public Class TablesBar
        Inherits Bar
        Public Sub New()
            BarName = "Tables" : Text = "Tabellen"
        End Sub
    End Class
    Public Class IllustrationsBar
        Inherits Bar
        Public Sub New()
            BarName = "Illustrations" : Text = "Illustrationen"
        End Sub
    End Class
    Public Class HeaderFooterBar
        Inherits Bar
        Public Sub New()
            BarName = "HeaderFooter" : Text = "Kopf- und Fußzeile"
        End Sub
    End Class

End Namespace
