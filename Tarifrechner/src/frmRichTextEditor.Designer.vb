Partial Class frmRichTextEditor
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRichTextEditor))
        Me.objRTFEdit = New DevExpress.XtraRichEdit.RichEditControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.CommonBar1 = New DevExpress.XtraRichEdit.UI.CommonBar()
        Me.mitemExport2 = New DevExpress.XtraBars.BarButtonItem()
        Me.QuickPrintItem3 = New DevExpress.XtraRichEdit.UI.QuickPrintItem()
        Me.PrintItem3 = New DevExpress.XtraRichEdit.UI.PrintItem()
        Me.ZoomInItem3 = New DevExpress.XtraRichEdit.UI.ZoomInItem()
        Me.ZoomOutItem3 = New DevExpress.XtraRichEdit.UI.ZoomOutItem()
        Me.ClipboardBar1 = New DevExpress.XtraRichEdit.UI.ClipboardBar()
        Me.CutItem3 = New DevExpress.XtraRichEdit.UI.CutItem()
        Me.CopyItem3 = New DevExpress.XtraRichEdit.UI.CopyItem()
        Me.PasteItem3 = New DevExpress.XtraRichEdit.UI.PasteItem()
        Me.FontBar1 = New DevExpress.XtraRichEdit.UI.FontBar()
        Me.ChangeFontNameItem3 = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem()
        Me.RepositoryItemFontEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.ChangeFontSizeItem3 = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem()
        Me.RepositoryItemRichEditFontSizeEdit2 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit()
        Me.ChangeFontColorItem3 = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem()
        Me.ChangeFontBackColorItem3 = New DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem()
        Me.ToggleFontBoldItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem()
        Me.ToggleFontItalicItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem()
        Me.ToggleFontUnderlineItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem()
        Me.ToggleFontDoubleUnderlineItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem()
        Me.ToggleFontStrikeoutItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem()
        Me.ToggleFontDoubleStrikeoutItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem()
        Me.ToggleFontSuperscriptItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem()
        Me.ToggleFontSubscriptItem3 = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem()
        Me.ChangeTextCaseItem2 = New DevExpress.XtraRichEdit.UI.ChangeTextCaseItem()
        Me.MakeTextUpperCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem()
        Me.MakeTextLowerCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem()
        Me.ToggleTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ToggleTextCaseItem()
        Me.FontSizeIncreaseItem3 = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem()
        Me.FontSizeDecreaseItem3 = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem()
        Me.ClearFormattingItem2 = New DevExpress.XtraRichEdit.UI.ClearFormattingItem()
        Me.ShowFontFormItem3 = New DevExpress.XtraRichEdit.UI.ShowFontFormItem()
        Me.ParagraphBar1 = New DevExpress.XtraRichEdit.UI.ParagraphBar()
        Me.ToggleParagraphAlignmentLeftItem3 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem()
        Me.ToggleParagraphAlignmentCenterItem3 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem()
        Me.ToggleParagraphAlignmentRightItem3 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem()
        Me.ToggleParagraphAlignmentJustifyItem3 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem()
        Me.ChangeParagraphLineSpacingItem2 = New DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem()
        Me.SetSingleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem()
        Me.SetSesquialteralParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem()
        Me.SetDoubleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem()
        Me.ShowLineSpacingFormItem1 = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem()
        Me.AddSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem()
        Me.RemoveSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem()
        Me.AddSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem()
        Me.RemoveSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem()
        Me.ToggleBulletedListItem3 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.ToggleNumberingListItem3 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.ToggleMultiLevelListItem3 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.DecreaseIndentItem3 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.IncreaseIndentItem3 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.ToggleShowWhitespaceItem3 = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.ShowParagraphFormItem3 = New DevExpress.XtraRichEdit.UI.ShowParagraphFormItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.FindItem1 = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.ReplaceItem1 = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.CutItem1 = New DevExpress.XtraRichEdit.UI.CutItem()
        Me.CopyItem1 = New DevExpress.XtraRichEdit.UI.CopyItem()
        Me.PasteItem1 = New DevExpress.XtraRichEdit.UI.PasteItem()
        Me.ToggleParagraphAlignmentLeftItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem()
        Me.ToggleParagraphAlignmentCenterItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem()
        Me.ToggleParagraphAlignmentRightItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem()
        Me.ToggleParagraphAlignmentJustifyItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem()
        Me.ToggleNumberingListItem1 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.ToggleBulletedListItem1 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.ToggleMultiLevelListItem1 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.DecreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.IncreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.ToggleShowWhitespaceItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.ShowParagraphFormItem1 = New DevExpress.XtraRichEdit.UI.ShowParagraphFormItem()
        Me.ChangeStyleItem1 = New DevExpress.XtraRichEdit.UI.ChangeStyleItem()
        Me.RepositoryItemRichEditStyleEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit()
        Me.ZoomOutItem1 = New DevExpress.XtraRichEdit.UI.ZoomOutItem()
        Me.ZoomInItem1 = New DevExpress.XtraRichEdit.UI.ZoomInItem()
        Me.FileSaveItem1 = New DevExpress.XtraRichEdit.UI.FileSaveItem()
        Me.FileSaveAsItem1 = New DevExpress.XtraRichEdit.UI.FileSaveAsItem()
        Me.QuickPrintItem1 = New DevExpress.XtraRichEdit.UI.QuickPrintItem()
        Me.PrintItem1 = New DevExpress.XtraRichEdit.UI.PrintItem()
        Me.PrintPreviewItem1 = New DevExpress.XtraRichEdit.UI.PrintPreviewItem()
        Me.ChangeFontNameItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.ChangeFontSizeItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem()
        Me.RepositoryItemRichEditFontSizeEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit()
        Me.ChangeFontColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem()
        Me.ChangeFontBackColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem()
        Me.ToggleFontBoldItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem()
        Me.ToggleFontItalicItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem()
        Me.ToggleFontUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem()
        Me.ToggleFontDoubleUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem()
        Me.ToggleFontStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem()
        Me.ToggleFontDoubleStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem()
        Me.ToggleFontSuperscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem()
        Me.ToggleFontSubscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem()
        Me.FontSizeIncreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem()
        Me.FontSizeDecreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem()
        Me.ShowFontFormItem1 = New DevExpress.XtraRichEdit.UI.ShowFontFormItem()
        Me.InsertPictureItem1 = New DevExpress.XtraRichEdit.UI.InsertPictureItem()
        Me.mitemExport = New DevExpress.XtraBars.BarButtonItem()
        Me.InsertPageBreakItem1 = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem()
        Me.FindItem2 = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.ReplaceItem2 = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.CutItem2 = New DevExpress.XtraRichEdit.UI.CutItem()
        Me.CopyItem2 = New DevExpress.XtraRichEdit.UI.CopyItem()
        Me.PasteItem2 = New DevExpress.XtraRichEdit.UI.PasteItem()
        Me.InsertPageBreakItem2 = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem()
        Me.ToggleParagraphAlignmentLeftItem2 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem()
        Me.ToggleParagraphAlignmentCenterItem2 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem()
        Me.ToggleParagraphAlignmentRightItem2 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem()
        Me.ToggleParagraphAlignmentJustifyItem2 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem()
        Me.ChangeParagraphLineSpacingItem1 = New DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem()
        Me.ToggleBulletedListItem2 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.ToggleNumberingListItem2 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.ToggleMultiLevelListItem2 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.DecreaseIndentItem2 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.IncreaseIndentItem2 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.ToggleShowWhitespaceItem2 = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.ShowParagraphFormItem2 = New DevExpress.XtraRichEdit.UI.ShowParagraphFormItem()
        Me.ChangeStyleItem2 = New DevExpress.XtraRichEdit.UI.ChangeStyleItem()
        Me.ZoomOutItem2 = New DevExpress.XtraRichEdit.UI.ZoomOutItem()
        Me.ZoomInItem2 = New DevExpress.XtraRichEdit.UI.ZoomInItem()
        Me.FileNewItem1 = New DevExpress.XtraRichEdit.UI.FileNewItem()
        Me.FileOpenItem1 = New DevExpress.XtraRichEdit.UI.FileOpenItem()
        Me.FileSaveItem2 = New DevExpress.XtraRichEdit.UI.FileSaveItem()
        Me.FileSaveAsItem2 = New DevExpress.XtraRichEdit.UI.FileSaveAsItem()
        Me.QuickPrintItem2 = New DevExpress.XtraRichEdit.UI.QuickPrintItem()
        Me.PrintItem2 = New DevExpress.XtraRichEdit.UI.PrintItem()
        Me.PrintPreviewItem2 = New DevExpress.XtraRichEdit.UI.PrintPreviewItem()
        Me.UndoItem1 = New DevExpress.XtraRichEdit.UI.UndoItem()
        Me.RedoItem1 = New DevExpress.XtraRichEdit.UI.RedoItem()
        Me.ChangeFontNameItem2 = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem()
        Me.ChangeFontSizeItem2 = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem()
        Me.ChangeFontColorItem2 = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem()
        Me.ChangeFontBackColorItem2 = New DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem()
        Me.ToggleFontBoldItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem()
        Me.ToggleFontItalicItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem()
        Me.ToggleFontUnderlineItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem()
        Me.ToggleFontDoubleUnderlineItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem()
        Me.ToggleFontStrikeoutItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem()
        Me.ToggleFontDoubleStrikeoutItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem()
        Me.ToggleFontSuperscriptItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem()
        Me.ToggleFontSubscriptItem2 = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem()
        Me.ChangeTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ChangeTextCaseItem()
        Me.FontSizeIncreaseItem2 = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem()
        Me.FontSizeDecreaseItem2 = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem()
        Me.ClearFormattingItem1 = New DevExpress.XtraRichEdit.UI.ClearFormattingItem()
        Me.ShowFontFormItem2 = New DevExpress.XtraRichEdit.UI.ShowFontFormItem()
        Me.InsertPictureItem2 = New DevExpress.XtraRichEdit.UI.InsertPictureItem()
        Me.FileNewItem2 = New DevExpress.XtraRichEdit.UI.FileNewItem()
        Me.FileOpenItem2 = New DevExpress.XtraRichEdit.UI.FileOpenItem()
        Me.FileSaveItem3 = New DevExpress.XtraRichEdit.UI.FileSaveItem()
        Me.FileSaveAsItem3 = New DevExpress.XtraRichEdit.UI.FileSaveAsItem()
        Me.PrintPreviewItem3 = New DevExpress.XtraRichEdit.UI.PrintPreviewItem()
        Me.UndoItem2 = New DevExpress.XtraRichEdit.UI.UndoItem()
        Me.RedoItem2 = New DevExpress.XtraRichEdit.UI.RedoItem()
        Me.InsertMergeFieldItem1 = New DevExpress.XtraRichEdit.UI.InsertMergeFieldItem()
        Me.ShowAllFieldCodesItem1 = New DevExpress.XtraRichEdit.UI.ShowAllFieldCodesItem()
        Me.ShowAllFieldResultsItem1 = New DevExpress.XtraRichEdit.UI.ShowAllFieldResultsItem()
        Me.ToggleViewMergedDataItem1 = New DevExpress.XtraRichEdit.UI.ToggleViewMergedDataItem()
        Me.SwitchToSimpleViewItem1 = New DevExpress.XtraRichEdit.UI.SwitchToSimpleViewItem()
        Me.SwitchToDraftViewItem1 = New DevExpress.XtraRichEdit.UI.SwitchToDraftViewItem()
        Me.SwitchToPrintLayoutViewItem1 = New DevExpress.XtraRichEdit.UI.SwitchToPrintLayoutViewItem()
        Me.ToggleShowHorizontalRulerItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem()
        Me.ToggleShowVerticalRulerItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem()
        Me.ChangeStyleItem3 = New DevExpress.XtraRichEdit.UI.ChangeStyleItem()
        Me.RepositoryItemRichEditStyleEdit2 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit()
        Me.FindItem3 = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.ReplaceItem3 = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.oPrintingSystem = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.objPrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PreviewBar1 = New DevExpress.XtraPrinting.Preview.PreviewBar()
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.objSaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.RichEditBarController1 = New DevExpress.XtraRichEdit.UI.RichEditBarController()
        Me.PagesBar1 = New DevExpress.XtraRichEdit.UI.PagesBar()
        Me.InsertPageBreakItem3 = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem()
        Me.TablesBar1 = New DevExpress.XtraRichEdit.UI.TablesBar()
        Me.InsertTableItem1 = New DevExpress.XtraRichEdit.UI.InsertTableItem()
        Me.IllustrationsBar1 = New DevExpress.XtraRichEdit.UI.IllustrationsBar()
        Me.InsertPictureItem3 = New DevExpress.XtraRichEdit.UI.InsertPictureItem()
        Me.InsertBookmarkItem1 = New DevExpress.XtraRichEdit.UI.InsertBookmarkItem()
        Me.InsertHyperlinkItem1 = New DevExpress.XtraRichEdit.UI.InsertHyperlinkItem()
        Me.HeaderFooterBar1 = New DevExpress.XtraRichEdit.UI.HeaderFooterBar()
        Me.EditPageHeaderItem1 = New DevExpress.XtraRichEdit.UI.EditPageHeaderItem()
        Me.EditPageFooterItem1 = New DevExpress.XtraRichEdit.UI.EditPageFooterItem()
        Me.InsertPageNumberItem1 = New DevExpress.XtraRichEdit.UI.InsertPageNumberItem()
        Me.InsertPageCountItem1 = New DevExpress.XtraRichEdit.UI.InsertPageCountItem()
        Me.InsertSymbolItem1 = New DevExpress.XtraRichEdit.UI.InsertSymbolItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditStyleEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oPrintingSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RichEditBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'objRTFEdit
        '
        Me.objRTFEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objRTFEdit.Location = New System.Drawing.Point(0, 115)
        Me.objRTFEdit.MenuManager = Me.BarManager1
        Me.objRTFEdit.Name = "objRTFEdit"
        Me.objRTFEdit.Size = New System.Drawing.Size(891, 542)
        Me.objRTFEdit.TabIndex = 0
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3, Me.CommonBar1, Me.ClipboardBar1, Me.FontBar1, Me.ParagraphBar1, Me.PagesBar1, Me.TablesBar1, Me.IllustrationsBar1, Me.HeaderFooterBar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.FindItem1, Me.ReplaceItem1, Me.CutItem1, Me.CopyItem1, Me.PasteItem1, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.ToggleNumberingListItem1, Me.ToggleBulletedListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleShowWhitespaceItem1, Me.ShowParagraphFormItem1, Me.ChangeStyleItem1, Me.ZoomOutItem1, Me.ZoomInItem1, Me.FileSaveItem1, Me.FileSaveAsItem1, Me.QuickPrintItem1, Me.PrintItem1, Me.PrintPreviewItem1, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.ChangeFontColorItem1, Me.ChangeFontBackColorItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ShowFontFormItem1, Me.InsertPictureItem1, Me.mitemExport, Me.InsertPageBreakItem1, Me.FindItem2, Me.ReplaceItem2, Me.CutItem2, Me.CopyItem2, Me.PasteItem2, Me.InsertPageBreakItem2, Me.ToggleParagraphAlignmentLeftItem2, Me.ToggleParagraphAlignmentCenterItem2, Me.ToggleParagraphAlignmentRightItem2, Me.ToggleParagraphAlignmentJustifyItem2, Me.ChangeParagraphLineSpacingItem1, Me.ToggleBulletedListItem2, Me.ToggleNumberingListItem2, Me.ToggleMultiLevelListItem2, Me.DecreaseIndentItem2, Me.IncreaseIndentItem2, Me.ToggleShowWhitespaceItem2, Me.ShowParagraphFormItem2, Me.ChangeStyleItem2, Me.ZoomOutItem2, Me.ZoomInItem2, Me.FileNewItem1, Me.FileOpenItem1, Me.FileSaveItem2, Me.FileSaveAsItem2, Me.QuickPrintItem2, Me.PrintItem2, Me.PrintPreviewItem2, Me.UndoItem1, Me.RedoItem1, Me.ChangeFontNameItem2, Me.ChangeFontSizeItem2, Me.ChangeFontColorItem2, Me.ChangeFontBackColorItem2, Me.ToggleFontBoldItem2, Me.ToggleFontItalicItem2, Me.ToggleFontUnderlineItem2, Me.ToggleFontDoubleUnderlineItem2, Me.ToggleFontStrikeoutItem2, Me.ToggleFontDoubleStrikeoutItem2, Me.ToggleFontSuperscriptItem2, Me.ToggleFontSubscriptItem2, Me.ChangeTextCaseItem1, Me.FontSizeIncreaseItem2, Me.FontSizeDecreaseItem2, Me.ClearFormattingItem1, Me.ShowFontFormItem2, Me.InsertPictureItem2, Me.FileNewItem2, Me.FileOpenItem2, Me.FileSaveItem3, Me.FileSaveAsItem3, Me.QuickPrintItem3, Me.PrintItem3, Me.PrintPreviewItem3, Me.UndoItem2, Me.RedoItem2, Me.InsertMergeFieldItem1, Me.ShowAllFieldCodesItem1, Me.ShowAllFieldResultsItem1, Me.ToggleViewMergedDataItem1, Me.SwitchToSimpleViewItem1, Me.SwitchToDraftViewItem1, Me.SwitchToPrintLayoutViewItem1, Me.ToggleShowHorizontalRulerItem1, Me.ToggleShowVerticalRulerItem1, Me.ZoomOutItem3, Me.ZoomInItem3, Me.mitemExport2, Me.CutItem3, Me.CopyItem3, Me.PasteItem3, Me.ChangeFontNameItem3, Me.ChangeFontSizeItem3, Me.ChangeFontColorItem3, Me.ChangeFontBackColorItem3, Me.ToggleFontBoldItem3, Me.ToggleFontItalicItem3, Me.ToggleFontUnderlineItem3, Me.ToggleFontDoubleUnderlineItem3, Me.ToggleFontStrikeoutItem3, Me.ToggleFontDoubleStrikeoutItem3, Me.ToggleFontSuperscriptItem3, Me.ToggleFontSubscriptItem3, Me.ChangeTextCaseItem2, Me.MakeTextUpperCaseItem1, Me.MakeTextLowerCaseItem1, Me.ToggleTextCaseItem1, Me.FontSizeIncreaseItem3, Me.FontSizeDecreaseItem3, Me.ClearFormattingItem2, Me.ShowFontFormItem3, Me.ToggleParagraphAlignmentLeftItem3, Me.ToggleParagraphAlignmentCenterItem3, Me.ToggleParagraphAlignmentRightItem3, Me.ToggleParagraphAlignmentJustifyItem3, Me.ChangeParagraphLineSpacingItem2, Me.SetSingleParagraphSpacingItem1, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ToggleBulletedListItem3, Me.ToggleNumberingListItem3, Me.ToggleMultiLevelListItem3, Me.DecreaseIndentItem3, Me.IncreaseIndentItem3, Me.ToggleShowWhitespaceItem3, Me.ShowParagraphFormItem3, Me.ChangeStyleItem3, Me.FindItem3, Me.ReplaceItem3, Me.InsertPageBreakItem3, Me.InsertTableItem1, Me.InsertPictureItem3, Me.InsertBookmarkItem1, Me.InsertHyperlinkItem1, Me.EditPageHeaderItem1, Me.EditPageFooterItem1, Me.InsertPageNumberItem1, Me.InsertPageCountItem1, Me.InsertSymbolItem1})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 172
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichEditStyleEdit1, Me.RepositoryItemFontEdit1, Me.RepositoryItemRichEditFontSizeEdit1, Me.RepositoryItemFontEdit2, Me.RepositoryItemRichEditFontSizeEdit2, Me.RepositoryItemRichEditStyleEdit2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'CommonBar1
        '
        Me.CommonBar1.DockCol = 0
        Me.CommonBar1.DockRow = 1
        Me.CommonBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.CommonBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.mitemExport2, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.QuickPrintItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ZoomInItem3, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ZoomOutItem3)})
        Me.CommonBar1.OptionsBar.AllowQuickCustomization = False
        '
        'mitemExport2
        '
        Me.mitemExport2.Caption = "Export"
        Me.mitemExport2.Glyph = CType(resources.GetObject("mitemExport2.Glyph"), System.Drawing.Image)
        Me.mitemExport2.Id = 108
        Me.mitemExport2.Name = "mitemExport2"
        '
        'QuickPrintItem3
        '
        Me.QuickPrintItem3.Glyph = CType(resources.GetObject("QuickPrintItem3.Glyph"), System.Drawing.Image)
        Me.QuickPrintItem3.Id = 99
        Me.QuickPrintItem3.LargeGlyph = CType(resources.GetObject("QuickPrintItem3.LargeGlyph"), System.Drawing.Image)
        Me.QuickPrintItem3.Name = "QuickPrintItem3"
        '
        'PrintItem3
        '
        Me.PrintItem3.Glyph = CType(resources.GetObject("PrintItem3.Glyph"), System.Drawing.Image)
        Me.PrintItem3.Id = 100
        Me.PrintItem3.LargeGlyph = CType(resources.GetObject("PrintItem3.LargeGlyph"), System.Drawing.Image)
        Me.PrintItem3.Name = "PrintItem3"
        '
        'ZoomInItem3
        '
        Me.ZoomInItem3.Glyph = CType(resources.GetObject("ZoomInItem3.Glyph"), System.Drawing.Image)
        Me.ZoomInItem3.Id = 110
        Me.ZoomInItem3.LargeGlyph = CType(resources.GetObject("ZoomInItem3.LargeGlyph"), System.Drawing.Image)
        Me.ZoomInItem3.Name = "ZoomInItem3"
        '
        'ZoomOutItem3
        '
        Me.ZoomOutItem3.Glyph = CType(resources.GetObject("ZoomOutItem3.Glyph"), System.Drawing.Image)
        Me.ZoomOutItem3.Id = 109
        Me.ZoomOutItem3.LargeGlyph = CType(resources.GetObject("ZoomOutItem3.LargeGlyph"), System.Drawing.Image)
        Me.ZoomOutItem3.Name = "ZoomOutItem3"
        '
        'ClipboardBar1
        '
        Me.ClipboardBar1.DockCol = 1
        Me.ClipboardBar1.DockRow = 1
        Me.ClipboardBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.ClipboardBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.CutItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.CopyItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.PasteItem3)})
        Me.ClipboardBar1.Offset = 163
        '
        'CutItem3
        '
        Me.CutItem3.Glyph = CType(resources.GetObject("CutItem3.Glyph"), System.Drawing.Image)
        Me.CutItem3.Id = 116
        Me.CutItem3.LargeGlyph = CType(resources.GetObject("CutItem3.LargeGlyph"), System.Drawing.Image)
        Me.CutItem3.Name = "CutItem3"
        '
        'CopyItem3
        '
        Me.CopyItem3.Glyph = CType(resources.GetObject("CopyItem3.Glyph"), System.Drawing.Image)
        Me.CopyItem3.Id = 117
        Me.CopyItem3.LargeGlyph = CType(resources.GetObject("CopyItem3.LargeGlyph"), System.Drawing.Image)
        Me.CopyItem3.Name = "CopyItem3"
        '
        'PasteItem3
        '
        Me.PasteItem3.Glyph = CType(resources.GetObject("PasteItem3.Glyph"), System.Drawing.Image)
        Me.PasteItem3.Id = 118
        Me.PasteItem3.LargeGlyph = CType(resources.GetObject("PasteItem3.LargeGlyph"), System.Drawing.Image)
        Me.PasteItem3.Name = "PasteItem3"
        '
        'FontBar1
        '
        Me.FontBar1.DockCol = 0
        Me.FontBar1.DockRow = 2
        Me.FontBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.FontBar1.FloatLocation = New System.Drawing.Point(368, 237)
        Me.FontBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontNameItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontSizeItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontColorItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontBackColorItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontBoldItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontItalicItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontUnderlineItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleUnderlineItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontStrikeoutItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleStrikeoutItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSuperscriptItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSubscriptItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeTextCaseItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeIncreaseItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeDecreaseItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ClearFormattingItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowFontFormItem3)})
        '
        'ChangeFontNameItem3
        '
        Me.ChangeFontNameItem3.Edit = Me.RepositoryItemFontEdit2
        Me.ChangeFontNameItem3.Id = 119
        Me.ChangeFontNameItem3.Name = "ChangeFontNameItem3"
        '
        'RepositoryItemFontEdit2
        '
        Me.RepositoryItemFontEdit2.AutoHeight = False
        Me.RepositoryItemFontEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit2.Name = "RepositoryItemFontEdit2"
        '
        'ChangeFontSizeItem3
        '
        Me.ChangeFontSizeItem3.Edit = Me.RepositoryItemRichEditFontSizeEdit2
        Me.ChangeFontSizeItem3.Id = 120
        Me.ChangeFontSizeItem3.Name = "ChangeFontSizeItem3"
        '
        'RepositoryItemRichEditFontSizeEdit2
        '
        Me.RepositoryItemRichEditFontSizeEdit2.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit2.Control = Me.objRTFEdit
        Me.RepositoryItemRichEditFontSizeEdit2.Name = "RepositoryItemRichEditFontSizeEdit2"
        '
        'ChangeFontColorItem3
        '
        Me.ChangeFontColorItem3.Glyph = CType(resources.GetObject("ChangeFontColorItem3.Glyph"), System.Drawing.Image)
        Me.ChangeFontColorItem3.Id = 121
        Me.ChangeFontColorItem3.LargeGlyph = CType(resources.GetObject("ChangeFontColorItem3.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontColorItem3.Name = "ChangeFontColorItem3"
        '
        'ChangeFontBackColorItem3
        '
        Me.ChangeFontBackColorItem3.Glyph = CType(resources.GetObject("ChangeFontBackColorItem3.Glyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem3.Id = 122
        Me.ChangeFontBackColorItem3.LargeGlyph = CType(resources.GetObject("ChangeFontBackColorItem3.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem3.Name = "ChangeFontBackColorItem3"
        '
        'ToggleFontBoldItem3
        '
        Me.ToggleFontBoldItem3.Glyph = CType(resources.GetObject("ToggleFontBoldItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem3.Id = 123
        Me.ToggleFontBoldItem3.LargeGlyph = CType(resources.GetObject("ToggleFontBoldItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem3.Name = "ToggleFontBoldItem3"
        '
        'ToggleFontItalicItem3
        '
        Me.ToggleFontItalicItem3.Glyph = CType(resources.GetObject("ToggleFontItalicItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem3.Id = 124
        Me.ToggleFontItalicItem3.LargeGlyph = CType(resources.GetObject("ToggleFontItalicItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem3.Name = "ToggleFontItalicItem3"
        '
        'ToggleFontUnderlineItem3
        '
        Me.ToggleFontUnderlineItem3.Glyph = CType(resources.GetObject("ToggleFontUnderlineItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem3.Id = 125
        Me.ToggleFontUnderlineItem3.LargeGlyph = CType(resources.GetObject("ToggleFontUnderlineItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem3.Name = "ToggleFontUnderlineItem3"
        '
        'ToggleFontDoubleUnderlineItem3
        '
        Me.ToggleFontDoubleUnderlineItem3.Glyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem3.Id = 126
        Me.ToggleFontDoubleUnderlineItem3.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem3.Name = "ToggleFontDoubleUnderlineItem3"
        '
        'ToggleFontStrikeoutItem3
        '
        Me.ToggleFontStrikeoutItem3.Glyph = CType(resources.GetObject("ToggleFontStrikeoutItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem3.Id = 127
        Me.ToggleFontStrikeoutItem3.LargeGlyph = CType(resources.GetObject("ToggleFontStrikeoutItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem3.Name = "ToggleFontStrikeoutItem3"
        '
        'ToggleFontDoubleStrikeoutItem3
        '
        Me.ToggleFontDoubleStrikeoutItem3.Glyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem3.Id = 128
        Me.ToggleFontDoubleStrikeoutItem3.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem3.Name = "ToggleFontDoubleStrikeoutItem3"
        '
        'ToggleFontSuperscriptItem3
        '
        Me.ToggleFontSuperscriptItem3.Glyph = CType(resources.GetObject("ToggleFontSuperscriptItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem3.Id = 129
        Me.ToggleFontSuperscriptItem3.LargeGlyph = CType(resources.GetObject("ToggleFontSuperscriptItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem3.Name = "ToggleFontSuperscriptItem3"
        '
        'ToggleFontSubscriptItem3
        '
        Me.ToggleFontSubscriptItem3.Glyph = CType(resources.GetObject("ToggleFontSubscriptItem3.Glyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem3.Id = 130
        Me.ToggleFontSubscriptItem3.LargeGlyph = CType(resources.GetObject("ToggleFontSubscriptItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem3.Name = "ToggleFontSubscriptItem3"
        '
        'ChangeTextCaseItem2
        '
        Me.ChangeTextCaseItem2.Glyph = CType(resources.GetObject("ChangeTextCaseItem2.Glyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem2.Id = 131
        Me.ChangeTextCaseItem2.LargeGlyph = CType(resources.GetObject("ChangeTextCaseItem2.LargeGlyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem2.Name = "ChangeTextCaseItem2"
        '
        'MakeTextUpperCaseItem1
        '
        Me.MakeTextUpperCaseItem1.Id = 132
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        '
        'MakeTextLowerCaseItem1
        '
        Me.MakeTextLowerCaseItem1.Id = 133
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        '
        'ToggleTextCaseItem1
        '
        Me.ToggleTextCaseItem1.Id = 134
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        '
        'FontSizeIncreaseItem3
        '
        Me.FontSizeIncreaseItem3.Glyph = CType(resources.GetObject("FontSizeIncreaseItem3.Glyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem3.Id = 135
        Me.FontSizeIncreaseItem3.LargeGlyph = CType(resources.GetObject("FontSizeIncreaseItem3.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem3.Name = "FontSizeIncreaseItem3"
        '
        'FontSizeDecreaseItem3
        '
        Me.FontSizeDecreaseItem3.Glyph = CType(resources.GetObject("FontSizeDecreaseItem3.Glyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem3.Id = 136
        Me.FontSizeDecreaseItem3.LargeGlyph = CType(resources.GetObject("FontSizeDecreaseItem3.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem3.Name = "FontSizeDecreaseItem3"
        '
        'ClearFormattingItem2
        '
        Me.ClearFormattingItem2.Glyph = CType(resources.GetObject("ClearFormattingItem2.Glyph"), System.Drawing.Image)
        Me.ClearFormattingItem2.Id = 137
        Me.ClearFormattingItem2.LargeGlyph = CType(resources.GetObject("ClearFormattingItem2.LargeGlyph"), System.Drawing.Image)
        Me.ClearFormattingItem2.Name = "ClearFormattingItem2"
        '
        'ShowFontFormItem3
        '
        Me.ShowFontFormItem3.Glyph = CType(resources.GetObject("ShowFontFormItem3.Glyph"), System.Drawing.Image)
        Me.ShowFontFormItem3.Id = 138
        Me.ShowFontFormItem3.LargeGlyph = CType(resources.GetObject("ShowFontFormItem3.LargeGlyph"), System.Drawing.Image)
        Me.ShowFontFormItem3.Name = "ShowFontFormItem3"
        '
        'ParagraphBar1
        '
        Me.ParagraphBar1.DockCol = 2
        Me.ParagraphBar1.DockRow = 1
        Me.ParagraphBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.ParagraphBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentLeftItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentCenterItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentRightItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeParagraphLineSpacingItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleBulletedListItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleNumberingListItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleMultiLevelListItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.DecreaseIndentItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.IncreaseIndentItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowWhitespaceItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowParagraphFormItem3)})
        Me.ParagraphBar1.Offset = 296
        '
        'ToggleParagraphAlignmentLeftItem3
        '
        Me.ToggleParagraphAlignmentLeftItem3.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem3.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem3.Id = 139
        Me.ToggleParagraphAlignmentLeftItem3.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem3.Name = "ToggleParagraphAlignmentLeftItem3"
        '
        'ToggleParagraphAlignmentCenterItem3
        '
        Me.ToggleParagraphAlignmentCenterItem3.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem3.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem3.Id = 140
        Me.ToggleParagraphAlignmentCenterItem3.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem3.Name = "ToggleParagraphAlignmentCenterItem3"
        '
        'ToggleParagraphAlignmentRightItem3
        '
        Me.ToggleParagraphAlignmentRightItem3.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem3.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem3.Id = 141
        Me.ToggleParagraphAlignmentRightItem3.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem3.Name = "ToggleParagraphAlignmentRightItem3"
        '
        'ToggleParagraphAlignmentJustifyItem3
        '
        Me.ToggleParagraphAlignmentJustifyItem3.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem3.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem3.Id = 142
        Me.ToggleParagraphAlignmentJustifyItem3.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem3.Name = "ToggleParagraphAlignmentJustifyItem3"
        '
        'ChangeParagraphLineSpacingItem2
        '
        Me.ChangeParagraphLineSpacingItem2.Glyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem2.Glyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem2.Id = 143
        Me.ChangeParagraphLineSpacingItem2.LargeGlyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem2.LargeGlyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem2.Name = "ChangeParagraphLineSpacingItem2"
        '
        'SetSingleParagraphSpacingItem1
        '
        Me.SetSingleParagraphSpacingItem1.Id = 144
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        '
        'SetSesquialteralParagraphSpacingItem1
        '
        Me.SetSesquialteralParagraphSpacingItem1.Id = 145
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        '
        'SetDoubleParagraphSpacingItem1
        '
        Me.SetDoubleParagraphSpacingItem1.Id = 146
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        '
        'ShowLineSpacingFormItem1
        '
        Me.ShowLineSpacingFormItem1.Id = 147
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        '
        'AddSpacingBeforeParagraphItem1
        '
        Me.AddSpacingBeforeParagraphItem1.Id = 148
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        '
        'RemoveSpacingBeforeParagraphItem1
        '
        Me.RemoveSpacingBeforeParagraphItem1.Id = 149
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        '
        'AddSpacingAfterParagraphItem1
        '
        Me.AddSpacingAfterParagraphItem1.Id = 150
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        '
        'RemoveSpacingAfterParagraphItem1
        '
        Me.RemoveSpacingAfterParagraphItem1.Id = 151
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        '
        'ToggleBulletedListItem3
        '
        Me.ToggleBulletedListItem3.Glyph = CType(resources.GetObject("ToggleBulletedListItem3.Glyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem3.Id = 152
        Me.ToggleBulletedListItem3.LargeGlyph = CType(resources.GetObject("ToggleBulletedListItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem3.Name = "ToggleBulletedListItem3"
        '
        'ToggleNumberingListItem3
        '
        Me.ToggleNumberingListItem3.Glyph = CType(resources.GetObject("ToggleNumberingListItem3.Glyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem3.Id = 153
        Me.ToggleNumberingListItem3.LargeGlyph = CType(resources.GetObject("ToggleNumberingListItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem3.Name = "ToggleNumberingListItem3"
        '
        'ToggleMultiLevelListItem3
        '
        Me.ToggleMultiLevelListItem3.Glyph = CType(resources.GetObject("ToggleMultiLevelListItem3.Glyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem3.Id = 154
        Me.ToggleMultiLevelListItem3.LargeGlyph = CType(resources.GetObject("ToggleMultiLevelListItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem3.Name = "ToggleMultiLevelListItem3"
        '
        'DecreaseIndentItem3
        '
        Me.DecreaseIndentItem3.Glyph = CType(resources.GetObject("DecreaseIndentItem3.Glyph"), System.Drawing.Image)
        Me.DecreaseIndentItem3.Id = 155
        Me.DecreaseIndentItem3.LargeGlyph = CType(resources.GetObject("DecreaseIndentItem3.LargeGlyph"), System.Drawing.Image)
        Me.DecreaseIndentItem3.Name = "DecreaseIndentItem3"
        '
        'IncreaseIndentItem3
        '
        Me.IncreaseIndentItem3.Glyph = CType(resources.GetObject("IncreaseIndentItem3.Glyph"), System.Drawing.Image)
        Me.IncreaseIndentItem3.Id = 156
        Me.IncreaseIndentItem3.LargeGlyph = CType(resources.GetObject("IncreaseIndentItem3.LargeGlyph"), System.Drawing.Image)
        Me.IncreaseIndentItem3.Name = "IncreaseIndentItem3"
        '
        'ToggleShowWhitespaceItem3
        '
        Me.ToggleShowWhitespaceItem3.Glyph = CType(resources.GetObject("ToggleShowWhitespaceItem3.Glyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem3.Id = 157
        Me.ToggleShowWhitespaceItem3.LargeGlyph = CType(resources.GetObject("ToggleShowWhitespaceItem3.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem3.Name = "ToggleShowWhitespaceItem3"
        '
        'ShowParagraphFormItem3
        '
        Me.ShowParagraphFormItem3.Glyph = CType(resources.GetObject("ShowParagraphFormItem3.Glyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem3.Id = 158
        Me.ShowParagraphFormItem3.LargeGlyph = CType(resources.GetObject("ShowParagraphFormItem3.LargeGlyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem3.Name = "ShowParagraphFormItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(891, 115)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 657)
        Me.barDockControlBottom.Size = New System.Drawing.Size(891, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 115)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 542)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(891, 115)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'FindItem1
        '
        Me.FindItem1.Glyph = CType(resources.GetObject("FindItem1.Glyph"), System.Drawing.Image)
        Me.FindItem1.Id = 0
        Me.FindItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys))
        Me.FindItem1.LargeGlyph = CType(resources.GetObject("FindItem1.LargeGlyph"), System.Drawing.Image)
        Me.FindItem1.Name = "FindItem1"
        '
        'ReplaceItem1
        '
        Me.ReplaceItem1.Glyph = CType(resources.GetObject("ReplaceItem1.Glyph"), System.Drawing.Image)
        Me.ReplaceItem1.Id = 1
        Me.ReplaceItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys))
        Me.ReplaceItem1.LargeGlyph = CType(resources.GetObject("ReplaceItem1.LargeGlyph"), System.Drawing.Image)
        Me.ReplaceItem1.Name = "ReplaceItem1"
        '
        'CutItem1
        '
        Me.CutItem1.Glyph = CType(resources.GetObject("CutItem1.Glyph"), System.Drawing.Image)
        Me.CutItem1.Id = 2
        Me.CutItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.CutItem1.LargeGlyph = CType(resources.GetObject("CutItem1.LargeGlyph"), System.Drawing.Image)
        Me.CutItem1.Name = "CutItem1"
        '
        'CopyItem1
        '
        Me.CopyItem1.Glyph = CType(resources.GetObject("CopyItem1.Glyph"), System.Drawing.Image)
        Me.CopyItem1.Id = 3
        Me.CopyItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.CopyItem1.LargeGlyph = CType(resources.GetObject("CopyItem1.LargeGlyph"), System.Drawing.Image)
        Me.CopyItem1.Name = "CopyItem1"
        '
        'PasteItem1
        '
        Me.PasteItem1.Glyph = CType(resources.GetObject("PasteItem1.Glyph"), System.Drawing.Image)
        Me.PasteItem1.Id = 4
        Me.PasteItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.PasteItem1.LargeGlyph = CType(resources.GetObject("PasteItem1.LargeGlyph"), System.Drawing.Image)
        Me.PasteItem1.Name = "PasteItem1"
        '
        'ToggleParagraphAlignmentLeftItem1
        '
        Me.ToggleParagraphAlignmentLeftItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem1.Id = 6
        Me.ToggleParagraphAlignmentLeftItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys))
        Me.ToggleParagraphAlignmentLeftItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem1.Name = "ToggleParagraphAlignmentLeftItem1"
        '
        'ToggleParagraphAlignmentCenterItem1
        '
        Me.ToggleParagraphAlignmentCenterItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.Id = 7
        Me.ToggleParagraphAlignmentCenterItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys))
        Me.ToggleParagraphAlignmentCenterItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        '
        'ToggleParagraphAlignmentRightItem1
        '
        Me.ToggleParagraphAlignmentRightItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.Id = 8
        Me.ToggleParagraphAlignmentRightItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys))
        Me.ToggleParagraphAlignmentRightItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        '
        'ToggleParagraphAlignmentJustifyItem1
        '
        Me.ToggleParagraphAlignmentJustifyItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 9
        Me.ToggleParagraphAlignmentJustifyItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys))
        Me.ToggleParagraphAlignmentJustifyItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        '
        'ToggleNumberingListItem1
        '
        Me.ToggleNumberingListItem1.Glyph = CType(resources.GetObject("ToggleNumberingListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.Id = 10
        Me.ToggleNumberingListItem1.LargeGlyph = CType(resources.GetObject("ToggleNumberingListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        '
        'ToggleBulletedListItem1
        '
        Me.ToggleBulletedListItem1.Glyph = CType(resources.GetObject("ToggleBulletedListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.Id = 11
        Me.ToggleBulletedListItem1.LargeGlyph = CType(resources.GetObject("ToggleBulletedListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        '
        'ToggleMultiLevelListItem1
        '
        Me.ToggleMultiLevelListItem1.Glyph = CType(resources.GetObject("ToggleMultiLevelListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.Id = 12
        Me.ToggleMultiLevelListItem1.LargeGlyph = CType(resources.GetObject("ToggleMultiLevelListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        '
        'DecreaseIndentItem1
        '
        Me.DecreaseIndentItem1.Glyph = CType(resources.GetObject("DecreaseIndentItem1.Glyph"), System.Drawing.Image)
        Me.DecreaseIndentItem1.Id = 13
        Me.DecreaseIndentItem1.LargeGlyph = CType(resources.GetObject("DecreaseIndentItem1.LargeGlyph"), System.Drawing.Image)
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        '
        'IncreaseIndentItem1
        '
        Me.IncreaseIndentItem1.Glyph = CType(resources.GetObject("IncreaseIndentItem1.Glyph"), System.Drawing.Image)
        Me.IncreaseIndentItem1.Id = 14
        Me.IncreaseIndentItem1.LargeGlyph = CType(resources.GetObject("IncreaseIndentItem1.LargeGlyph"), System.Drawing.Image)
        Me.IncreaseIndentItem1.Name = "IncreaseIndentItem1"
        '
        'ToggleShowWhitespaceItem1
        '
        Me.ToggleShowWhitespaceItem1.Glyph = CType(resources.GetObject("ToggleShowWhitespaceItem1.Glyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.Id = 15
        Me.ToggleShowWhitespaceItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys))
        Me.ToggleShowWhitespaceItem1.LargeGlyph = CType(resources.GetObject("ToggleShowWhitespaceItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.Name = "ToggleShowWhitespaceItem1"
        '
        'ShowParagraphFormItem1
        '
        Me.ShowParagraphFormItem1.Glyph = CType(resources.GetObject("ShowParagraphFormItem1.Glyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem1.Id = 16
        Me.ShowParagraphFormItem1.LargeGlyph = CType(resources.GetObject("ShowParagraphFormItem1.LargeGlyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem1.Name = "ShowParagraphFormItem1"
        '
        'ChangeStyleItem1
        '
        Me.ChangeStyleItem1.Edit = Me.RepositoryItemRichEditStyleEdit1
        Me.ChangeStyleItem1.Id = 17
        Me.ChangeStyleItem1.Name = "ChangeStyleItem1"
        '
        'RepositoryItemRichEditStyleEdit1
        '
        Me.RepositoryItemRichEditStyleEdit1.AutoHeight = False
        Me.RepositoryItemRichEditStyleEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditStyleEdit1.Control = Me.objRTFEdit
        Me.RepositoryItemRichEditStyleEdit1.Name = "RepositoryItemRichEditStyleEdit1"
        '
        'ZoomOutItem1
        '
        Me.ZoomOutItem1.Glyph = CType(resources.GetObject("ZoomOutItem1.Glyph"), System.Drawing.Image)
        Me.ZoomOutItem1.Id = 18
        Me.ZoomOutItem1.LargeGlyph = CType(resources.GetObject("ZoomOutItem1.LargeGlyph"), System.Drawing.Image)
        Me.ZoomOutItem1.Name = "ZoomOutItem1"
        '
        'ZoomInItem1
        '
        Me.ZoomInItem1.Glyph = CType(resources.GetObject("ZoomInItem1.Glyph"), System.Drawing.Image)
        Me.ZoomInItem1.Id = 19
        Me.ZoomInItem1.LargeGlyph = CType(resources.GetObject("ZoomInItem1.LargeGlyph"), System.Drawing.Image)
        Me.ZoomInItem1.Name = "ZoomInItem1"
        '
        'FileSaveItem1
        '
        Me.FileSaveItem1.Glyph = CType(resources.GetObject("FileSaveItem1.Glyph"), System.Drawing.Image)
        Me.FileSaveItem1.Id = 22
        Me.FileSaveItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.FileSaveItem1.LargeGlyph = CType(resources.GetObject("FileSaveItem1.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveItem1.Name = "FileSaveItem1"
        '
        'FileSaveAsItem1
        '
        Me.FileSaveAsItem1.Glyph = CType(resources.GetObject("FileSaveAsItem1.Glyph"), System.Drawing.Image)
        Me.FileSaveAsItem1.Id = 23
        Me.FileSaveAsItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.FileSaveAsItem1.LargeGlyph = CType(resources.GetObject("FileSaveAsItem1.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveAsItem1.Name = "FileSaveAsItem1"
        '
        'QuickPrintItem1
        '
        Me.QuickPrintItem1.Glyph = CType(resources.GetObject("QuickPrintItem1.Glyph"), System.Drawing.Image)
        Me.QuickPrintItem1.Id = 24
        Me.QuickPrintItem1.LargeGlyph = CType(resources.GetObject("QuickPrintItem1.LargeGlyph"), System.Drawing.Image)
        Me.QuickPrintItem1.Name = "QuickPrintItem1"
        '
        'PrintItem1
        '
        Me.PrintItem1.Glyph = CType(resources.GetObject("PrintItem1.Glyph"), System.Drawing.Image)
        Me.PrintItem1.Id = 25
        Me.PrintItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys))
        Me.PrintItem1.LargeGlyph = CType(resources.GetObject("PrintItem1.LargeGlyph"), System.Drawing.Image)
        Me.PrintItem1.Name = "PrintItem1"
        '
        'PrintPreviewItem1
        '
        Me.PrintPreviewItem1.Glyph = CType(resources.GetObject("PrintPreviewItem1.Glyph"), System.Drawing.Image)
        Me.PrintPreviewItem1.Id = 26
        Me.PrintPreviewItem1.LargeGlyph = CType(resources.GetObject("PrintPreviewItem1.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewItem1.Name = "PrintPreviewItem1"
        '
        'ChangeFontNameItem1
        '
        Me.ChangeFontNameItem1.Edit = Me.RepositoryItemFontEdit1
        Me.ChangeFontNameItem1.Id = 29
        Me.ChangeFontNameItem1.Name = "ChangeFontNameItem1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'ChangeFontSizeItem1
        '
        Me.ChangeFontSizeItem1.Edit = Me.RepositoryItemRichEditFontSizeEdit1
        Me.ChangeFontSizeItem1.Id = 30
        Me.ChangeFontSizeItem1.Name = "ChangeFontSizeItem1"
        '
        'RepositoryItemRichEditFontSizeEdit1
        '
        Me.RepositoryItemRichEditFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit1.Control = Me.objRTFEdit
        Me.RepositoryItemRichEditFontSizeEdit1.Name = "RepositoryItemRichEditFontSizeEdit1"
        '
        'ChangeFontColorItem1
        '
        Me.ChangeFontColorItem1.Glyph = CType(resources.GetObject("ChangeFontColorItem1.Glyph"), System.Drawing.Image)
        Me.ChangeFontColorItem1.Id = 31
        Me.ChangeFontColorItem1.LargeGlyph = CType(resources.GetObject("ChangeFontColorItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontColorItem1.Name = "ChangeFontColorItem1"
        '
        'ChangeFontBackColorItem1
        '
        Me.ChangeFontBackColorItem1.Glyph = CType(resources.GetObject("ChangeFontBackColorItem1.Glyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem1.Id = 32
        Me.ChangeFontBackColorItem1.LargeGlyph = CType(resources.GetObject("ChangeFontBackColorItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem1.Name = "ChangeFontBackColorItem1"
        '
        'ToggleFontBoldItem1
        '
        Me.ToggleFontBoldItem1.Glyph = CType(resources.GetObject("ToggleFontBoldItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem1.Id = 33
        Me.ToggleFontBoldItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys))
        Me.ToggleFontBoldItem1.LargeGlyph = CType(resources.GetObject("ToggleFontBoldItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem1.Name = "ToggleFontBoldItem1"
        '
        'ToggleFontItalicItem1
        '
        Me.ToggleFontItalicItem1.Glyph = CType(resources.GetObject("ToggleFontItalicItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem1.Id = 34
        Me.ToggleFontItalicItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.ToggleFontItalicItem1.LargeGlyph = CType(resources.GetObject("ToggleFontItalicItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem1.Name = "ToggleFontItalicItem1"
        '
        'ToggleFontUnderlineItem1
        '
        Me.ToggleFontUnderlineItem1.Glyph = CType(resources.GetObject("ToggleFontUnderlineItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem1.Id = 35
        Me.ToggleFontUnderlineItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys))
        Me.ToggleFontUnderlineItem1.LargeGlyph = CType(resources.GetObject("ToggleFontUnderlineItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem1.Name = "ToggleFontUnderlineItem1"
        '
        'ToggleFontDoubleUnderlineItem1
        '
        Me.ToggleFontDoubleUnderlineItem1.Glyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem1.Id = 36
        Me.ToggleFontDoubleUnderlineItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys))
        Me.ToggleFontDoubleUnderlineItem1.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem1.Name = "ToggleFontDoubleUnderlineItem1"
        '
        'ToggleFontStrikeoutItem1
        '
        Me.ToggleFontStrikeoutItem1.Glyph = CType(resources.GetObject("ToggleFontStrikeoutItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem1.Id = 37
        Me.ToggleFontStrikeoutItem1.LargeGlyph = CType(resources.GetObject("ToggleFontStrikeoutItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem1.Name = "ToggleFontStrikeoutItem1"
        '
        'ToggleFontDoubleStrikeoutItem1
        '
        Me.ToggleFontDoubleStrikeoutItem1.Glyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem1.Id = 38
        Me.ToggleFontDoubleStrikeoutItem1.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem1.Name = "ToggleFontDoubleStrikeoutItem1"
        '
        'ToggleFontSuperscriptItem1
        '
        Me.ToggleFontSuperscriptItem1.Glyph = CType(resources.GetObject("ToggleFontSuperscriptItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem1.Id = 39
        Me.ToggleFontSuperscriptItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Oemplus), System.Windows.Forms.Keys))
        Me.ToggleFontSuperscriptItem1.LargeGlyph = CType(resources.GetObject("ToggleFontSuperscriptItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem1.Name = "ToggleFontSuperscriptItem1"
        '
        'ToggleFontSubscriptItem1
        '
        Me.ToggleFontSubscriptItem1.Glyph = CType(resources.GetObject("ToggleFontSubscriptItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem1.Id = 40
        Me.ToggleFontSubscriptItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Oemplus), System.Windows.Forms.Keys))
        Me.ToggleFontSubscriptItem1.LargeGlyph = CType(resources.GetObject("ToggleFontSubscriptItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem1.Name = "ToggleFontSubscriptItem1"
        '
        'FontSizeIncreaseItem1
        '
        Me.FontSizeIncreaseItem1.Glyph = CType(resources.GetObject("FontSizeIncreaseItem1.Glyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem1.Id = 41
        Me.FontSizeIncreaseItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.OemPeriod), System.Windows.Forms.Keys))
        Me.FontSizeIncreaseItem1.LargeGlyph = CType(resources.GetObject("FontSizeIncreaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem1.Name = "FontSizeIncreaseItem1"
        '
        'FontSizeDecreaseItem1
        '
        Me.FontSizeDecreaseItem1.Glyph = CType(resources.GetObject("FontSizeDecreaseItem1.Glyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem1.Id = 42
        Me.FontSizeDecreaseItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Oemcomma), System.Windows.Forms.Keys))
        Me.FontSizeDecreaseItem1.LargeGlyph = CType(resources.GetObject("FontSizeDecreaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem1.Name = "FontSizeDecreaseItem1"
        '
        'ShowFontFormItem1
        '
        Me.ShowFontFormItem1.Glyph = CType(resources.GetObject("ShowFontFormItem1.Glyph"), System.Drawing.Image)
        Me.ShowFontFormItem1.Id = 43
        Me.ShowFontFormItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys))
        Me.ShowFontFormItem1.LargeGlyph = CType(resources.GetObject("ShowFontFormItem1.LargeGlyph"), System.Drawing.Image)
        Me.ShowFontFormItem1.Name = "ShowFontFormItem1"
        '
        'InsertPictureItem1
        '
        Me.InsertPictureItem1.Glyph = CType(resources.GetObject("InsertPictureItem1.Glyph"), System.Drawing.Image)
        Me.InsertPictureItem1.Id = 44
        Me.InsertPictureItem1.LargeGlyph = CType(resources.GetObject("InsertPictureItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPictureItem1.Name = "InsertPictureItem1"
        '
        'mitemExport
        '
        Me.mitemExport.Caption = "Export"
        Me.mitemExport.Glyph = CType(resources.GetObject("mitemExport.Glyph"), System.Drawing.Image)
        Me.mitemExport.Id = 45
        Me.mitemExport.Name = "mitemExport"
        '
        'InsertPageBreakItem1
        '
        Me.InsertPageBreakItem1.Glyph = CType(resources.GetObject("InsertPageBreakItem1.Glyph"), System.Drawing.Image)
        Me.InsertPageBreakItem1.Id = 46
        Me.InsertPageBreakItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))
        Me.InsertPageBreakItem1.LargeGlyph = CType(resources.GetObject("InsertPageBreakItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageBreakItem1.Name = "InsertPageBreakItem1"
        '
        'FindItem2
        '
        Me.FindItem2.Glyph = CType(resources.GetObject("FindItem2.Glyph"), System.Drawing.Image)
        Me.FindItem2.Id = 47
        Me.FindItem2.LargeGlyph = CType(resources.GetObject("FindItem2.LargeGlyph"), System.Drawing.Image)
        Me.FindItem2.Name = "FindItem2"
        '
        'ReplaceItem2
        '
        Me.ReplaceItem2.Glyph = CType(resources.GetObject("ReplaceItem2.Glyph"), System.Drawing.Image)
        Me.ReplaceItem2.Id = 48
        Me.ReplaceItem2.LargeGlyph = CType(resources.GetObject("ReplaceItem2.LargeGlyph"), System.Drawing.Image)
        Me.ReplaceItem2.Name = "ReplaceItem2"
        '
        'CutItem2
        '
        Me.CutItem2.Glyph = CType(resources.GetObject("CutItem2.Glyph"), System.Drawing.Image)
        Me.CutItem2.Id = 49
        Me.CutItem2.LargeGlyph = CType(resources.GetObject("CutItem2.LargeGlyph"), System.Drawing.Image)
        Me.CutItem2.Name = "CutItem2"
        '
        'CopyItem2
        '
        Me.CopyItem2.Glyph = CType(resources.GetObject("CopyItem2.Glyph"), System.Drawing.Image)
        Me.CopyItem2.Id = 50
        Me.CopyItem2.LargeGlyph = CType(resources.GetObject("CopyItem2.LargeGlyph"), System.Drawing.Image)
        Me.CopyItem2.Name = "CopyItem2"
        '
        'PasteItem2
        '
        Me.PasteItem2.Glyph = CType(resources.GetObject("PasteItem2.Glyph"), System.Drawing.Image)
        Me.PasteItem2.Id = 51
        Me.PasteItem2.LargeGlyph = CType(resources.GetObject("PasteItem2.LargeGlyph"), System.Drawing.Image)
        Me.PasteItem2.Name = "PasteItem2"
        '
        'InsertPageBreakItem2
        '
        Me.InsertPageBreakItem2.Glyph = CType(resources.GetObject("InsertPageBreakItem2.Glyph"), System.Drawing.Image)
        Me.InsertPageBreakItem2.Id = 52
        Me.InsertPageBreakItem2.LargeGlyph = CType(resources.GetObject("InsertPageBreakItem2.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageBreakItem2.Name = "InsertPageBreakItem2"
        '
        'ToggleParagraphAlignmentLeftItem2
        '
        Me.ToggleParagraphAlignmentLeftItem2.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem2.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem2.Id = 53
        Me.ToggleParagraphAlignmentLeftItem2.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem2.Name = "ToggleParagraphAlignmentLeftItem2"
        '
        'ToggleParagraphAlignmentCenterItem2
        '
        Me.ToggleParagraphAlignmentCenterItem2.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem2.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem2.Id = 54
        Me.ToggleParagraphAlignmentCenterItem2.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem2.Name = "ToggleParagraphAlignmentCenterItem2"
        '
        'ToggleParagraphAlignmentRightItem2
        '
        Me.ToggleParagraphAlignmentRightItem2.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem2.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem2.Id = 55
        Me.ToggleParagraphAlignmentRightItem2.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem2.Name = "ToggleParagraphAlignmentRightItem2"
        '
        'ToggleParagraphAlignmentJustifyItem2
        '
        Me.ToggleParagraphAlignmentJustifyItem2.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem2.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem2.Id = 56
        Me.ToggleParagraphAlignmentJustifyItem2.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem2.Name = "ToggleParagraphAlignmentJustifyItem2"
        '
        'ChangeParagraphLineSpacingItem1
        '
        Me.ChangeParagraphLineSpacingItem1.Glyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.Glyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.Id = 57
        Me.ChangeParagraphLineSpacingItem1.LargeGlyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        '
        'ToggleBulletedListItem2
        '
        Me.ToggleBulletedListItem2.Glyph = CType(resources.GetObject("ToggleBulletedListItem2.Glyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem2.Id = 58
        Me.ToggleBulletedListItem2.LargeGlyph = CType(resources.GetObject("ToggleBulletedListItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem2.Name = "ToggleBulletedListItem2"
        '
        'ToggleNumberingListItem2
        '
        Me.ToggleNumberingListItem2.Glyph = CType(resources.GetObject("ToggleNumberingListItem2.Glyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem2.Id = 59
        Me.ToggleNumberingListItem2.LargeGlyph = CType(resources.GetObject("ToggleNumberingListItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem2.Name = "ToggleNumberingListItem2"
        '
        'ToggleMultiLevelListItem2
        '
        Me.ToggleMultiLevelListItem2.Glyph = CType(resources.GetObject("ToggleMultiLevelListItem2.Glyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem2.Id = 60
        Me.ToggleMultiLevelListItem2.LargeGlyph = CType(resources.GetObject("ToggleMultiLevelListItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem2.Name = "ToggleMultiLevelListItem2"
        '
        'DecreaseIndentItem2
        '
        Me.DecreaseIndentItem2.Glyph = CType(resources.GetObject("DecreaseIndentItem2.Glyph"), System.Drawing.Image)
        Me.DecreaseIndentItem2.Id = 61
        Me.DecreaseIndentItem2.LargeGlyph = CType(resources.GetObject("DecreaseIndentItem2.LargeGlyph"), System.Drawing.Image)
        Me.DecreaseIndentItem2.Name = "DecreaseIndentItem2"
        '
        'IncreaseIndentItem2
        '
        Me.IncreaseIndentItem2.Glyph = CType(resources.GetObject("IncreaseIndentItem2.Glyph"), System.Drawing.Image)
        Me.IncreaseIndentItem2.Id = 62
        Me.IncreaseIndentItem2.LargeGlyph = CType(resources.GetObject("IncreaseIndentItem2.LargeGlyph"), System.Drawing.Image)
        Me.IncreaseIndentItem2.Name = "IncreaseIndentItem2"
        '
        'ToggleShowWhitespaceItem2
        '
        Me.ToggleShowWhitespaceItem2.Glyph = CType(resources.GetObject("ToggleShowWhitespaceItem2.Glyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem2.Id = 63
        Me.ToggleShowWhitespaceItem2.LargeGlyph = CType(resources.GetObject("ToggleShowWhitespaceItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem2.Name = "ToggleShowWhitespaceItem2"
        '
        'ShowParagraphFormItem2
        '
        Me.ShowParagraphFormItem2.Glyph = CType(resources.GetObject("ShowParagraphFormItem2.Glyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem2.Id = 64
        Me.ShowParagraphFormItem2.LargeGlyph = CType(resources.GetObject("ShowParagraphFormItem2.LargeGlyph"), System.Drawing.Image)
        Me.ShowParagraphFormItem2.Name = "ShowParagraphFormItem2"
        '
        'ChangeStyleItem2
        '
        Me.ChangeStyleItem2.Edit = Nothing
        Me.ChangeStyleItem2.Id = 65
        Me.ChangeStyleItem2.Name = "ChangeStyleItem2"
        '
        'ZoomOutItem2
        '
        Me.ZoomOutItem2.Glyph = CType(resources.GetObject("ZoomOutItem2.Glyph"), System.Drawing.Image)
        Me.ZoomOutItem2.Id = 66
        Me.ZoomOutItem2.LargeGlyph = CType(resources.GetObject("ZoomOutItem2.LargeGlyph"), System.Drawing.Image)
        Me.ZoomOutItem2.Name = "ZoomOutItem2"
        '
        'ZoomInItem2
        '
        Me.ZoomInItem2.Glyph = CType(resources.GetObject("ZoomInItem2.Glyph"), System.Drawing.Image)
        Me.ZoomInItem2.Id = 67
        Me.ZoomInItem2.LargeGlyph = CType(resources.GetObject("ZoomInItem2.LargeGlyph"), System.Drawing.Image)
        Me.ZoomInItem2.Name = "ZoomInItem2"
        '
        'FileNewItem1
        '
        Me.FileNewItem1.Glyph = CType(resources.GetObject("FileNewItem1.Glyph"), System.Drawing.Image)
        Me.FileNewItem1.Id = 68
        Me.FileNewItem1.LargeGlyph = CType(resources.GetObject("FileNewItem1.LargeGlyph"), System.Drawing.Image)
        Me.FileNewItem1.Name = "FileNewItem1"
        '
        'FileOpenItem1
        '
        Me.FileOpenItem1.Glyph = CType(resources.GetObject("FileOpenItem1.Glyph"), System.Drawing.Image)
        Me.FileOpenItem1.Id = 69
        Me.FileOpenItem1.LargeGlyph = CType(resources.GetObject("FileOpenItem1.LargeGlyph"), System.Drawing.Image)
        Me.FileOpenItem1.Name = "FileOpenItem1"
        '
        'FileSaveItem2
        '
        Me.FileSaveItem2.Glyph = CType(resources.GetObject("FileSaveItem2.Glyph"), System.Drawing.Image)
        Me.FileSaveItem2.Id = 70
        Me.FileSaveItem2.LargeGlyph = CType(resources.GetObject("FileSaveItem2.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveItem2.Name = "FileSaveItem2"
        '
        'FileSaveAsItem2
        '
        Me.FileSaveAsItem2.Glyph = CType(resources.GetObject("FileSaveAsItem2.Glyph"), System.Drawing.Image)
        Me.FileSaveAsItem2.Id = 71
        Me.FileSaveAsItem2.LargeGlyph = CType(resources.GetObject("FileSaveAsItem2.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveAsItem2.Name = "FileSaveAsItem2"
        '
        'QuickPrintItem2
        '
        Me.QuickPrintItem2.Glyph = CType(resources.GetObject("QuickPrintItem2.Glyph"), System.Drawing.Image)
        Me.QuickPrintItem2.Id = 72
        Me.QuickPrintItem2.LargeGlyph = CType(resources.GetObject("QuickPrintItem2.LargeGlyph"), System.Drawing.Image)
        Me.QuickPrintItem2.Name = "QuickPrintItem2"
        '
        'PrintItem2
        '
        Me.PrintItem2.Glyph = CType(resources.GetObject("PrintItem2.Glyph"), System.Drawing.Image)
        Me.PrintItem2.Id = 73
        Me.PrintItem2.LargeGlyph = CType(resources.GetObject("PrintItem2.LargeGlyph"), System.Drawing.Image)
        Me.PrintItem2.Name = "PrintItem2"
        '
        'PrintPreviewItem2
        '
        Me.PrintPreviewItem2.Glyph = CType(resources.GetObject("PrintPreviewItem2.Glyph"), System.Drawing.Image)
        Me.PrintPreviewItem2.Id = 74
        Me.PrintPreviewItem2.LargeGlyph = CType(resources.GetObject("PrintPreviewItem2.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewItem2.Name = "PrintPreviewItem2"
        '
        'UndoItem1
        '
        Me.UndoItem1.Glyph = CType(resources.GetObject("UndoItem1.Glyph"), System.Drawing.Image)
        Me.UndoItem1.Id = 75
        Me.UndoItem1.LargeGlyph = CType(resources.GetObject("UndoItem1.LargeGlyph"), System.Drawing.Image)
        Me.UndoItem1.Name = "UndoItem1"
        '
        'RedoItem1
        '
        Me.RedoItem1.Glyph = CType(resources.GetObject("RedoItem1.Glyph"), System.Drawing.Image)
        Me.RedoItem1.Id = 76
        Me.RedoItem1.LargeGlyph = CType(resources.GetObject("RedoItem1.LargeGlyph"), System.Drawing.Image)
        Me.RedoItem1.Name = "RedoItem1"
        '
        'ChangeFontNameItem2
        '
        Me.ChangeFontNameItem2.Edit = Nothing
        Me.ChangeFontNameItem2.Id = 77
        Me.ChangeFontNameItem2.Name = "ChangeFontNameItem2"
        '
        'ChangeFontSizeItem2
        '
        Me.ChangeFontSizeItem2.Edit = Nothing
        Me.ChangeFontSizeItem2.Id = 78
        Me.ChangeFontSizeItem2.Name = "ChangeFontSizeItem2"
        '
        'ChangeFontColorItem2
        '
        Me.ChangeFontColorItem2.Glyph = CType(resources.GetObject("ChangeFontColorItem2.Glyph"), System.Drawing.Image)
        Me.ChangeFontColorItem2.Id = 79
        Me.ChangeFontColorItem2.LargeGlyph = CType(resources.GetObject("ChangeFontColorItem2.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontColorItem2.Name = "ChangeFontColorItem2"
        '
        'ChangeFontBackColorItem2
        '
        Me.ChangeFontBackColorItem2.Glyph = CType(resources.GetObject("ChangeFontBackColorItem2.Glyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem2.Id = 80
        Me.ChangeFontBackColorItem2.LargeGlyph = CType(resources.GetObject("ChangeFontBackColorItem2.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem2.Name = "ChangeFontBackColorItem2"
        '
        'ToggleFontBoldItem2
        '
        Me.ToggleFontBoldItem2.Glyph = CType(resources.GetObject("ToggleFontBoldItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem2.Id = 81
        Me.ToggleFontBoldItem2.LargeGlyph = CType(resources.GetObject("ToggleFontBoldItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem2.Name = "ToggleFontBoldItem2"
        '
        'ToggleFontItalicItem2
        '
        Me.ToggleFontItalicItem2.Glyph = CType(resources.GetObject("ToggleFontItalicItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem2.Id = 82
        Me.ToggleFontItalicItem2.LargeGlyph = CType(resources.GetObject("ToggleFontItalicItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem2.Name = "ToggleFontItalicItem2"
        '
        'ToggleFontUnderlineItem2
        '
        Me.ToggleFontUnderlineItem2.Glyph = CType(resources.GetObject("ToggleFontUnderlineItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem2.Id = 83
        Me.ToggleFontUnderlineItem2.LargeGlyph = CType(resources.GetObject("ToggleFontUnderlineItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem2.Name = "ToggleFontUnderlineItem2"
        '
        'ToggleFontDoubleUnderlineItem2
        '
        Me.ToggleFontDoubleUnderlineItem2.Glyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem2.Id = 84
        Me.ToggleFontDoubleUnderlineItem2.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem2.Name = "ToggleFontDoubleUnderlineItem2"
        '
        'ToggleFontStrikeoutItem2
        '
        Me.ToggleFontStrikeoutItem2.Glyph = CType(resources.GetObject("ToggleFontStrikeoutItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem2.Id = 85
        Me.ToggleFontStrikeoutItem2.LargeGlyph = CType(resources.GetObject("ToggleFontStrikeoutItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem2.Name = "ToggleFontStrikeoutItem2"
        '
        'ToggleFontDoubleStrikeoutItem2
        '
        Me.ToggleFontDoubleStrikeoutItem2.Glyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem2.Id = 86
        Me.ToggleFontDoubleStrikeoutItem2.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem2.Name = "ToggleFontDoubleStrikeoutItem2"
        '
        'ToggleFontSuperscriptItem2
        '
        Me.ToggleFontSuperscriptItem2.Glyph = CType(resources.GetObject("ToggleFontSuperscriptItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem2.Id = 87
        Me.ToggleFontSuperscriptItem2.LargeGlyph = CType(resources.GetObject("ToggleFontSuperscriptItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem2.Name = "ToggleFontSuperscriptItem2"
        '
        'ToggleFontSubscriptItem2
        '
        Me.ToggleFontSubscriptItem2.Glyph = CType(resources.GetObject("ToggleFontSubscriptItem2.Glyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem2.Id = 88
        Me.ToggleFontSubscriptItem2.LargeGlyph = CType(resources.GetObject("ToggleFontSubscriptItem2.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem2.Name = "ToggleFontSubscriptItem2"
        '
        'ChangeTextCaseItem1
        '
        Me.ChangeTextCaseItem1.Glyph = CType(resources.GetObject("ChangeTextCaseItem1.Glyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem1.Id = 89
        Me.ChangeTextCaseItem1.LargeGlyph = CType(resources.GetObject("ChangeTextCaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        '
        'FontSizeIncreaseItem2
        '
        Me.FontSizeIncreaseItem2.Glyph = CType(resources.GetObject("FontSizeIncreaseItem2.Glyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem2.Id = 90
        Me.FontSizeIncreaseItem2.LargeGlyph = CType(resources.GetObject("FontSizeIncreaseItem2.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem2.Name = "FontSizeIncreaseItem2"
        '
        'FontSizeDecreaseItem2
        '
        Me.FontSizeDecreaseItem2.Glyph = CType(resources.GetObject("FontSizeDecreaseItem2.Glyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem2.Id = 91
        Me.FontSizeDecreaseItem2.LargeGlyph = CType(resources.GetObject("FontSizeDecreaseItem2.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem2.Name = "FontSizeDecreaseItem2"
        '
        'ClearFormattingItem1
        '
        Me.ClearFormattingItem1.Glyph = CType(resources.GetObject("ClearFormattingItem1.Glyph"), System.Drawing.Image)
        Me.ClearFormattingItem1.Id = 92
        Me.ClearFormattingItem1.LargeGlyph = CType(resources.GetObject("ClearFormattingItem1.LargeGlyph"), System.Drawing.Image)
        Me.ClearFormattingItem1.Name = "ClearFormattingItem1"
        '
        'ShowFontFormItem2
        '
        Me.ShowFontFormItem2.Glyph = CType(resources.GetObject("ShowFontFormItem2.Glyph"), System.Drawing.Image)
        Me.ShowFontFormItem2.Id = 93
        Me.ShowFontFormItem2.LargeGlyph = CType(resources.GetObject("ShowFontFormItem2.LargeGlyph"), System.Drawing.Image)
        Me.ShowFontFormItem2.Name = "ShowFontFormItem2"
        '
        'InsertPictureItem2
        '
        Me.InsertPictureItem2.Glyph = CType(resources.GetObject("InsertPictureItem2.Glyph"), System.Drawing.Image)
        Me.InsertPictureItem2.Id = 94
        Me.InsertPictureItem2.LargeGlyph = CType(resources.GetObject("InsertPictureItem2.LargeGlyph"), System.Drawing.Image)
        Me.InsertPictureItem2.Name = "InsertPictureItem2"
        '
        'FileNewItem2
        '
        Me.FileNewItem2.Glyph = CType(resources.GetObject("FileNewItem2.Glyph"), System.Drawing.Image)
        Me.FileNewItem2.Id = 95
        Me.FileNewItem2.LargeGlyph = CType(resources.GetObject("FileNewItem2.LargeGlyph"), System.Drawing.Image)
        Me.FileNewItem2.Name = "FileNewItem2"
        '
        'FileOpenItem2
        '
        Me.FileOpenItem2.Glyph = CType(resources.GetObject("FileOpenItem2.Glyph"), System.Drawing.Image)
        Me.FileOpenItem2.Id = 96
        Me.FileOpenItem2.LargeGlyph = CType(resources.GetObject("FileOpenItem2.LargeGlyph"), System.Drawing.Image)
        Me.FileOpenItem2.Name = "FileOpenItem2"
        '
        'FileSaveItem3
        '
        Me.FileSaveItem3.Glyph = CType(resources.GetObject("FileSaveItem3.Glyph"), System.Drawing.Image)
        Me.FileSaveItem3.Id = 97
        Me.FileSaveItem3.LargeGlyph = CType(resources.GetObject("FileSaveItem3.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveItem3.Name = "FileSaveItem3"
        '
        'FileSaveAsItem3
        '
        Me.FileSaveAsItem3.Glyph = CType(resources.GetObject("FileSaveAsItem3.Glyph"), System.Drawing.Image)
        Me.FileSaveAsItem3.Id = 98
        Me.FileSaveAsItem3.LargeGlyph = CType(resources.GetObject("FileSaveAsItem3.LargeGlyph"), System.Drawing.Image)
        Me.FileSaveAsItem3.Name = "FileSaveAsItem3"
        '
        'PrintPreviewItem3
        '
        Me.PrintPreviewItem3.Glyph = CType(resources.GetObject("PrintPreviewItem3.Glyph"), System.Drawing.Image)
        Me.PrintPreviewItem3.Id = 101
        Me.PrintPreviewItem3.LargeGlyph = CType(resources.GetObject("PrintPreviewItem3.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewItem3.Name = "PrintPreviewItem3"
        '
        'UndoItem2
        '
        Me.UndoItem2.Glyph = CType(resources.GetObject("UndoItem2.Glyph"), System.Drawing.Image)
        Me.UndoItem2.Id = 102
        Me.UndoItem2.LargeGlyph = CType(resources.GetObject("UndoItem2.LargeGlyph"), System.Drawing.Image)
        Me.UndoItem2.Name = "UndoItem2"
        '
        'RedoItem2
        '
        Me.RedoItem2.Glyph = CType(resources.GetObject("RedoItem2.Glyph"), System.Drawing.Image)
        Me.RedoItem2.Id = 103
        Me.RedoItem2.LargeGlyph = CType(resources.GetObject("RedoItem2.LargeGlyph"), System.Drawing.Image)
        Me.RedoItem2.Name = "RedoItem2"
        '
        'InsertMergeFieldItem1
        '
        Me.InsertMergeFieldItem1.Glyph = CType(resources.GetObject("InsertMergeFieldItem1.Glyph"), System.Drawing.Image)
        Me.InsertMergeFieldItem1.Id = 104
        Me.InsertMergeFieldItem1.LargeGlyph = CType(resources.GetObject("InsertMergeFieldItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertMergeFieldItem1.Name = "InsertMergeFieldItem1"
        '
        'ShowAllFieldCodesItem1
        '
        Me.ShowAllFieldCodesItem1.Glyph = CType(resources.GetObject("ShowAllFieldCodesItem1.Glyph"), System.Drawing.Image)
        Me.ShowAllFieldCodesItem1.Id = 105
        Me.ShowAllFieldCodesItem1.LargeGlyph = CType(resources.GetObject("ShowAllFieldCodesItem1.LargeGlyph"), System.Drawing.Image)
        Me.ShowAllFieldCodesItem1.Name = "ShowAllFieldCodesItem1"
        '
        'ShowAllFieldResultsItem1
        '
        Me.ShowAllFieldResultsItem1.Glyph = CType(resources.GetObject("ShowAllFieldResultsItem1.Glyph"), System.Drawing.Image)
        Me.ShowAllFieldResultsItem1.Id = 106
        Me.ShowAllFieldResultsItem1.LargeGlyph = CType(resources.GetObject("ShowAllFieldResultsItem1.LargeGlyph"), System.Drawing.Image)
        Me.ShowAllFieldResultsItem1.Name = "ShowAllFieldResultsItem1"
        '
        'ToggleViewMergedDataItem1
        '
        Me.ToggleViewMergedDataItem1.Glyph = CType(resources.GetObject("ToggleViewMergedDataItem1.Glyph"), System.Drawing.Image)
        Me.ToggleViewMergedDataItem1.Id = 107
        Me.ToggleViewMergedDataItem1.LargeGlyph = CType(resources.GetObject("ToggleViewMergedDataItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleViewMergedDataItem1.Name = "ToggleViewMergedDataItem1"
        '
        'SwitchToSimpleViewItem1
        '
        Me.SwitchToSimpleViewItem1.Glyph = CType(resources.GetObject("SwitchToSimpleViewItem1.Glyph"), System.Drawing.Image)
        Me.SwitchToSimpleViewItem1.Id = 111
        Me.SwitchToSimpleViewItem1.LargeGlyph = CType(resources.GetObject("SwitchToSimpleViewItem1.LargeGlyph"), System.Drawing.Image)
        Me.SwitchToSimpleViewItem1.Name = "SwitchToSimpleViewItem1"
        '
        'SwitchToDraftViewItem1
        '
        Me.SwitchToDraftViewItem1.Glyph = CType(resources.GetObject("SwitchToDraftViewItem1.Glyph"), System.Drawing.Image)
        Me.SwitchToDraftViewItem1.Id = 112
        Me.SwitchToDraftViewItem1.LargeGlyph = CType(resources.GetObject("SwitchToDraftViewItem1.LargeGlyph"), System.Drawing.Image)
        Me.SwitchToDraftViewItem1.Name = "SwitchToDraftViewItem1"
        '
        'SwitchToPrintLayoutViewItem1
        '
        Me.SwitchToPrintLayoutViewItem1.Glyph = CType(resources.GetObject("SwitchToPrintLayoutViewItem1.Glyph"), System.Drawing.Image)
        Me.SwitchToPrintLayoutViewItem1.Id = 113
        Me.SwitchToPrintLayoutViewItem1.LargeGlyph = CType(resources.GetObject("SwitchToPrintLayoutViewItem1.LargeGlyph"), System.Drawing.Image)
        Me.SwitchToPrintLayoutViewItem1.Name = "SwitchToPrintLayoutViewItem1"
        '
        'ToggleShowHorizontalRulerItem1
        '
        Me.ToggleShowHorizontalRulerItem1.Glyph = CType(resources.GetObject("ToggleShowHorizontalRulerItem1.Glyph"), System.Drawing.Image)
        Me.ToggleShowHorizontalRulerItem1.Id = 114
        Me.ToggleShowHorizontalRulerItem1.LargeGlyph = CType(resources.GetObject("ToggleShowHorizontalRulerItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowHorizontalRulerItem1.Name = "ToggleShowHorizontalRulerItem1"
        '
        'ToggleShowVerticalRulerItem1
        '
        Me.ToggleShowVerticalRulerItem1.Glyph = CType(resources.GetObject("ToggleShowVerticalRulerItem1.Glyph"), System.Drawing.Image)
        Me.ToggleShowVerticalRulerItem1.Id = 115
        Me.ToggleShowVerticalRulerItem1.LargeGlyph = CType(resources.GetObject("ToggleShowVerticalRulerItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowVerticalRulerItem1.Name = "ToggleShowVerticalRulerItem1"
        '
        'ChangeStyleItem3
        '
        Me.ChangeStyleItem3.Edit = Me.RepositoryItemRichEditStyleEdit2
        Me.ChangeStyleItem3.Id = 159
        Me.ChangeStyleItem3.Name = "ChangeStyleItem3"
        '
        'RepositoryItemRichEditStyleEdit2
        '
        Me.RepositoryItemRichEditStyleEdit2.AutoHeight = False
        Me.RepositoryItemRichEditStyleEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditStyleEdit2.Control = Me.objRTFEdit
        Me.RepositoryItemRichEditStyleEdit2.Name = "RepositoryItemRichEditStyleEdit2"
        '
        'FindItem3
        '
        Me.FindItem3.Glyph = CType(resources.GetObject("FindItem3.Glyph"), System.Drawing.Image)
        Me.FindItem3.Id = 160
        Me.FindItem3.LargeGlyph = CType(resources.GetObject("FindItem3.LargeGlyph"), System.Drawing.Image)
        Me.FindItem3.Name = "FindItem3"
        '
        'ReplaceItem3
        '
        Me.ReplaceItem3.Glyph = CType(resources.GetObject("ReplaceItem3.Glyph"), System.Drawing.Image)
        Me.ReplaceItem3.Id = 161
        Me.ReplaceItem3.LargeGlyph = CType(resources.GetObject("ReplaceItem3.LargeGlyph"), System.Drawing.Image)
        Me.ReplaceItem3.Name = "ReplaceItem3"
        '
        'oPrintingSystem
        '
        Me.oPrintingSystem.Links.AddRange(New Object() {Me.objPrintableComponentLink})
        '
        'objPrintableComponentLink
        '
        Me.objPrintableComponentLink.Component = Me.objRTFEdit
        Me.objPrintableComponentLink.EnablePageDialog = False
        Me.objPrintableComponentLink.ImageCollection.ImageStream = CType(resources.GetObject("objPrintableComponentLink.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.objPrintableComponentLink.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.objPrintableComponentLink.PrintingSystem = Me.oPrintingSystem
        Me.objPrintableComponentLink.PrintingSystemBase = Me.oPrintingSystem
        '
        'PreviewBar1
        '
        Me.PreviewBar1.BarName = "Toolbar"
        Me.PreviewBar1.DockCol = 0
        Me.PreviewBar1.DockRow = 1
        Me.PreviewBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.PreviewBar1.Text = "Toolbar"
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Erste Seite"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Glyph = CType(resources.GetObject("PrintPreviewBarItem17.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem17.Hint = "Erste Seite"
        Me.PrintPreviewBarItem17.Id = 22
        Me.PrintPreviewBarItem17.ImageIndex = 7
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        '
        'RichEditBarController1
        '
        Me.RichEditBarController1.BarItems.Add(Me.FileNewItem2)
        Me.RichEditBarController1.BarItems.Add(Me.FileOpenItem2)
        Me.RichEditBarController1.BarItems.Add(Me.FileSaveItem3)
        Me.RichEditBarController1.BarItems.Add(Me.FileSaveAsItem3)
        Me.RichEditBarController1.BarItems.Add(Me.QuickPrintItem3)
        Me.RichEditBarController1.BarItems.Add(Me.PrintItem3)
        Me.RichEditBarController1.BarItems.Add(Me.PrintPreviewItem3)
        Me.RichEditBarController1.BarItems.Add(Me.UndoItem2)
        Me.RichEditBarController1.BarItems.Add(Me.RedoItem2)
        Me.RichEditBarController1.BarItems.Add(Me.InsertMergeFieldItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowAllFieldCodesItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowAllFieldResultsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleViewMergedDataItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToSimpleViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToDraftViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToPrintLayoutViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowHorizontalRulerItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowVerticalRulerItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ZoomOutItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ZoomInItem3)
        Me.RichEditBarController1.BarItems.Add(Me.CutItem3)
        Me.RichEditBarController1.BarItems.Add(Me.CopyItem3)
        Me.RichEditBarController1.BarItems.Add(Me.PasteItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontNameItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontSizeItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontColorItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontBackColorItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontBoldItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontItalicItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontUnderlineItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontDoubleUnderlineItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontStrikeoutItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontDoubleStrikeoutItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSuperscriptItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSubscriptItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTextCaseItem2)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextUpperCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextLowerCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTextCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeIncreaseItem3)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeDecreaseItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ClearFormattingItem2)
        Me.RichEditBarController1.BarItems.Add(Me.ShowFontFormItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentLeftItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentCenterItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentRightItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentJustifyItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeParagraphLineSpacingItem2)
        Me.RichEditBarController1.BarItems.Add(Me.SetSingleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSesquialteralParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetDoubleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowLineSpacingFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleBulletedListItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleNumberingListItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleMultiLevelListItem3)
        Me.RichEditBarController1.BarItems.Add(Me.DecreaseIndentItem3)
        Me.RichEditBarController1.BarItems.Add(Me.IncreaseIndentItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowWhitespaceItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ShowParagraphFormItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeStyleItem3)
        Me.RichEditBarController1.BarItems.Add(Me.FindItem3)
        Me.RichEditBarController1.BarItems.Add(Me.ReplaceItem3)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageBreakItem3)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPictureItem3)
        Me.RichEditBarController1.BarItems.Add(Me.InsertBookmarkItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertHyperlinkItem1)
        Me.RichEditBarController1.BarItems.Add(Me.EditPageHeaderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.EditPageFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageNumberItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageCountItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertSymbolItem1)
        Me.RichEditBarController1.RichEditControl = Me.objRTFEdit
        '
        'PagesBar1
        '
        Me.PagesBar1.DockCol = 0
        Me.PagesBar1.DockRow = 3
        Me.PagesBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.PagesBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPageBreakItem3)})
        '
        'InsertPageBreakItem3
        '
        Me.InsertPageBreakItem3.Glyph = CType(resources.GetObject("InsertPageBreakItem3.Glyph"), System.Drawing.Image)
        Me.InsertPageBreakItem3.Id = 162
        Me.InsertPageBreakItem3.LargeGlyph = CType(resources.GetObject("InsertPageBreakItem3.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageBreakItem3.Name = "InsertPageBreakItem3"
        '
        'TablesBar1
        '
        Me.TablesBar1.DockCol = 1
        Me.TablesBar1.DockRow = 3
        Me.TablesBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.TablesBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTableItem1)})
        Me.TablesBar1.Offset = 82
        '
        'InsertTableItem1
        '
        Me.InsertTableItem1.Glyph = CType(resources.GetObject("InsertTableItem1.Glyph"), System.Drawing.Image)
        Me.InsertTableItem1.Id = 163
        Me.InsertTableItem1.LargeGlyph = CType(resources.GetObject("InsertTableItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertTableItem1.Name = "InsertTableItem1"
        '
        'IllustrationsBar1
        '
        Me.IllustrationsBar1.DockCol = 3
        Me.IllustrationsBar1.DockRow = 3
        Me.IllustrationsBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.IllustrationsBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPictureItem3)})
        Me.IllustrationsBar1.Offset = 322
        '
        'InsertPictureItem3
        '
        Me.InsertPictureItem3.Glyph = CType(resources.GetObject("InsertPictureItem3.Glyph"), System.Drawing.Image)
        Me.InsertPictureItem3.Id = 164
        Me.InsertPictureItem3.LargeGlyph = CType(resources.GetObject("InsertPictureItem3.LargeGlyph"), System.Drawing.Image)
        Me.InsertPictureItem3.Name = "InsertPictureItem3"
        '
        'InsertBookmarkItem1
        '
        Me.InsertBookmarkItem1.Glyph = CType(resources.GetObject("InsertBookmarkItem1.Glyph"), System.Drawing.Image)
        Me.InsertBookmarkItem1.Id = 169
        Me.InsertBookmarkItem1.LargeGlyph = CType(resources.GetObject("InsertBookmarkItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertBookmarkItem1.Name = "InsertBookmarkItem1"
        '
        'InsertHyperlinkItem1
        '
        Me.InsertHyperlinkItem1.Glyph = CType(resources.GetObject("InsertHyperlinkItem1.Glyph"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.Id = 170
        Me.InsertHyperlinkItem1.LargeGlyph = CType(resources.GetObject("InsertHyperlinkItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.Name = "InsertHyperlinkItem1"
        '
        'HeaderFooterBar1
        '
        Me.HeaderFooterBar1.DockCol = 2
        Me.HeaderFooterBar1.DockRow = 3
        Me.HeaderFooterBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.HeaderFooterBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.EditPageHeaderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.EditPageFooterItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPageNumberItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPageCountItem1)})
        Me.HeaderFooterBar1.Offset = 88
        '
        'EditPageHeaderItem1
        '
        Me.EditPageHeaderItem1.Glyph = CType(resources.GetObject("EditPageHeaderItem1.Glyph"), System.Drawing.Image)
        Me.EditPageHeaderItem1.Id = 165
        Me.EditPageHeaderItem1.LargeGlyph = CType(resources.GetObject("EditPageHeaderItem1.LargeGlyph"), System.Drawing.Image)
        Me.EditPageHeaderItem1.Name = "EditPageHeaderItem1"
        '
        'EditPageFooterItem1
        '
        Me.EditPageFooterItem1.Glyph = CType(resources.GetObject("EditPageFooterItem1.Glyph"), System.Drawing.Image)
        Me.EditPageFooterItem1.Id = 166
        Me.EditPageFooterItem1.LargeGlyph = CType(resources.GetObject("EditPageFooterItem1.LargeGlyph"), System.Drawing.Image)
        Me.EditPageFooterItem1.Name = "EditPageFooterItem1"
        '
        'InsertPageNumberItem1
        '
        Me.InsertPageNumberItem1.Glyph = CType(resources.GetObject("InsertPageNumberItem1.Glyph"), System.Drawing.Image)
        Me.InsertPageNumberItem1.Id = 167
        Me.InsertPageNumberItem1.LargeGlyph = CType(resources.GetObject("InsertPageNumberItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageNumberItem1.Name = "InsertPageNumberItem1"
        '
        'InsertPageCountItem1
        '
        Me.InsertPageCountItem1.Glyph = CType(resources.GetObject("InsertPageCountItem1.Glyph"), System.Drawing.Image)
        Me.InsertPageCountItem1.Id = 168
        Me.InsertPageCountItem1.LargeGlyph = CType(resources.GetObject("InsertPageCountItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageCountItem1.Name = "InsertPageCountItem1"
        '
        'InsertSymbolItem1
        '
        Me.InsertSymbolItem1.Glyph = CType(resources.GetObject("InsertSymbolItem1.Glyph"), System.Drawing.Image)
        Me.InsertSymbolItem1.Id = 171
        Me.InsertSymbolItem1.LargeGlyph = CType(resources.GetObject("InsertSymbolItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertSymbolItem1.Name = "InsertSymbolItem1"
        '
        'frmRichTextEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 680)
        Me.Controls.Add(Me.objRTFEdit)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRichTextEditor"
        Me.Text = "frmRichTextEditor"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditStyleEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oPrintingSystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RichEditBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
