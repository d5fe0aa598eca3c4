' Declares the fields of a designer-generated DevExpress form whose centre is a rich-text editor,
' objRTFEdit. The form is surrounded by a BarManager with docked toolbars and command bar items
' for files, clipboard, fonts, paragraphs, pages, tables, pictures, headers and footers. Next to
' these it holds a PrintingSystem, a PrintableComponentLink, a print-preview bar and a
' SaveFileDialog. Because the class is Partial, these fields combine with the form's other
' declarations into one class. Three plain string fields at the end hold per-instance text state
' that is separate from the designer components.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Commands
Imports System.ComponentModel
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRichTextEditor
    Inherits DevExpress.XtraEditors.XtraForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any part of this partial class attach handlers with Handles clauses.
    ''' Assigning a new control to this field moves those handlers to the new instance, so replace
    ''' the editor by assigning to this field rather than by adding a second control.
    ''' </summary>
    Friend WithEvents objRTFEdit As DevExpress.XtraRichEdit.RichEditControl
    ''' <summary>
    ''' BarManager owns the bars and bar items declared below. An item only appears on a toolbar
    ''' once it is registered with this manager and linked into a bar.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' The items from here to InsertPictureItem1 are the first set of editor commands. Several of
    ''' these command types appear again later with the suffix 3, and each suffix is a separate
    ''' field and a separate item. Changing a property on FindItem1 therefore does nothing to
    ''' FindItem3.
    ''' </summary>
    Friend WithEvents FindItem1 As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem1 As DevExpress.XtraRichEdit.UI.ReplaceItem
    Friend WithEvents CutItem1 As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents CopyItem1 As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents PasteItem1 As DevExpress.XtraRichEdit.UI.PasteItem
    Friend WithEvents ToggleParagraphAlignmentLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents ToggleParagraphAlignmentCenterItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents ToggleParagraphAlignmentRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents ToggleParagraphAlignmentJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    Friend WithEvents ToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents ToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents ToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents DecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    Friend WithEvents ToggleShowWhitespaceItem1 As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents ShowParagraphFormItem1 As DevExpress.XtraRichEdit.UI.ShowParagraphFormItem
    Friend WithEvents ChangeStyleItem1 As DevExpress.XtraRichEdit.UI.ChangeStyleItem
    ''' <summary>
    ''' DevExpress bar edit items such as ChangeStyleItem show their in-bar editor through a
    ''' repository item. This field supplies the style drop-down's editor, and ChangeStyleItem3 has
    ''' its own separate one below.
    ''' </summary>
    Friend WithEvents RepositoryItemRichEditStyleEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit
    Friend WithEvents ZoomOutItem1 As DevExpress.XtraRichEdit.UI.ZoomOutItem
    Friend WithEvents ZoomInItem1 As DevExpress.XtraRichEdit.UI.ZoomInItem
    Friend WithEvents FileSaveItem1 As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents FileSaveAsItem1 As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents QuickPrintItem1 As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents PrintItem1 As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents PrintPreviewItem1 As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    Friend WithEvents ChangeFontNameItem1 As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
    ''' <summary>
    ''' ChangeFontNameItem1 and ChangeFontSizeItem1 are edit items. Their editors come from this
    ''' font repository item and from RepositoryItemRichEditFontSizeEdit1 on the next lines.
    ''' </summary>
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents ChangeFontSizeItem1 As DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
    Friend WithEvents RepositoryItemRichEditFontSizeEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents ChangeFontColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontColorItem
    Friend WithEvents ChangeFontBackColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem
    Friend WithEvents ToggleFontBoldItem1 As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ToggleFontItalicItem1 As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents ToggleFontUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents ToggleFontDoubleUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents ToggleFontStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents ToggleFontDoubleStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
    Friend WithEvents ToggleFontSuperscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
    Friend WithEvents ToggleFontSubscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
    Friend WithEvents FontSizeIncreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents ShowFontFormItem1 As DevExpress.XtraRichEdit.UI.ShowFontFormItem
    Friend WithEvents InsertPictureItem1 As DevExpress.XtraRichEdit.UI.InsertPictureItem
    ''' <summary>
    ''' The four BarDockControl fields are the edge areas of the form where BarManager docks its
    ''' bars. They must stay in the form's controls for docked toolbars to appear.
    ''' </summary>
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A PrintingSystem holds the pages that a link builds. The preview bar items further down
    ''' operate on such a printing system.
    ''' </summary>
    Friend WithEvents oPrintingSystem As DevExpress.XtraPrinting.PrintingSystem
    ''' <summary>
    ''' Unlike the DevExpress rich-edit command items around it, this is a plain BarButtonItem with
    ''' no built-in command. Clicking it does something only if a handler reacts to its ItemClick
    ''' event.
    ''' </summary>
    Friend WithEvents mitemExport As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PrintableComponentLink creates pages from a component that implements IPrintable, and
    ''' RichEditControl is such a component. The pages land in the PrintingSystem the link is
    ''' attached to.
    ''' </summary>
    Friend WithEvents objPrintableComponentLink As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents InsertPageBreakItem1 As DevExpress.XtraRichEdit.UI.InsertPageBreakItem
    ''' <summary>
    ''' A preview bar belongs to the print-preview toolbar family rather than to the rich-edit
    ''' command family. PrintPreviewBarItem17 is one of its items.
    ''' </summary>
    Friend WithEvents PreviewBar1 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    ''' <summary>
    ''' A SaveFileDialog only asks for a path. Writing the file is up to the code that reads its
    ''' FileName after ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents objSaveFileDialog As SaveFileDialog
    ''' <summary>
    ''' CommonBar is a DevExpress rich-edit bar type for general document commands. The items
    ''' declared after it, FileNewItem2 through FindItem2, are of the new, open, save, print, undo,
    ''' redo and find command kinds.
    ''' </summary>
    Friend WithEvents CommonBar1 As DevExpress.XtraRichEdit.UI.CommonBar
    Friend WithEvents FileNewItem2 As DevExpress.XtraRichEdit.UI.FileNewItem
    Friend WithEvents FileOpenItem2 As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents FileSaveItem3 As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents FileSaveAsItem3 As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents QuickPrintItem3 As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents PrintItem3 As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents PrintPreviewItem3 As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    Friend WithEvents UndoItem2 As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents RedoItem2 As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents FindItem2 As DevExpress.XtraRichEdit.UI.FindItem
    ''' <summary>
    ''' This is a second font-size repository item, separate from
    ''' RepositoryItemRichEditFontSizeEdit1. An editor setting changed on one has no effect on a
    ''' size item that uses the other.
    ''' </summary>
    Friend WithEvents RepositoryItemRichEditFontSizeEdit2 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents ChangeFontColorItem3 As DevExpress.XtraRichEdit.UI.ChangeFontColorItem
    Friend WithEvents ChangeFontBackColorItem3 As DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem
    Friend WithEvents ToggleFontBoldItem3 As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ToggleFontItalicItem3 As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents ToggleFontUnderlineItem3 As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents ToggleFontDoubleUnderlineItem3 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents ToggleFontStrikeoutItem3 As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents ToggleFontDoubleStrikeoutItem3 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
    Friend WithEvents ToggleFontSuperscriptItem3 As DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
    Friend WithEvents ToggleFontSubscriptItem3 As DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
    ''' <summary>
    ''' ChangeTextCaseItem is a sub-menu item. The three case items that follow are the kinds of
    ''' entries it groups, and each needs its own link to appear inside the sub-menu.
    ''' </summary>
    Friend WithEvents ChangeTextCaseItem2 As DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
    Friend WithEvents MakeTextUpperCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
    Friend WithEvents MakeTextLowerCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
    Friend WithEvents ToggleTextCaseItem1 As DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
    Friend WithEvents FontSizeIncreaseItem3 As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem3 As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents ClearFormattingItem2 As DevExpress.XtraRichEdit.UI.ClearFormattingItem
    Friend WithEvents ShowFontFormItem3 As DevExpress.XtraRichEdit.UI.ShowFontFormItem
    ''' <summary>
    ''' ParagraphBar is the rich-edit bar type for paragraph commands. The alignment, spacing, list,
    ''' indent, whitespace, paragraph-form and style items from here to ChangeStyleItem3 are of the
    ''' kinds it holds.
    ''' </summary>
    Friend WithEvents ParagraphBar1 As DevExpress.XtraRichEdit.UI.ParagraphBar
    Friend WithEvents ToggleParagraphAlignmentLeftItem3 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents ToggleParagraphAlignmentCenterItem3 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents ToggleParagraphAlignmentRightItem3 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents ToggleParagraphAlignmentJustifyItem3 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    ''' <summary>
    ''' ChangeParagraphLineSpacingItem is a sub-menu item. The spacing preset items, the
    ''' line-spacing form item and the add and remove spacing items that follow are entries of the
    ''' kind it groups.
    ''' </summary>
    Friend WithEvents ChangeParagraphLineSpacingItem2 As DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
    Friend WithEvents SetSingleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
    Friend WithEvents SetSesquialteralParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    Friend WithEvents SetDoubleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
    Friend WithEvents ShowLineSpacingFormItem1 As DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
    Friend WithEvents AddSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ToggleBulletedListItem3 As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents ToggleNumberingListItem3 As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents ToggleMultiLevelListItem3 As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents DecreaseIndentItem3 As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndentItem3 As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    Friend WithEvents ToggleShowWhitespaceItem3 As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents ShowParagraphFormItem3 As DevExpress.XtraRichEdit.UI.ShowParagraphFormItem
    ''' <summary>
    ''' ChangeStyleItem3 is the second style drop-down. It pairs with
    ''' RepositoryItemRichEditStyleEdit2 on the next line, not with
    ''' RepositoryItemRichEditStyleEdit1.
    ''' </summary>
    Friend WithEvents ChangeStyleItem3 As DevExpress.XtraRichEdit.UI.ChangeStyleItem
    Friend WithEvents RepositoryItemRichEditStyleEdit2 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit
    Friend WithEvents FindItem3 As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem3 As DevExpress.XtraRichEdit.UI.ReplaceItem
    ''' <summary>
    ''' PagesBar, TablesBar, IllustrationsBar and HeaderFooterBar are further rich-edit bar types.
    ''' Each is followed by the items of its kind: page break, table insert, picture insert, and
    ''' header, footer, page number and page count.
    ''' </summary>
    Friend WithEvents PagesBar1 As DevExpress.XtraRichEdit.UI.PagesBar
    Friend WithEvents InsertPageBreakItem3 As DevExpress.XtraRichEdit.UI.InsertPageBreakItem
    Friend WithEvents TablesBar1 As DevExpress.XtraRichEdit.UI.TablesBar
    Friend WithEvents InsertTableItem1 As DevExpress.XtraRichEdit.UI.InsertTableItem
    Friend WithEvents IllustrationsBar1 As DevExpress.XtraRichEdit.UI.IllustrationsBar
    Friend WithEvents InsertPictureItem3 As DevExpress.XtraRichEdit.UI.InsertPictureItem
    Friend WithEvents HeaderFooterBar1 As DevExpress.XtraRichEdit.UI.HeaderFooterBar
    Friend WithEvents EditPageHeaderItem1 As DevExpress.XtraRichEdit.UI.EditPageHeaderItem
    Friend WithEvents EditPageFooterItem1 As DevExpress.XtraRichEdit.UI.EditPageFooterItem
    Friend WithEvents InsertPageNumberItem1 As DevExpress.XtraRichEdit.UI.InsertPageNumberItem
    Friend WithEvents InsertPageCountItem1 As DevExpress.XtraRichEdit.UI.InsertPageCountItem
    ''' <summary>
    ''' The bookmark, hyperlink and symbol insert items come after HeaderFooterBar1 but are not
    ''' header or footer commands. Where they show up depends on which bar they are linked into.
    ''' </summary>
    Friend WithEvents InsertBookmarkItem1 As DevExpress.XtraRichEdit.UI.InsertBookmarkItem
    Friend WithEvents InsertHyperlinkItem1 As DevExpress.XtraRichEdit.UI.InsertHyperlinkItem
    Friend WithEvents InsertSymbolItem1 As DevExpress.XtraRichEdit.UI.InsertSymbolItem

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as Nothing for each new form instance
    ''' until something assigns it.
    ''' </summary>
    Dim msDocTitel As String
    ''' <summary>
    ''' Like msDocTitel, this is a private per-instance string that is not a designer component. It
    ''' is not disposed with components and keeps its value only as long as this form instance
    ''' lives.
    ''' </summary>
    Dim msAutor As String
    ''' <summary>
    ''' This is the third of the private string fields. Any caller that relies on it must assign it
    ''' first, because an unassigned String field is Nothing, not an empty string, and calling a
    ''' member on it throws.
    ''' </summary>
    Dim msThema As String
End Class
