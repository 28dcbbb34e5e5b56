' Declares the components of a DevExpress rich-text editor form: a bar manager with its docked
' bars, one RichEditControl, a RichEditBarController, a spell checker and its dictionary storage.
' Most bar items are command item types from XtraRichEdit.UI, which run editing, formatting,
' table, protection and header/footer commands on a rich edit control once a RichEditBarController
' links them to it. DocMain and CoreRichBarController are that pair here. Plain BarButtonItem and
' BarSubItem fields carry no built-in command, so they only act through their own event handlers
' or the items placed under them. Every field is Friend WithEvents, so code in the same assembly
' can reach it and handlers can attach with Handles clauses.
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Commands

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The BarManager owns every bar and bar item below. The four BarDockControl fields are the
    ''' form edges where its bars dock, so a bar shows only along an edge that has one.
    ''' </summary>
    Friend WithEvents CoreBarManager As DevExpress.XtraBars.BarManager
    ''' <summary>
    ''' MainMenuBar and StatusBar are ordinary bars with no predefined items, so their contents
    ''' depend entirely on the links added to them.
    ''' </summary>
    Friend WithEvents MainMenuBar As DevExpress.XtraBars.Bar
    Friend WithEvents StatusBar As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' CommonBar is the rich-edit bar type that holds the file, print and undo/redo command items
    ''' declared next.
    ''' </summary>
    Friend WithEvents CommonBar As DevExpress.XtraRichEdit.UI.CommonBar
    ''' <summary>
    ''' Open, save and save-as run document commands against the rich edit control their bar
    ''' controller is linked to, not against any field of this form.
    ''' </summary>
    Friend WithEvents BtnOpen As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents BtnSave As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents BtnSaveAs As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents BtnQuickPrint As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents BtnPrint As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents BtnPrintPreview As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    ''' <summary>
    ''' Undo and redo follow the rich edit control's own command history, so they enable and disable
    ''' themselves as the document changes.
    ''' </summary>
    Friend WithEvents BtnUndo As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents BtnRedo As DevExpress.XtraRichEdit.UI.RedoItem
    ''' <summary>
    ''' DocMain holds the document that every XtraRichEdit.UI item here edits, through
    ''' CoreRichBarController.
    ''' </summary>
    Friend WithEvents DocMain As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents CoreRichBarController As DevExpress.XtraRichEdit.UI.RichEditBarController
    ''' <summary>
    ''' A BarSubItem is a dropdown whose entries are item links, so one item can sit in several
    ''' menus and bars without a second field.
    ''' </summary>
    Friend WithEvents MnuFile As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' BtnNew is a plain BarButtonItem, not a rich-edit command item, so clicking it does nothing
    ''' unless an ItemClick handler is attached.
    ''' </summary>
    Friend WithEvents BtnNew As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarEditItem shows an in-place editor described by a repository item; here
    ''' RepositoryItemZoomTrackBar supplies the zoom slider.
    ''' </summary>
    Friend WithEvents zoomTrackBar As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents BtnShowHorizRuler As DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem
    Friend WithEvents BtnShowVertRuler As DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem
    Friend WithEvents BtnZoomOut As DevExpress.XtraRichEdit.UI.ZoomOutItem
    Friend WithEvents BtnZoomIn As DevExpress.XtraRichEdit.UI.ZoomInItem
    Friend WithEvents MnuView As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' BtnZoom, like BtnNew, has no built-in command and depends on its own handler.
    ''' </summary>
    Friend WithEvents BtnZoom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MnuEdit As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BtnCut As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents BtnCopy As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents BtnPaste As DevExpress.XtraRichEdit.UI.PasteItem
    ''' <summary>
    ''' The font name and size items are editor items whose combo boxes come from
    ''' RepositoryItemFontEdit1 and RepositoryItemRichEditFontSizeEdit1 respectively.
    ''' </summary>
    Friend WithEvents FontBar1 As DevExpress.XtraRichEdit.UI.FontBar
    Friend WithEvents ChangeFontNameItem1 As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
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
    ''' <summary>
    ''' ChangeTextCaseItem1 is a dropdown for the upper, lower and toggle case items that follow it.
    ''' </summary>
    Friend WithEvents ChangeTextCaseItem1 As DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
    Friend WithEvents MakeTextUpperCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
    Friend WithEvents MakeTextLowerCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
    Friend WithEvents ToggleTextCaseItem1 As DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
    Friend WithEvents FontSizeIncreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents ClearFormattingItem1 As DevExpress.XtraRichEdit.UI.ClearFormattingItem
    Friend WithEvents BtnShFntForm As DevExpress.XtraRichEdit.UI.ShowFontFormItem
    ''' <summary>
    ''' ParagraphBar holds the alignment and line-spacing items; the four alignment toggles each
    ''' reflect the alignment of the current paragraph.
    ''' </summary>
    Friend WithEvents ParagraphBar As DevExpress.XtraRichEdit.UI.ParagraphBar
    Friend WithEvents ToggleParagraphAlignmentLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents ToggleParagraphAlignmentCenterItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents ToggleParagraphAlignmentRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents ToggleParagraphAlignmentJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    Friend WithEvents ChangeParagraphLineSpacingItem1 As DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
    Friend WithEvents SetSingleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
    Friend WithEvents SetSesquialteralParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    ''' <summary>
    ''' The border toggles apply to the selected table cells, with the line style and weight taken
    ''' from the two combo items below.
    ''' </summary>
    Friend WithEvents ToggleTableCellsInsideBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
    Friend WithEvents ToggleTableCellsInsideHorizontalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
    Friend WithEvents ToggleTableCellsInsideVerticalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
    Friend WithEvents BtnShowTbGridLines As DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
    ''' <summary>
    ''' Both border combos are BarEditItems whose editors come from RepositoryItemBorderLineStyle1
    ''' and RepositoryItemBorderLineWeight1.
    ''' </summary>
    Friend WithEvents ComboTBLineStyle As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem
    Friend WithEvents RepositoryItemBorderLineStyle1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
    Friend WithEvents ComboTBLineWeight As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem
    Friend WithEvents RepositoryItemBorderLineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
    Friend WithEvents BtnTBColor As DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem
    ''' <summary>
    ''' MnuSelectTbElements and MnuDeleteTbElements are rich-edit dropdown items grouping the cell,
    ''' column, row and table selection and deletion commands that follow each of them.
    ''' </summary>
    Friend WithEvents MnuSelectTbElements As DevExpress.XtraRichEdit.UI.SelectTableElementsItem
    Friend WithEvents BtnSelectTableCell As DevExpress.XtraRichEdit.UI.SelectTableCellItem
    Friend WithEvents BtnSelectTableColumn As DevExpress.XtraRichEdit.UI.SelectTableColumnItem
    Friend WithEvents BtnSelectTableRow As DevExpress.XtraRichEdit.UI.SelectTableRowItem
    Friend WithEvents BtnSelectTable As DevExpress.XtraRichEdit.UI.SelectTableItem
    Friend WithEvents MnuDeleteTbElements As DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
    Friend WithEvents BtnShowDelTbCellsForm As DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
    Friend WithEvents BtnDelTableColumns As DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
    Friend WithEvents BtnDelTableRows As DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
    Friend WithEvents BtnDeleteTable As DevExpress.XtraRichEdit.UI.DeleteTableItem
    ''' <summary>
    ''' The insert row and column items act relative to the table cell under the selection, above or
    ''' below and to the left or right.
    ''' </summary>
    Friend WithEvents BtnInsTbRowAbove As DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
    Friend WithEvents BtnInsTbRowBelow As DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
    Friend WithEvents BtnInsTbColumnToLeft As DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
    Friend WithEvents BtnInsTbColumnToRight As DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
    Friend WithEvents BtnShowInsTbCellsForm As DevExpress.XtraRichEdit.UI.ShowInsertTableCellsFormItem
    Friend WithEvents BtnMergeTbCells As DevExpress.XtraRichEdit.UI.MergeTableCellsItem
    Friend WithEvents BtnShowSplitTbCells As DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
    Friend WithEvents BtnSplitTb As DevExpress.XtraRichEdit.UI.SplitTableItem
    ''' <summary>
    ''' These nine toggles cover every pairing of top, middle or bottom with left, center or right
    ''' for the selected cells' content.
    ''' </summary>
    Friend WithEvents iTCTopLeftAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
    Friend WithEvents iTCTopCentreAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
    Friend WithEvents iTCTopRightAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
    Friend WithEvents BtnTbCellsMLeftAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
    Friend WithEvents BtnTbCellsMCenterAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
    Friend WithEvents BtnTbCellsMRightAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
    Friend WithEvents BtnTbCellsBLeftAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
    Friend WithEvents BtnTbCellsBCenterAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
    Friend WithEvents BtnTbCellsBRightAli As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
    ''' <summary>
    ''' MnuTbAlignment and MnuTbInsert are plain dropdowns, so the table alignment and insert items
    ''' reach the menus only as links under them.
    ''' </summary>
    Friend WithEvents MnuTbAlignment As DevExpress.XtraBars.BarSubItem
    Friend WithEvents MnuTbInsert As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' BtnPageSetup has no built-in rich-edit command and works only through a handler.
    ''' </summary>
    Friend WithEvents BtnPageSetup As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' DocumentProtectionBar1 holds protect, unprotect and range permission items, which change
    ''' what DocMain lets the user edit.
    ''' </summary>
    Friend WithEvents DocumentProtectionBar1 As DevExpress.XtraRichEdit.UI.DocumentProtectionBar
    Friend WithEvents ProtectDocumentItem1 As DevExpress.XtraRichEdit.UI.ProtectDocumentItem
    Friend WithEvents ChangeRangeEditingPermissionsItem1 As DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem
    Friend WithEvents UnprotectDocumentItem1 As DevExpress.XtraRichEdit.UI.UnprotectDocumentItem
    ''' <summary>
    ''' iSpellCheck is a plain button, while iSpellAUT is a BarCheckItem whose Checked state flips
    ''' on each click.
    ''' </summary>
    Friend WithEvents iSpellCheck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iSpellAUT As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' CoreDicStorage is a SharedDictionaryStorage, whose dictionaries are shared by SpellChecker
    ''' instances such as CoreSpellChk instead of being held by each checker.
    ''' </summary>
    Friend WithEvents CoreSpellChk As DevExpress.XtraSpellChecker.SpellChecker
    Friend WithEvents CoreDicStorage As DevExpress.XtraSpellChecker.SharedDictionaryStorage
    Friend WithEvents mnuTools As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' HFBar holds the header/footer navigation and option items, which apply while DocMain is
    ''' editing a page header or footer.
    ''' </summary>
    Friend WithEvents HFBar As DevExpress.XtraBars.Bar
    Friend WithEvents iGoPHeader As DevExpress.XtraRichEdit.UI.GoToPageHeaderItem
    Friend WithEvents iGoPFooter As DevExpress.XtraRichEdit.UI.GoToPageFooterItem
    Friend WithEvents iGoNHF As DevExpress.XtraRichEdit.UI.GoToNextHeaderFooterItem
    Friend WithEvents iGoPHF As DevExpress.XtraRichEdit.UI.GoToPreviousHeaderFooterItem
    Friend WithEvents iLnTPrev As DevExpress.XtraRichEdit.UI.ToggleLinkToPreviousItem
    Friend WithEvents ToggleDifferentFirstPageItem1 As DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem
    Friend WithEvents ToggleDifferentOddAndEvenPagesItem1 As DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem
    Friend WithEvents ClosePageHeaderFooterItem1 As DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem
    ''' <summary>
    ''' mnuInsert, mnuInsHF, mSpellLng and mSkins are plain dropdowns, so their entries come from
    ''' links added to them.
    ''' </summary>
    Friend WithEvents mnuInsert As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuInsHF As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mSpellLng As DevExpress.XtraBars.BarSubItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' mSkins sits alongside the DevExpress.Skins and DevExpress.LookAndFeel imports, which supply
    ''' the skin and look-and-feel types for the form.
    ''' </summary>
    Friend WithEvents mSkins As DevExpress.XtraBars.BarSubItem

    ''' <summary>
    ''' lblZoom is typed as Object, so code that uses it must cast it or rely on late binding. Being
    ''' a private property rather than a WithEvents field, it cannot take handlers through a Handles
    ''' clause.
    ''' </summary>
    Private Property lblZoom As Object

End Class
