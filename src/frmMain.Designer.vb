Partial Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BorderInfo1 As DevExpress.XtraRichEdit.Model.BorderInfo = New DevExpress.XtraRichEdit.Model.BorderInfo()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim OptionsSpelling1 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.CoreBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenuBar = New DevExpress.XtraBars.Bar()
        Me.MnuFile = New DevExpress.XtraBars.BarSubItem()
        Me.BtnNew = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnOpen = New DevExpress.XtraRichEdit.UI.FileOpenItem()
        Me.BtnSave = New DevExpress.XtraRichEdit.UI.FileSaveItem()
        Me.BtnSaveAs = New DevExpress.XtraRichEdit.UI.FileSaveAsItem()
        Me.mnuPMargins = New DevExpress.XtraRichEdit.UI.ChangeSectionPageMarginsItem()
        Me.SetNormalPageMargins = New DevExpress.XtraRichEdit.UI.SetNormalSectionPageMarginsItem()
        Me.SetNarrowPageMargins = New DevExpress.XtraRichEdit.UI.SetNarrowSectionPageMarginsItem()
        Me.SetModeratePageMargins = New DevExpress.XtraRichEdit.UI.SetModerateSectionPageMarginsItem()
        Me.SetWidePageMargins = New DevExpress.XtraRichEdit.UI.SetWideSectionPageMarginsItem()
        Me.mnuPOrientation = New DevExpress.XtraRichEdit.UI.ChangeSectionPageOrientationItem()
        Me.SetPortraitPageOrientation = New DevExpress.XtraRichEdit.UI.SetPortraitPageOrientationItem()
        Me.SetLandscapePageOrientation = New DevExpress.XtraRichEdit.UI.SetLandscapePageOrientationItem()
        Me.mnuColumns = New DevExpress.XtraRichEdit.UI.ChangeSectionColumnsItem()
        Me.SetOneColumn = New DevExpress.XtraRichEdit.UI.SetSectionOneColumnItem()
        Me.SetTwoColumns = New DevExpress.XtraRichEdit.UI.SetSectionTwoColumnsItem()
        Me.SetThreeColumns = New DevExpress.XtraRichEdit.UI.SetSectionThreeColumnsItem()
        Me.BtnPrintPreview = New DevExpress.XtraRichEdit.UI.PrintPreviewItem()
        Me.BtnPrint = New DevExpress.XtraRichEdit.UI.PrintItem()
        Me.BtnQuickPrint = New DevExpress.XtraRichEdit.UI.QuickPrintItem()
        Me.MnuEdit = New DevExpress.XtraBars.BarSubItem()
        Me.BtnUndo = New DevExpress.XtraRichEdit.UI.UndoItem()
        Me.BtnRedo = New DevExpress.XtraRichEdit.UI.RedoItem()
        Me.BtnCut = New DevExpress.XtraRichEdit.UI.CutItem()
        Me.BtnCopy = New DevExpress.XtraRichEdit.UI.CopyItem()
        Me.BtnPaste = New DevExpress.XtraRichEdit.UI.PasteItem()
        Me.BtnSelectAll = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnFind = New DevExpress.XtraRichEdit.UI.FindItem()
        Me.BtnReplace = New DevExpress.XtraRichEdit.UI.ReplaceItem()
        Me.mnuInsert = New DevExpress.XtraBars.BarSubItem()
        Me.BtnInsertTable = New DevExpress.XtraRichEdit.UI.InsertTableItem()
        Me.iInsertSymbol = New DevExpress.XtraRichEdit.UI.InsertSymbolItem()
        Me.mnuInsHF = New DevExpress.XtraBars.BarSubItem()
        Me.iEditPageHeader = New DevExpress.XtraRichEdit.UI.EditPageHeaderItem()
        Me.iEditPageFooter = New DevExpress.XtraRichEdit.UI.EditPageFooterItem()
        Me.iInsPNo = New DevExpress.XtraRichEdit.UI.InsertPageNumberItem()
        Me.iInsPCount = New DevExpress.XtraRichEdit.UI.InsertPageCountItem()
        Me.iGoPHeader = New DevExpress.XtraRichEdit.UI.GoToPageHeaderItem()
        Me.iGoPFooter = New DevExpress.XtraRichEdit.UI.GoToPageFooterItem()
        Me.iGoNHF = New DevExpress.XtraRichEdit.UI.GoToNextHeaderFooterItem()
        Me.iGoPHF = New DevExpress.XtraRichEdit.UI.GoToPreviousHeaderFooterItem()
        Me.iLnTPrev = New DevExpress.XtraRichEdit.UI.ToggleLinkToPreviousItem()
        Me.ToggleDifferentFirstPageItem1 = New DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem()
        Me.ToggleDifferentOddAndEvenPagesItem1 = New DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem()
        Me.ClosePageHeaderFooterItem1 = New DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem()
        Me.MnuView = New DevExpress.XtraBars.BarSubItem()
        Me.BtnPrintLayoutView = New DevExpress.XtraRichEdit.UI.SwitchToPrintLayoutViewItem()
        Me.BtnDraftView = New DevExpress.XtraRichEdit.UI.SwitchToDraftViewItem()
        Me.BtnSimpleView = New DevExpress.XtraRichEdit.UI.SwitchToSimpleViewItem()
        Me.BtnShowHorizRuler = New DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem()
        Me.BtnShowVertRuler = New DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem()
        Me.BtnZoomOut = New DevExpress.XtraRichEdit.UI.ZoomOutItem()
        Me.BtnZoomIn = New DevExpress.XtraRichEdit.UI.ZoomInItem()
        Me.MnuTable = New DevExpress.XtraBars.BarSubItem()
        Me.BtnTCellsShading = New DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem()
        Me.MnuTBorders = New DevExpress.XtraRichEdit.UI.ChangeTableBordersItem()
        Me.ToggleTableCellsBottomBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem()
        Me.ToggleTableCellsTopBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem()
        Me.ToggleTableCellsLeftBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem()
        Me.ToggleTableCellsRightBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem()
        Me.ResetTableCellsAllBordersItem1 = New DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem()
        Me.ToggleTableCellsAllBordersItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem()
        Me.ToggleTableCellsOutsideBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem()
        Me.ToggleTableCellsInsideBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem()
        Me.ToggleTableCellsInsideHorizontalBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem()
        Me.ToggleTableCellsInsideVerticalBorderItem1 = New DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem()
        Me.BtnShowTbGridLines = New DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem()
        Me.ComboTBLineStyle = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem()
        Me.RepositoryItemBorderLineStyle1 = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle()
        Me.DocMain = New DevExpress.XtraRichEdit.RichEditControl()
        Me.CoreSpellChk = New DevExpress.XtraSpellChecker.SpellChecker()
        Me.ComboTBLineWeight = New DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem()
        Me.RepositoryItemBorderLineWeight1 = New DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight()
        Me.BtnTBColor = New DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem()
        Me.MnuSelectTbElements = New DevExpress.XtraRichEdit.UI.SelectTableElementsItem()
        Me.BtnSelectTableCell = New DevExpress.XtraRichEdit.UI.SelectTableCellItem()
        Me.BtnSelectTableColumn = New DevExpress.XtraRichEdit.UI.SelectTableColumnItem()
        Me.BtnSelectTableRow = New DevExpress.XtraRichEdit.UI.SelectTableRowItem()
        Me.BtnSelectTable = New DevExpress.XtraRichEdit.UI.SelectTableItem()
        Me.MnuDeleteTbElements = New DevExpress.XtraRichEdit.UI.DeleteTableElementsItem()
        Me.BtnShowDelTbCellsForm = New DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem()
        Me.BtnDelTableColumns = New DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem()
        Me.BtnDelTableRows = New DevExpress.XtraRichEdit.UI.DeleteTableRowsItem()
        Me.BtnDeleteTable = New DevExpress.XtraRichEdit.UI.DeleteTableItem()
        Me.BtnInsTbRowAbove = New DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem()
        Me.BtnInsTbRowBelow = New DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem()
        Me.BtnInsTbColumnToLeft = New DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem()
        Me.BtnInsTbColumnToRight = New DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem()
        Me.BtnShowInsTbCellsForm = New DevExpress.XtraRichEdit.UI.ShowInsertTableCellsFormItem()
        Me.BtnMergeTbCells = New DevExpress.XtraRichEdit.UI.MergeTableCellsItem()
        Me.BtnShowSplitTbCells = New DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm()
        Me.BtnSplitTb = New DevExpress.XtraRichEdit.UI.SplitTableItem()
        Me.MnuTbAlignment = New DevExpress.XtraBars.BarSubItem()
        Me.iTCTopLeftAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem()
        Me.iTCTopCentreAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem()
        Me.iTCTopRightAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem()
        Me.BtnTbCellsMLeftAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem()
        Me.BtnTbCellsMCenterAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem()
        Me.BtnTbCellsMRightAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem()
        Me.BtnTbCellsBLeftAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem()
        Me.BtnTbCellsBCenterAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem()
        Me.BtnTbCellsBRightAli = New DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem()
        Me.mnuTools = New DevExpress.XtraBars.BarSubItem()
        Me.iSpellCheck = New DevExpress.XtraBars.BarButtonItem()
        Me.iSpellAUT = New DevExpress.XtraBars.BarCheckItem()
        Me.mSpellLng = New DevExpress.XtraBars.BarSubItem()
        Me.StatusBar = New DevExpress.XtraBars.Bar()
        Me.BtnZoom = New DevExpress.XtraBars.BarButtonItem()
        Me.zoomTrackBar = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemZoomTrackBar = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.BtnNextPage = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnPrevPage = New DevExpress.XtraBars.BarButtonItem()
        Me.CommonBar = New DevExpress.XtraRichEdit.UI.CommonBar()
        Me.BtnShFntForm = New DevExpress.XtraRichEdit.UI.ShowFontFormItem()
        Me.BtnShParaForm = New DevExpress.XtraRichEdit.UI.ShowParagraphFormItem()
        Me.InsertPictureItem1 = New DevExpress.XtraRichEdit.UI.InsertPictureItem()
        Me.InsertHyperlinkItem1 = New DevExpress.XtraRichEdit.UI.InsertHyperlinkItem()
        Me.InsertBookmarkItem1 = New DevExpress.XtraRichEdit.UI.InsertBookmarkItem()
        Me.InsertPageBreakItem1 = New DevExpress.XtraRichEdit.UI.InsertPageBreakItem()
        Me.ToggleShowWhitespaceItem1 = New DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem()
        Me.FontBar1 = New DevExpress.XtraRichEdit.UI.FontBar()
        Me.ComboStyle = New DevExpress.XtraRichEdit.UI.ChangeStyleItem()
        Me.RepositoryItemRichEditStyleEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit()
        Me.ChangeFontNameItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontNameItem()
        Me.RepositoryItemFontEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.ChangeFontSizeItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontSizeItem()
        Me.RepositoryItemRichEditFontSizeEdit1 = New DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit()
        Me.FontSizeIncreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem()
        Me.FontSizeDecreaseItem1 = New DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem()
        Me.ChangeFontColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontColorItem()
        Me.ChangeFontBackColorItem1 = New DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem()
        Me.ClearFormattingItem1 = New DevExpress.XtraRichEdit.UI.ClearFormattingItem()
        Me.ToggleFontBoldItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontBoldItem()
        Me.ToggleFontItalicItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontItalicItem()
        Me.ToggleFontUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem()
        Me.ToggleFontDoubleUnderlineItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem()
        Me.ToggleFontStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem()
        Me.ToggleFontDoubleStrikeoutItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem()
        Me.ToggleFontSuperscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem()
        Me.ToggleFontSubscriptItem1 = New DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem()
        Me.ChangeTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ChangeTextCaseItem()
        Me.MakeTextUpperCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem()
        Me.MakeTextLowerCaseItem1 = New DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem()
        Me.ToggleTextCaseItem1 = New DevExpress.XtraRichEdit.UI.ToggleTextCaseItem()
        Me.ParagraphBar = New DevExpress.XtraRichEdit.UI.ParagraphBar()
        Me.ToggleParagraphAlignmentLeftItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem()
        Me.ToggleParagraphAlignmentCenterItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem()
        Me.ToggleParagraphAlignmentRightItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem()
        Me.ToggleParagraphAlignmentJustifyItem1 = New DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem()
        Me.DecreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.DecreaseIndentItem()
        Me.IncreaseIndentItem1 = New DevExpress.XtraRichEdit.UI.IncreaseIndentItem()
        Me.ChangeParagraphLineSpacingItem1 = New DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem()
        Me.SetSingleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem()
        Me.SetSesquialteralParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem()
        Me.SetDoubleParagraphSpacingItem1 = New DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem()
        Me.ShowLineSpacingFormItem1 = New DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem()
        Me.AddSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem()
        Me.RemoveSpacingBeforeParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem()
        Me.AddSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem()
        Me.RemoveSpacingAfterParagraphItem1 = New DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem()
        Me.ToggleBulletedListItem1 = New DevExpress.XtraRichEdit.UI.ToggleBulletedListItem()
        Me.ToggleNumberingListItem1 = New DevExpress.XtraRichEdit.UI.ToggleNumberingListItem()
        Me.ToggleMultiLevelListItem1 = New DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem()
        Me.ViewBar = New DevExpress.XtraBars.Bar()
        Me.CalculatorBar = New DevExpress.XtraBars.Bar()
        Me.BarCalculator = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.TableBar = New DevExpress.XtraBars.Bar()
        Me.DocumentProtectionBar1 = New DevExpress.XtraRichEdit.UI.DocumentProtectionBar()
        Me.ProtectDocumentItem1 = New DevExpress.XtraRichEdit.UI.ProtectDocumentItem()
        Me.ChangeRangeEditingPermissionsItem1 = New DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem()
        Me.UnprotectDocumentItem1 = New DevExpress.XtraRichEdit.UI.UnprotectDocumentItem()
        Me.HFBar = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.MnuTbInsert = New DevExpress.XtraBars.BarSubItem()
        Me.BtnPageSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.CoreRichBarController = New DevExpress.XtraRichEdit.UI.RichEditBarController()
        Me.CoreDicStorage = New DevExpress.XtraSpellChecker.SharedDictionaryStorage(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.mSkins = New DevExpress.XtraBars.BarSubItem()
        CType(Me.CoreBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoreRichBarController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CoreBarManager
        '
        Me.CoreBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenuBar, Me.StatusBar, Me.CommonBar, Me.FontBar1, Me.ParagraphBar, Me.ViewBar, Me.CalculatorBar, Me.TableBar, Me.DocumentProtectionBar1, Me.HFBar, Me.Bar1})
        Me.CoreBarManager.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("File", New System.Guid("b1127efd-0ef5-4272-9c0a-99dce30b6c6f")), New DevExpress.XtraBars.BarManagerCategory("View", New System.Guid("dee181d2-78ed-4ec5-989a-1defd704d0a8"))})
        Me.CoreBarManager.DockControls.Add(Me.barDockControlTop)
        Me.CoreBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.CoreBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.CoreBarManager.DockControls.Add(Me.barDockControlRight)
        Me.CoreBarManager.Form = Me
        Me.CoreBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnOpen, Me.BtnQuickPrint, Me.BtnPrint, Me.BtnPrintPreview, Me.BtnUndo, Me.BtnRedo, Me.MnuFile, Me.BtnNew, Me.BtnSave, Me.BtnSaveAs, Me.zoomTrackBar, Me.BtnShowHorizRuler, Me.BtnShowVertRuler, Me.BtnZoomOut, Me.BtnZoomIn, Me.MnuView, Me.BtnZoom, Me.MnuEdit, Me.BtnCut, Me.BtnCopy, Me.BtnPaste, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.ChangeFontColorItem1, Me.ChangeFontBackColorItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.ChangeTextCaseItem1, Me.MakeTextUpperCaseItem1, Me.MakeTextLowerCaseItem1, Me.ToggleTextCaseItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ClearFormattingItem1, Me.BtnShFntForm, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.ChangeParagraphLineSpacingItem1, Me.SetSingleParagraphSpacingItem1, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleShowWhitespaceItem1, Me.BtnShParaForm, Me.ComboStyle, Me.BtnFind, Me.BtnReplace, Me.BtnSimpleView, Me.BtnDraftView, Me.BtnPrintLayoutView, Me.BtnSelectAll, Me.BtnNextPage, Me.BtnPrevPage, Me.InsertPageBreakItem1, Me.BtnInsertTable, Me.InsertPictureItem1, Me.InsertBookmarkItem1, Me.InsertHyperlinkItem1, Me.iEditPageHeader, Me.iEditPageFooter, Me.iInsPNo, Me.iInsPCount, Me.iInsertSymbol, Me.mnuPMargins, Me.SetNormalPageMargins, Me.SetNarrowPageMargins, Me.SetModeratePageMargins, Me.SetWidePageMargins, Me.mnuPOrientation, Me.SetPortraitPageOrientation, Me.SetLandscapePageOrientation, Me.mnuColumns, Me.SetOneColumn, Me.SetTwoColumns, Me.SetThreeColumns, Me.BarCalculator, Me.MnuTable, Me.BtnTCellsShading, Me.MnuTBorders, Me.ToggleTableCellsBottomBorderItem1, Me.ToggleTableCellsTopBorderItem1, Me.ToggleTableCellsLeftBorderItem1, Me.ToggleTableCellsRightBorderItem1, Me.ResetTableCellsAllBordersItem1, Me.ToggleTableCellsAllBordersItem1, Me.ToggleTableCellsOutsideBorderItem1, Me.ToggleTableCellsInsideBorderItem1, Me.ToggleTableCellsInsideHorizontalBorderItem1, Me.ToggleTableCellsInsideVerticalBorderItem1, Me.BtnShowTbGridLines, Me.ComboTBLineStyle, Me.ComboTBLineWeight, Me.BtnTBColor, Me.MnuSelectTbElements, Me.BtnSelectTableCell, Me.BtnSelectTableColumn, Me.BtnSelectTableRow, Me.BtnSelectTable, Me.MnuDeleteTbElements, Me.BtnShowDelTbCellsForm, Me.BtnDelTableColumns, Me.BtnDelTableRows, Me.BtnDeleteTable, Me.BtnInsTbRowAbove, Me.BtnInsTbRowBelow, Me.BtnInsTbColumnToLeft, Me.BtnInsTbColumnToRight, Me.BtnShowInsTbCellsForm, Me.BtnMergeTbCells, Me.BtnShowSplitTbCells, Me.BtnSplitTb, Me.iTCTopLeftAli, Me.iTCTopCentreAli, Me.iTCTopRightAli, Me.BtnTbCellsMLeftAli, Me.BtnTbCellsMCenterAli, Me.BtnTbCellsMRightAli, Me.BtnTbCellsBLeftAli, Me.BtnTbCellsBCenterAli, Me.BtnTbCellsBRightAli, Me.MnuTbInsert, Me.MnuTbAlignment, Me.BtnPageSetup, Me.ProtectDocumentItem1, Me.ChangeRangeEditingPermissionsItem1, Me.UnprotectDocumentItem1, Me.iSpellCheck, Me.iSpellAUT, Me.mnuTools, Me.iGoPHeader, Me.iGoPFooter, Me.iGoNHF, Me.iGoPHF, Me.iLnTPrev, Me.ToggleDifferentFirstPageItem1, Me.ToggleDifferentOddAndEvenPagesItem1, Me.ClosePageHeaderFooterItem1, Me.mnuInsert, Me.mnuInsHF, Me.mSpellLng, Me.mSkins})
        Me.CoreBarManager.MainMenu = Me.MainMenuBar
        Me.CoreBarManager.MaxItemId = 243
        Me.CoreBarManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemZoomTrackBar, Me.RepositoryItemFontEdit1, Me.RepositoryItemRichEditFontSizeEdit1, Me.RepositoryItemRichEditStyleEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemBorderLineStyle1, Me.RepositoryItemBorderLineWeight1})
        Me.CoreBarManager.StatusBar = Me.StatusBar
        '
        'MainMenuBar
        '
        Me.MainMenuBar.BarName = "Main menu"
        Me.MainMenuBar.DockCol = 0
        Me.MainMenuBar.DockRow = 0
        Me.MainMenuBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainMenuBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MnuFile), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInsert), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuView), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuTable), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTools)})
        Me.MainMenuBar.OptionsBar.MultiLine = True
        Me.MainMenuBar.OptionsBar.UseWholeRow = True
        Me.MainMenuBar.Text = "Main menu"
        '
        'MnuFile
        '
        Me.MnuFile.Caption = "&File"
        Me.MnuFile.Id = 9
        Me.MnuFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnNew), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSaveAs), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPMargins, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPOrientation), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuColumns), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrintPreview, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnQuickPrint)})
        Me.MnuFile.Name = "MnuFile"
        '
        'BtnNew
        '
        Me.BtnNew.Caption = "&New"
        Me.BtnNew.CategoryGuid = New System.Guid("b1127efd-0ef5-4272-9c0a-99dce30b6c6f")
        Me.BtnNew.Glyph = CType(resources.GetObject("BtnNew.Glyph"), System.Drawing.Image)
        Me.BtnNew.Id = 17
        Me.BtnNew.ItemShortcut = New DevExpress.XtraBars.BarShortcut((CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)))
        Me.BtnNew.LargeGlyph = CType(resources.GetObject("BtnNew.LargeGlyph"), System.Drawing.Image)
        Me.BtnNew.Name = "BtnNew"
        ToolTipTitleItem1.Text = "New (Ctrl+N)"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Creates a new empty document."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtnNew.SuperTip = SuperToolTip1
        '
        'BtnOpen
        '
        Me.BtnOpen.Caption = "Open..."
        Me.BtnOpen.Glyph = CType(resources.GetObject("BtnOpen.Glyph"), System.Drawing.Image)
        Me.BtnOpen.Id = 1
        Me.BtnOpen.LargeGlyph = CType(resources.GetObject("BtnOpen.LargeGlyph"), System.Drawing.Image)
        Me.BtnOpen.Name = "BtnOpen"
        Me.BtnOpen.ShortcutKeyDisplayString = "F12"
        ToolTipTitleItem2.Text = "Open (Ctrl+O)"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Open"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BtnOpen.SuperTip = SuperToolTip2
        '
        'BtnSave
        '
        Me.BtnSave.CategoryGuid = New System.Guid("b1127efd-0ef5-4272-9c0a-99dce30b6c6f")
        Me.BtnSave.Glyph = CType(resources.GetObject("BtnSave.Glyph"), System.Drawing.Image)
        Me.BtnSave.Id = 2
        Me.BtnSave.LargeGlyph = CType(resources.GetObject("BtnSave.LargeGlyph"), System.Drawing.Image)
        Me.BtnSave.Name = "BtnSave"
        '
        'BtnSaveAs
        '
        Me.BtnSaveAs.Caption = "Save As..."
        Me.BtnSaveAs.CategoryGuid = New System.Guid("b1127efd-0ef5-4272-9c0a-99dce30b6c6f")
        Me.BtnSaveAs.Glyph = CType(resources.GetObject("BtnSaveAs.Glyph"), System.Drawing.Image)
        Me.BtnSaveAs.Id = 3
        Me.BtnSaveAs.LargeGlyph = CType(resources.GetObject("BtnSaveAs.LargeGlyph"), System.Drawing.Image)
        Me.BtnSaveAs.Name = "BtnSaveAs"
        Me.BtnSaveAs.ShortcutKeyDisplayString = "F12"
        ToolTipTitleItem3.Text = "Save As (F12)"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Save As"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BtnSaveAs.SuperTip = SuperToolTip3
        '
        'mnuPMargins
        '
        Me.mnuPMargins.Glyph = CType(resources.GetObject("mnuPMargins.Glyph"), System.Drawing.Image)
        Me.mnuPMargins.Id = 97
        Me.mnuPMargins.LargeGlyph = CType(resources.GetObject("mnuPMargins.LargeGlyph"), System.Drawing.Image)
        Me.mnuPMargins.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetNormalPageMargins), New DevExpress.XtraBars.LinkPersistInfo(Me.SetNarrowPageMargins), New DevExpress.XtraBars.LinkPersistInfo(Me.SetModeratePageMargins), New DevExpress.XtraBars.LinkPersistInfo(Me.SetWidePageMargins)})
        Me.mnuPMargins.Name = "mnuPMargins"
        '
        'SetNormalPageMargins
        '
        Me.SetNormalPageMargins.Id = 98
        Me.SetNormalPageMargins.Name = "SetNormalPageMargins"
        '
        'SetNarrowPageMargins
        '
        Me.SetNarrowPageMargins.Id = 99
        Me.SetNarrowPageMargins.Name = "SetNarrowPageMargins"
        '
        'SetModeratePageMargins
        '
        Me.SetModeratePageMargins.Id = 100
        Me.SetModeratePageMargins.Name = "SetModeratePageMargins"
        '
        'SetWidePageMargins
        '
        Me.SetWidePageMargins.Id = 101
        Me.SetWidePageMargins.Name = "SetWidePageMargins"
        '
        'mnuPOrientation
        '
        Me.mnuPOrientation.Glyph = CType(resources.GetObject("mnuPOrientation.Glyph"), System.Drawing.Image)
        Me.mnuPOrientation.Id = 102
        Me.mnuPOrientation.LargeGlyph = CType(resources.GetObject("mnuPOrientation.LargeGlyph"), System.Drawing.Image)
        Me.mnuPOrientation.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetPortraitPageOrientation), New DevExpress.XtraBars.LinkPersistInfo(Me.SetLandscapePageOrientation)})
        Me.mnuPOrientation.Name = "mnuPOrientation"
        '
        'SetPortraitPageOrientation
        '
        Me.SetPortraitPageOrientation.Id = 103
        Me.SetPortraitPageOrientation.Name = "SetPortraitPageOrientation"
        '
        'SetLandscapePageOrientation
        '
        Me.SetLandscapePageOrientation.Id = 104
        Me.SetLandscapePageOrientation.Name = "SetLandscapePageOrientation"
        '
        'mnuColumns
        '
        Me.mnuColumns.Glyph = CType(resources.GetObject("mnuColumns.Glyph"), System.Drawing.Image)
        Me.mnuColumns.Id = 105
        Me.mnuColumns.LargeGlyph = CType(resources.GetObject("mnuColumns.LargeGlyph"), System.Drawing.Image)
        Me.mnuColumns.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetOneColumn), New DevExpress.XtraBars.LinkPersistInfo(Me.SetTwoColumns), New DevExpress.XtraBars.LinkPersistInfo(Me.SetThreeColumns)})
        Me.mnuColumns.Name = "mnuColumns"
        '
        'SetOneColumn
        '
        Me.SetOneColumn.Glyph = CType(resources.GetObject("SetOneColumn.Glyph"), System.Drawing.Image)
        Me.SetOneColumn.Id = 106
        Me.SetOneColumn.LargeGlyph = CType(resources.GetObject("SetOneColumn.LargeGlyph"), System.Drawing.Image)
        Me.SetOneColumn.Name = "SetOneColumn"
        '
        'SetTwoColumns
        '
        Me.SetTwoColumns.Glyph = CType(resources.GetObject("SetTwoColumns.Glyph"), System.Drawing.Image)
        Me.SetTwoColumns.Id = 107
        Me.SetTwoColumns.LargeGlyph = CType(resources.GetObject("SetTwoColumns.LargeGlyph"), System.Drawing.Image)
        Me.SetTwoColumns.Name = "SetTwoColumns"
        '
        'SetThreeColumns
        '
        Me.SetThreeColumns.Glyph = CType(resources.GetObject("SetThreeColumns.Glyph"), System.Drawing.Image)
        Me.SetThreeColumns.Id = 108
        Me.SetThreeColumns.LargeGlyph = CType(resources.GetObject("SetThreeColumns.LargeGlyph"), System.Drawing.Image)
        Me.SetThreeColumns.Name = "SetThreeColumns"
        '
        'BtnPrintPreview
        '
        Me.BtnPrintPreview.Glyph = CType(resources.GetObject("BtnPrintPreview.Glyph"), System.Drawing.Image)
        Me.BtnPrintPreview.Id = 6
        Me.BtnPrintPreview.LargeGlyph = CType(resources.GetObject("BtnPrintPreview.LargeGlyph"), System.Drawing.Image)
        Me.BtnPrintPreview.Name = "BtnPrintPreview"
        '
        'BtnPrint
        '
        Me.BtnPrint.Glyph = CType(resources.GetObject("BtnPrint.Glyph"), System.Drawing.Image)
        Me.BtnPrint.Id = 5
        Me.BtnPrint.LargeGlyph = CType(resources.GetObject("BtnPrint.LargeGlyph"), System.Drawing.Image)
        Me.BtnPrint.Name = "BtnPrint"
        '
        'BtnQuickPrint
        '
        Me.BtnQuickPrint.Glyph = CType(resources.GetObject("BtnQuickPrint.Glyph"), System.Drawing.Image)
        Me.BtnQuickPrint.Id = 4
        Me.BtnQuickPrint.LargeGlyph = CType(resources.GetObject("BtnQuickPrint.LargeGlyph"), System.Drawing.Image)
        Me.BtnQuickPrint.Name = "BtnQuickPrint"
        '
        'MnuEdit
        '
        Me.MnuEdit.Caption = "&Edit"
        Me.MnuEdit.Id = 31
        Me.MnuEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnRedo), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnCut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPaste), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSelectAll), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnFind, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnReplace)})
        Me.MnuEdit.Name = "MnuEdit"
        '
        'BtnUndo
        '
        Me.BtnUndo.Glyph = CType(resources.GetObject("BtnUndo.Glyph"), System.Drawing.Image)
        Me.BtnUndo.Id = 7
        Me.BtnUndo.LargeGlyph = CType(resources.GetObject("BtnUndo.LargeGlyph"), System.Drawing.Image)
        Me.BtnUndo.Name = "BtnUndo"
        '
        'BtnRedo
        '
        Me.BtnRedo.Glyph = CType(resources.GetObject("BtnRedo.Glyph"), System.Drawing.Image)
        Me.BtnRedo.Id = 8
        Me.BtnRedo.LargeGlyph = CType(resources.GetObject("BtnRedo.LargeGlyph"), System.Drawing.Image)
        Me.BtnRedo.Name = "BtnRedo"
        '
        'BtnCut
        '
        Me.BtnCut.Glyph = CType(resources.GetObject("BtnCut.Glyph"), System.Drawing.Image)
        Me.BtnCut.Id = 32
        Me.BtnCut.LargeGlyph = CType(resources.GetObject("BtnCut.LargeGlyph"), System.Drawing.Image)
        Me.BtnCut.Name = "BtnCut"
        '
        'BtnCopy
        '
        Me.BtnCopy.Glyph = CType(resources.GetObject("BtnCopy.Glyph"), System.Drawing.Image)
        Me.BtnCopy.Id = 33
        Me.BtnCopy.LargeGlyph = CType(resources.GetObject("BtnCopy.LargeGlyph"), System.Drawing.Image)
        Me.BtnCopy.Name = "BtnCopy"
        '
        'BtnPaste
        '
        Me.BtnPaste.Glyph = CType(resources.GetObject("BtnPaste.Glyph"), System.Drawing.Image)
        Me.BtnPaste.Id = 34
        Me.BtnPaste.LargeGlyph = CType(resources.GetObject("BtnPaste.LargeGlyph"), System.Drawing.Image)
        Me.BtnPaste.Name = "BtnPaste"
        '
        'BtnSelectAll
        '
        Me.BtnSelectAll.Caption = "Select &All"
        Me.BtnSelectAll.Glyph = CType(resources.GetObject("BtnSelectAll.Glyph"), System.Drawing.Image)
        Me.BtnSelectAll.Id = 81
        Me.BtnSelectAll.ItemShortcut = New DevExpress.XtraBars.BarShortcut((CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)))
        Me.BtnSelectAll.LargeGlyph = CType(resources.GetObject("BtnSelectAll.LargeGlyph"), System.Drawing.Image)
        Me.BtnSelectAll.Name = "BtnSelectAll"
        '
        'BtnFind
        '
        Me.BtnFind.Glyph = CType(resources.GetObject("BtnFind.Glyph"), System.Drawing.Image)
        Me.BtnFind.Id = 76
        Me.BtnFind.LargeGlyph = CType(resources.GetObject("BtnFind.LargeGlyph"), System.Drawing.Image)
        Me.BtnFind.Name = "BtnFind"
        '
        'BtnReplace
        '
        Me.BtnReplace.Glyph = CType(resources.GetObject("BtnReplace.Glyph"), System.Drawing.Image)
        Me.BtnReplace.Id = 77
        Me.BtnReplace.LargeGlyph = CType(resources.GetObject("BtnReplace.LargeGlyph"), System.Drawing.Image)
        Me.BtnReplace.Name = "BtnReplace"
        '
        'mnuInsert
        '
        Me.mnuInsert.Caption = "&Insert"
        Me.mnuInsert.Id = 239
        Me.mnuInsert.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsertTable), New DevExpress.XtraBars.LinkPersistInfo(Me.iInsertSymbol), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInsHF, True)})
        Me.mnuInsert.Name = "mnuInsert"
        '
        'BtnInsertTable
        '
        Me.BtnInsertTable.Glyph = CType(resources.GetObject("BtnInsertTable.Glyph"), System.Drawing.Image)
        Me.BtnInsertTable.Id = 88
        Me.BtnInsertTable.LargeGlyph = CType(resources.GetObject("BtnInsertTable.LargeGlyph"), System.Drawing.Image)
        Me.BtnInsertTable.Name = "BtnInsertTable"
        '
        'iInsertSymbol
        '
        Me.iInsertSymbol.Glyph = CType(resources.GetObject("iInsertSymbol.Glyph"), System.Drawing.Image)
        Me.iInsertSymbol.Id = 96
        Me.iInsertSymbol.LargeGlyph = CType(resources.GetObject("iInsertSymbol.LargeGlyph"), System.Drawing.Image)
        Me.iInsertSymbol.Name = "iInsertSymbol"
        '
        'mnuInsHF
        '
        Me.mnuInsHF.Caption = "Header and Footer"
        Me.mnuInsHF.Id = 240
        Me.mnuInsHF.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.iEditPageHeader), New DevExpress.XtraBars.LinkPersistInfo(Me.iEditPageFooter), New DevExpress.XtraBars.LinkPersistInfo(Me.iInsPNo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iInsPCount), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPHeader, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPFooter), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoNHF), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPHF), New DevExpress.XtraBars.LinkPersistInfo(Me.iLnTPrev), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleDifferentFirstPageItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleDifferentOddAndEvenPagesItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ClosePageHeaderFooterItem1, True)})
        Me.mnuInsHF.Name = "mnuInsHF"
        '
        'iEditPageHeader
        '
        Me.iEditPageHeader.Glyph = CType(resources.GetObject("iEditPageHeader.Glyph"), System.Drawing.Image)
        Me.iEditPageHeader.Id = 92
        Me.iEditPageHeader.LargeGlyph = CType(resources.GetObject("iEditPageHeader.LargeGlyph"), System.Drawing.Image)
        Me.iEditPageHeader.Name = "iEditPageHeader"
        '
        'iEditPageFooter
        '
        Me.iEditPageFooter.Glyph = CType(resources.GetObject("iEditPageFooter.Glyph"), System.Drawing.Image)
        Me.iEditPageFooter.Id = 93
        Me.iEditPageFooter.LargeGlyph = CType(resources.GetObject("iEditPageFooter.LargeGlyph"), System.Drawing.Image)
        Me.iEditPageFooter.Name = "iEditPageFooter"
        '
        'iInsPNo
        '
        Me.iInsPNo.Glyph = CType(resources.GetObject("iInsPNo.Glyph"), System.Drawing.Image)
        Me.iInsPNo.Id = 94
        Me.iInsPNo.LargeGlyph = CType(resources.GetObject("iInsPNo.LargeGlyph"), System.Drawing.Image)
        Me.iInsPNo.Name = "iInsPNo"
        '
        'iInsPCount
        '
        Me.iInsPCount.Glyph = CType(resources.GetObject("iInsPCount.Glyph"), System.Drawing.Image)
        Me.iInsPCount.Id = 95
        Me.iInsPCount.LargeGlyph = CType(resources.GetObject("iInsPCount.LargeGlyph"), System.Drawing.Image)
        Me.iInsPCount.Name = "iInsPCount"
        '
        'iGoPHeader
        '
        Me.iGoPHeader.Glyph = CType(resources.GetObject("iGoPHeader.Glyph"), System.Drawing.Image)
        Me.iGoPHeader.Id = 231
        Me.iGoPHeader.LargeGlyph = CType(resources.GetObject("iGoPHeader.LargeGlyph"), System.Drawing.Image)
        Me.iGoPHeader.Name = "iGoPHeader"
        '
        'iGoPFooter
        '
        Me.iGoPFooter.Glyph = CType(resources.GetObject("iGoPFooter.Glyph"), System.Drawing.Image)
        Me.iGoPFooter.Id = 232
        Me.iGoPFooter.LargeGlyph = CType(resources.GetObject("iGoPFooter.LargeGlyph"), System.Drawing.Image)
        Me.iGoPFooter.Name = "iGoPFooter"
        '
        'iGoNHF
        '
        Me.iGoNHF.Glyph = CType(resources.GetObject("iGoNHF.Glyph"), System.Drawing.Image)
        Me.iGoNHF.Id = 233
        Me.iGoNHF.LargeGlyph = CType(resources.GetObject("iGoNHF.LargeGlyph"), System.Drawing.Image)
        Me.iGoNHF.Name = "iGoNHF"
        '
        'iGoPHF
        '
        Me.iGoPHF.Glyph = CType(resources.GetObject("iGoPHF.Glyph"), System.Drawing.Image)
        Me.iGoPHF.Id = 234
        Me.iGoPHF.LargeGlyph = CType(resources.GetObject("iGoPHF.LargeGlyph"), System.Drawing.Image)
        Me.iGoPHF.Name = "iGoPHF"
        '
        'iLnTPrev
        '
        Me.iLnTPrev.Glyph = CType(resources.GetObject("iLnTPrev.Glyph"), System.Drawing.Image)
        Me.iLnTPrev.Id = 235
        Me.iLnTPrev.LargeGlyph = CType(resources.GetObject("iLnTPrev.LargeGlyph"), System.Drawing.Image)
        Me.iLnTPrev.Name = "iLnTPrev"
        '
        'ToggleDifferentFirstPageItem1
        '
        Me.ToggleDifferentFirstPageItem1.Glyph = CType(resources.GetObject("ToggleDifferentFirstPageItem1.Glyph"), System.Drawing.Image)
        Me.ToggleDifferentFirstPageItem1.Id = 236
        Me.ToggleDifferentFirstPageItem1.LargeGlyph = CType(resources.GetObject("ToggleDifferentFirstPageItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleDifferentFirstPageItem1.Name = "ToggleDifferentFirstPageItem1"
        '
        'ToggleDifferentOddAndEvenPagesItem1
        '
        Me.ToggleDifferentOddAndEvenPagesItem1.Glyph = CType(resources.GetObject("ToggleDifferentOddAndEvenPagesItem1.Glyph"), System.Drawing.Image)
        Me.ToggleDifferentOddAndEvenPagesItem1.Id = 237
        Me.ToggleDifferentOddAndEvenPagesItem1.LargeGlyph = CType(resources.GetObject("ToggleDifferentOddAndEvenPagesItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleDifferentOddAndEvenPagesItem1.Name = "ToggleDifferentOddAndEvenPagesItem1"
        '
        'ClosePageHeaderFooterItem1
        '
        Me.ClosePageHeaderFooterItem1.Glyph = CType(resources.GetObject("ClosePageHeaderFooterItem1.Glyph"), System.Drawing.Image)
        Me.ClosePageHeaderFooterItem1.Id = 238
        Me.ClosePageHeaderFooterItem1.LargeGlyph = CType(resources.GetObject("ClosePageHeaderFooterItem1.LargeGlyph"), System.Drawing.Image)
        Me.ClosePageHeaderFooterItem1.Name = "ClosePageHeaderFooterItem1"
        '
        'MnuView
        '
        Me.MnuView.Caption = "&View"
        Me.MnuView.Id = 29
        Me.MnuView.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrintLayoutView, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnDraftView), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSimpleView), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowHorizRuler, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowVertRuler), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnZoomOut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnZoomIn)})
        Me.MnuView.Name = "MnuView"
        '
        'BtnPrintLayoutView
        '
        Me.BtnPrintLayoutView.Glyph = CType(resources.GetObject("BtnPrintLayoutView.Glyph"), System.Drawing.Image)
        Me.BtnPrintLayoutView.Id = 78
        Me.BtnPrintLayoutView.LargeGlyph = CType(resources.GetObject("BtnPrintLayoutView.LargeGlyph"), System.Drawing.Image)
        Me.BtnPrintLayoutView.Name = "BtnPrintLayoutView"
        '
        'BtnDraftView
        '
        Me.BtnDraftView.Glyph = CType(resources.GetObject("BtnDraftView.Glyph"), System.Drawing.Image)
        Me.BtnDraftView.Id = 79
        Me.BtnDraftView.LargeGlyph = CType(resources.GetObject("BtnDraftView.LargeGlyph"), System.Drawing.Image)
        Me.BtnDraftView.Name = "BtnDraftView"
        '
        'BtnSimpleView
        '
        Me.BtnSimpleView.Glyph = CType(resources.GetObject("BtnSimpleView.Glyph"), System.Drawing.Image)
        Me.BtnSimpleView.Id = 80
        Me.BtnSimpleView.LargeGlyph = CType(resources.GetObject("BtnSimpleView.LargeGlyph"), System.Drawing.Image)
        Me.BtnSimpleView.Name = "BtnSimpleView"
        '
        'BtnShowHorizRuler
        '
        Me.BtnShowHorizRuler.Glyph = CType(resources.GetObject("BtnShowHorizRuler.Glyph"), System.Drawing.Image)
        Me.BtnShowHorizRuler.Id = 24
        Me.BtnShowHorizRuler.LargeGlyph = CType(resources.GetObject("BtnShowHorizRuler.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowHorizRuler.Name = "BtnShowHorizRuler"
        '
        'BtnShowVertRuler
        '
        Me.BtnShowVertRuler.Glyph = CType(resources.GetObject("BtnShowVertRuler.Glyph"), System.Drawing.Image)
        Me.BtnShowVertRuler.Id = 25
        Me.BtnShowVertRuler.LargeGlyph = CType(resources.GetObject("BtnShowVertRuler.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowVertRuler.Name = "BtnShowVertRuler"
        '
        'BtnZoomOut
        '
        Me.BtnZoomOut.Glyph = CType(resources.GetObject("BtnZoomOut.Glyph"), System.Drawing.Image)
        Me.BtnZoomOut.Id = 26
        Me.BtnZoomOut.LargeGlyph = CType(resources.GetObject("BtnZoomOut.LargeGlyph"), System.Drawing.Image)
        Me.BtnZoomOut.Name = "BtnZoomOut"
        '
        'BtnZoomIn
        '
        Me.BtnZoomIn.Glyph = CType(resources.GetObject("BtnZoomIn.Glyph"), System.Drawing.Image)
        Me.BtnZoomIn.Id = 27
        Me.BtnZoomIn.LargeGlyph = CType(resources.GetObject("BtnZoomIn.LargeGlyph"), System.Drawing.Image)
        Me.BtnZoomIn.Name = "BtnZoomIn"
        '
        'MnuTable
        '
        Me.MnuTable.Caption = "T&able"
        Me.MnuTable.Id = 112
        Me.MnuTable.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsertTable), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTCellsShading, True), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuTBorders), New DevExpress.XtraBars.LinkPersistInfo(Me.ComboTBLineStyle, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ComboTBLineWeight), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTBColor), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuSelectTbElements, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowTbGridLines), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuDeleteTbElements, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbRowAbove), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbRowBelow), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbColumnToLeft), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbColumnToRight), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowInsTbCellsForm), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnMergeTbCells, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowSplitTbCells), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSplitTb), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuTbAlignment, True)})
        Me.MnuTable.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.MnuTable.Name = "MnuTable"
        '
        'BtnTCellsShading
        '
        Me.BtnTCellsShading.Glyph = CType(resources.GetObject("BtnTCellsShading.Glyph"), System.Drawing.Image)
        Me.BtnTCellsShading.Id = 179
        Me.BtnTCellsShading.LargeGlyph = CType(resources.GetObject("BtnTCellsShading.LargeGlyph"), System.Drawing.Image)
        Me.BtnTCellsShading.Name = "BtnTCellsShading"
        '
        'MnuTBorders
        '
        Me.MnuTBorders.Glyph = CType(resources.GetObject("MnuTBorders.Glyph"), System.Drawing.Image)
        Me.MnuTBorders.Id = 180
        Me.MnuTBorders.LargeGlyph = CType(resources.GetObject("MnuTBorders.LargeGlyph"), System.Drawing.Image)
        Me.MnuTBorders.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowTbGridLines)})
        Me.MnuTBorders.Name = "MnuTBorders"
        Me.MnuTBorders.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToggleTableCellsBottomBorderItem1
        '
        Me.ToggleTableCellsBottomBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsBottomBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsBottomBorderItem1.Id = 181
        Me.ToggleTableCellsBottomBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsBottomBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsBottomBorderItem1.Name = "ToggleTableCellsBottomBorderItem1"
        '
        'ToggleTableCellsTopBorderItem1
        '
        Me.ToggleTableCellsTopBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsTopBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsTopBorderItem1.Id = 182
        Me.ToggleTableCellsTopBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsTopBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsTopBorderItem1.Name = "ToggleTableCellsTopBorderItem1"
        '
        'ToggleTableCellsLeftBorderItem1
        '
        Me.ToggleTableCellsLeftBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsLeftBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsLeftBorderItem1.Id = 183
        Me.ToggleTableCellsLeftBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsLeftBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsLeftBorderItem1.Name = "ToggleTableCellsLeftBorderItem1"
        '
        'ToggleTableCellsRightBorderItem1
        '
        Me.ToggleTableCellsRightBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsRightBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsRightBorderItem1.Id = 184
        Me.ToggleTableCellsRightBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsRightBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsRightBorderItem1.Name = "ToggleTableCellsRightBorderItem1"
        '
        'ResetTableCellsAllBordersItem1
        '
        Me.ResetTableCellsAllBordersItem1.Glyph = CType(resources.GetObject("ResetTableCellsAllBordersItem1.Glyph"), System.Drawing.Image)
        Me.ResetTableCellsAllBordersItem1.Id = 185
        Me.ResetTableCellsAllBordersItem1.LargeGlyph = CType(resources.GetObject("ResetTableCellsAllBordersItem1.LargeGlyph"), System.Drawing.Image)
        Me.ResetTableCellsAllBordersItem1.Name = "ResetTableCellsAllBordersItem1"
        '
        'ToggleTableCellsAllBordersItem1
        '
        Me.ToggleTableCellsAllBordersItem1.Glyph = CType(resources.GetObject("ToggleTableCellsAllBordersItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsAllBordersItem1.Id = 186
        Me.ToggleTableCellsAllBordersItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsAllBordersItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsAllBordersItem1.Name = "ToggleTableCellsAllBordersItem1"
        '
        'ToggleTableCellsOutsideBorderItem1
        '
        Me.ToggleTableCellsOutsideBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsOutsideBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsOutsideBorderItem1.Id = 187
        Me.ToggleTableCellsOutsideBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsOutsideBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsOutsideBorderItem1.Name = "ToggleTableCellsOutsideBorderItem1"
        '
        'ToggleTableCellsInsideBorderItem1
        '
        Me.ToggleTableCellsInsideBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsInsideBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideBorderItem1.Id = 188
        Me.ToggleTableCellsInsideBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsInsideBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideBorderItem1.Name = "ToggleTableCellsInsideBorderItem1"
        '
        'ToggleTableCellsInsideHorizontalBorderItem1
        '
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsInsideHorizontalBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Id = 189
        Me.ToggleTableCellsInsideHorizontalBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsInsideHorizontalBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        '
        'ToggleTableCellsInsideVerticalBorderItem1
        '
        Me.ToggleTableCellsInsideVerticalBorderItem1.Glyph = CType(resources.GetObject("ToggleTableCellsInsideVerticalBorderItem1.Glyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideVerticalBorderItem1.Id = 190
        Me.ToggleTableCellsInsideVerticalBorderItem1.LargeGlyph = CType(resources.GetObject("ToggleTableCellsInsideVerticalBorderItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleTableCellsInsideVerticalBorderItem1.Name = "ToggleTableCellsInsideVerticalBorderItem1"
        '
        'BtnShowTbGridLines
        '
        Me.BtnShowTbGridLines.Glyph = CType(resources.GetObject("BtnShowTbGridLines.Glyph"), System.Drawing.Image)
        Me.BtnShowTbGridLines.Id = 191
        Me.BtnShowTbGridLines.LargeGlyph = CType(resources.GetObject("BtnShowTbGridLines.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowTbGridLines.Name = "BtnShowTbGridLines"
        '
        'ComboTBLineStyle
        '
        Me.ComboTBLineStyle.Edit = Me.RepositoryItemBorderLineStyle1
        BorderInfo1.Color = System.Drawing.Color.Black
        BorderInfo1.Frame = False
        BorderInfo1.Offset = 0
        BorderInfo1.Shadow = False
        BorderInfo1.Style = DevExpress.XtraRichEdit.Model.BorderLineStyle.[Single]
        BorderInfo1.Width = 10
        Me.ComboTBLineStyle.EditValue = BorderInfo1
        Me.ComboTBLineStyle.Id = 192
        Me.ComboTBLineStyle.Name = "ComboTBLineStyle"
        Me.ComboTBLineStyle.Width = 120
        '
        'RepositoryItemBorderLineStyle1
        '
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Control = Me.DocMain
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        '
        'DocMain
        '
        Me.DocMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocMain.Location = New System.Drawing.Point(0, 146)
        Me.DocMain.MenuManager = Me.CoreBarManager
        Me.DocMain.Name = "DocMain"
        Me.CoreSpellChk.SetShowSpellCheckMenu(Me.DocMain, False)
        Me.DocMain.Size = New System.Drawing.Size(884, 317)
        Me.DocMain.SpellChecker = Me.CoreSpellChk
        Me.CoreSpellChk.SetSpellCheckerOptions(Me.DocMain, OptionsSpelling1)
        Me.DocMain.TabIndex = 4
        '
        'CoreSpellChk
        '
        Me.CoreSpellChk.Culture = New System.Globalization.CultureInfo("en-US")
        Me.CoreSpellChk.ParentContainer = Me.DocMain
        Me.CoreSpellChk.SpellCheckMode = DevExpress.XtraSpellChecker.SpellCheckMode.AsYouType
        '
        'ComboTBLineWeight
        '
        Me.ComboTBLineWeight.Edit = Me.RepositoryItemBorderLineWeight1
        Me.ComboTBLineWeight.EditValue = 20
        Me.ComboTBLineWeight.Id = 193
        Me.ComboTBLineWeight.Name = "ComboTBLineWeight"
        Me.ComboTBLineWeight.Width = 100
        '
        'RepositoryItemBorderLineWeight1
        '
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Control = Me.DocMain
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        '
        'BtnTBColor
        '
        Me.BtnTBColor.Glyph = CType(resources.GetObject("BtnTBColor.Glyph"), System.Drawing.Image)
        Me.BtnTBColor.Id = 194
        Me.BtnTBColor.LargeGlyph = CType(resources.GetObject("BtnTBColor.LargeGlyph"), System.Drawing.Image)
        Me.BtnTBColor.Name = "BtnTBColor"
        '
        'MnuSelectTbElements
        '
        Me.MnuSelectTbElements.Glyph = CType(resources.GetObject("MnuSelectTbElements.Glyph"), System.Drawing.Image)
        Me.MnuSelectTbElements.Id = 195
        Me.MnuSelectTbElements.LargeGlyph = CType(resources.GetObject("MnuSelectTbElements.LargeGlyph"), System.Drawing.Image)
        Me.MnuSelectTbElements.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSelectTableCell), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSelectTableColumn), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSelectTableRow), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSelectTable)})
        Me.MnuSelectTbElements.Name = "MnuSelectTbElements"
        Me.MnuSelectTbElements.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'BtnSelectTableCell
        '
        Me.BtnSelectTableCell.Glyph = CType(resources.GetObject("BtnSelectTableCell.Glyph"), System.Drawing.Image)
        Me.BtnSelectTableCell.Id = 196
        Me.BtnSelectTableCell.LargeGlyph = CType(resources.GetObject("BtnSelectTableCell.LargeGlyph"), System.Drawing.Image)
        Me.BtnSelectTableCell.Name = "BtnSelectTableCell"
        '
        'BtnSelectTableColumn
        '
        Me.BtnSelectTableColumn.Glyph = CType(resources.GetObject("BtnSelectTableColumn.Glyph"), System.Drawing.Image)
        Me.BtnSelectTableColumn.Id = 197
        Me.BtnSelectTableColumn.LargeGlyph = CType(resources.GetObject("BtnSelectTableColumn.LargeGlyph"), System.Drawing.Image)
        Me.BtnSelectTableColumn.Name = "BtnSelectTableColumn"
        '
        'BtnSelectTableRow
        '
        Me.BtnSelectTableRow.Glyph = CType(resources.GetObject("BtnSelectTableRow.Glyph"), System.Drawing.Image)
        Me.BtnSelectTableRow.Id = 198
        Me.BtnSelectTableRow.LargeGlyph = CType(resources.GetObject("BtnSelectTableRow.LargeGlyph"), System.Drawing.Image)
        Me.BtnSelectTableRow.Name = "BtnSelectTableRow"
        '
        'BtnSelectTable
        '
        Me.BtnSelectTable.Glyph = CType(resources.GetObject("BtnSelectTable.Glyph"), System.Drawing.Image)
        Me.BtnSelectTable.Id = 199
        Me.BtnSelectTable.LargeGlyph = CType(resources.GetObject("BtnSelectTable.LargeGlyph"), System.Drawing.Image)
        Me.BtnSelectTable.Name = "BtnSelectTable"
        '
        'MnuDeleteTbElements
        '
        Me.MnuDeleteTbElements.Glyph = CType(resources.GetObject("MnuDeleteTbElements.Glyph"), System.Drawing.Image)
        Me.MnuDeleteTbElements.Id = 200
        Me.MnuDeleteTbElements.LargeGlyph = CType(resources.GetObject("MnuDeleteTbElements.LargeGlyph"), System.Drawing.Image)
        Me.MnuDeleteTbElements.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowDelTbCellsForm), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnDelTableColumns), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnDelTableRows), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnDeleteTable)})
        Me.MnuDeleteTbElements.Name = "MnuDeleteTbElements"
        Me.MnuDeleteTbElements.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'BtnShowDelTbCellsForm
        '
        Me.BtnShowDelTbCellsForm.Glyph = CType(resources.GetObject("BtnShowDelTbCellsForm.Glyph"), System.Drawing.Image)
        Me.BtnShowDelTbCellsForm.Id = 201
        Me.BtnShowDelTbCellsForm.LargeGlyph = CType(resources.GetObject("BtnShowDelTbCellsForm.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowDelTbCellsForm.Name = "BtnShowDelTbCellsForm"
        '
        'BtnDelTableColumns
        '
        Me.BtnDelTableColumns.Glyph = CType(resources.GetObject("BtnDelTableColumns.Glyph"), System.Drawing.Image)
        Me.BtnDelTableColumns.Id = 202
        Me.BtnDelTableColumns.LargeGlyph = CType(resources.GetObject("BtnDelTableColumns.LargeGlyph"), System.Drawing.Image)
        Me.BtnDelTableColumns.Name = "BtnDelTableColumns"
        '
        'BtnDelTableRows
        '
        Me.BtnDelTableRows.Glyph = CType(resources.GetObject("BtnDelTableRows.Glyph"), System.Drawing.Image)
        Me.BtnDelTableRows.Id = 203
        Me.BtnDelTableRows.LargeGlyph = CType(resources.GetObject("BtnDelTableRows.LargeGlyph"), System.Drawing.Image)
        Me.BtnDelTableRows.Name = "BtnDelTableRows"
        '
        'BtnDeleteTable
        '
        Me.BtnDeleteTable.Glyph = CType(resources.GetObject("BtnDeleteTable.Glyph"), System.Drawing.Image)
        Me.BtnDeleteTable.Id = 204
        Me.BtnDeleteTable.LargeGlyph = CType(resources.GetObject("BtnDeleteTable.LargeGlyph"), System.Drawing.Image)
        Me.BtnDeleteTable.Name = "BtnDeleteTable"
        '
        'BtnInsTbRowAbove
        '
        Me.BtnInsTbRowAbove.Glyph = CType(resources.GetObject("BtnInsTbRowAbove.Glyph"), System.Drawing.Image)
        Me.BtnInsTbRowAbove.Id = 205
        Me.BtnInsTbRowAbove.LargeGlyph = CType(resources.GetObject("BtnInsTbRowAbove.LargeGlyph"), System.Drawing.Image)
        Me.BtnInsTbRowAbove.Name = "BtnInsTbRowAbove"
        '
        'BtnInsTbRowBelow
        '
        Me.BtnInsTbRowBelow.Glyph = CType(resources.GetObject("BtnInsTbRowBelow.Glyph"), System.Drawing.Image)
        Me.BtnInsTbRowBelow.Id = 206
        Me.BtnInsTbRowBelow.LargeGlyph = CType(resources.GetObject("BtnInsTbRowBelow.LargeGlyph"), System.Drawing.Image)
        Me.BtnInsTbRowBelow.Name = "BtnInsTbRowBelow"
        '
        'BtnInsTbColumnToLeft
        '
        Me.BtnInsTbColumnToLeft.Glyph = CType(resources.GetObject("BtnInsTbColumnToLeft.Glyph"), System.Drawing.Image)
        Me.BtnInsTbColumnToLeft.Id = 207
        Me.BtnInsTbColumnToLeft.LargeGlyph = CType(resources.GetObject("BtnInsTbColumnToLeft.LargeGlyph"), System.Drawing.Image)
        Me.BtnInsTbColumnToLeft.Name = "BtnInsTbColumnToLeft"
        '
        'BtnInsTbColumnToRight
        '
        Me.BtnInsTbColumnToRight.Glyph = CType(resources.GetObject("BtnInsTbColumnToRight.Glyph"), System.Drawing.Image)
        Me.BtnInsTbColumnToRight.Id = 208
        Me.BtnInsTbColumnToRight.LargeGlyph = CType(resources.GetObject("BtnInsTbColumnToRight.LargeGlyph"), System.Drawing.Image)
        Me.BtnInsTbColumnToRight.Name = "BtnInsTbColumnToRight"
        '
        'BtnShowInsTbCellsForm
        '
        Me.BtnShowInsTbCellsForm.Glyph = CType(resources.GetObject("BtnShowInsTbCellsForm.Glyph"), System.Drawing.Image)
        Me.BtnShowInsTbCellsForm.Id = 209
        Me.BtnShowInsTbCellsForm.LargeGlyph = CType(resources.GetObject("BtnShowInsTbCellsForm.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowInsTbCellsForm.Name = "BtnShowInsTbCellsForm"
        '
        'BtnMergeTbCells
        '
        Me.BtnMergeTbCells.Glyph = CType(resources.GetObject("BtnMergeTbCells.Glyph"), System.Drawing.Image)
        Me.BtnMergeTbCells.Id = 210
        Me.BtnMergeTbCells.LargeGlyph = CType(resources.GetObject("BtnMergeTbCells.LargeGlyph"), System.Drawing.Image)
        Me.BtnMergeTbCells.Name = "BtnMergeTbCells"
        '
        'BtnShowSplitTbCells
        '
        Me.BtnShowSplitTbCells.Glyph = CType(resources.GetObject("BtnShowSplitTbCells.Glyph"), System.Drawing.Image)
        Me.BtnShowSplitTbCells.Id = 211
        Me.BtnShowSplitTbCells.LargeGlyph = CType(resources.GetObject("BtnShowSplitTbCells.LargeGlyph"), System.Drawing.Image)
        Me.BtnShowSplitTbCells.Name = "BtnShowSplitTbCells"
        '
        'BtnSplitTb
        '
        Me.BtnSplitTb.Glyph = CType(resources.GetObject("BtnSplitTb.Glyph"), System.Drawing.Image)
        Me.BtnSplitTb.Id = 212
        Me.BtnSplitTb.LargeGlyph = CType(resources.GetObject("BtnSplitTb.LargeGlyph"), System.Drawing.Image)
        Me.BtnSplitTb.Name = "BtnSplitTb"
        '
        'MnuTbAlignment
        '
        Me.MnuTbAlignment.Caption = "Alignment"
        Me.MnuTbAlignment.Id = 223
        Me.MnuTbAlignment.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopLeftAli), New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopCentreAli), New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopRightAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMLeftAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMCenterAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMRightAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBLeftAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBCenterAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBRightAli)})
        Me.MnuTbAlignment.Name = "MnuTbAlignment"
        '
        'iTCTopLeftAli
        '
        Me.iTCTopLeftAli.Glyph = CType(resources.GetObject("iTCTopLeftAli.Glyph"), System.Drawing.Image)
        Me.iTCTopLeftAli.Id = 213
        Me.iTCTopLeftAli.LargeGlyph = CType(resources.GetObject("iTCTopLeftAli.LargeGlyph"), System.Drawing.Image)
        Me.iTCTopLeftAli.Name = "iTCTopLeftAli"
        '
        'iTCTopCentreAli
        '
        Me.iTCTopCentreAli.Glyph = CType(resources.GetObject("iTCTopCentreAli.Glyph"), System.Drawing.Image)
        Me.iTCTopCentreAli.Id = 214
        Me.iTCTopCentreAli.LargeGlyph = CType(resources.GetObject("iTCTopCentreAli.LargeGlyph"), System.Drawing.Image)
        Me.iTCTopCentreAli.Name = "iTCTopCentreAli"
        '
        'iTCTopRightAli
        '
        Me.iTCTopRightAli.Glyph = CType(resources.GetObject("iTCTopRightAli.Glyph"), System.Drawing.Image)
        Me.iTCTopRightAli.Id = 215
        Me.iTCTopRightAli.LargeGlyph = CType(resources.GetObject("iTCTopRightAli.LargeGlyph"), System.Drawing.Image)
        Me.iTCTopRightAli.Name = "iTCTopRightAli"
        '
        'BtnTbCellsMLeftAli
        '
        Me.BtnTbCellsMLeftAli.Glyph = CType(resources.GetObject("BtnTbCellsMLeftAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsMLeftAli.Id = 216
        Me.BtnTbCellsMLeftAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsMLeftAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsMLeftAli.Name = "BtnTbCellsMLeftAli"
        '
        'BtnTbCellsMCenterAli
        '
        Me.BtnTbCellsMCenterAli.Glyph = CType(resources.GetObject("BtnTbCellsMCenterAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsMCenterAli.Id = 217
        Me.BtnTbCellsMCenterAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsMCenterAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsMCenterAli.Name = "BtnTbCellsMCenterAli"
        '
        'BtnTbCellsMRightAli
        '
        Me.BtnTbCellsMRightAli.Glyph = CType(resources.GetObject("BtnTbCellsMRightAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsMRightAli.Id = 218
        Me.BtnTbCellsMRightAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsMRightAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsMRightAli.Name = "BtnTbCellsMRightAli"
        '
        'BtnTbCellsBLeftAli
        '
        Me.BtnTbCellsBLeftAli.Glyph = CType(resources.GetObject("BtnTbCellsBLeftAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsBLeftAli.Id = 219
        Me.BtnTbCellsBLeftAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsBLeftAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsBLeftAli.Name = "BtnTbCellsBLeftAli"
        '
        'BtnTbCellsBCenterAli
        '
        Me.BtnTbCellsBCenterAli.Glyph = CType(resources.GetObject("BtnTbCellsBCenterAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsBCenterAli.Id = 220
        Me.BtnTbCellsBCenterAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsBCenterAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsBCenterAli.Name = "BtnTbCellsBCenterAli"
        '
        'BtnTbCellsBRightAli
        '
        Me.BtnTbCellsBRightAli.Glyph = CType(resources.GetObject("BtnTbCellsBRightAli.Glyph"), System.Drawing.Image)
        Me.BtnTbCellsBRightAli.Id = 221
        Me.BtnTbCellsBRightAli.LargeGlyph = CType(resources.GetObject("BtnTbCellsBRightAli.LargeGlyph"), System.Drawing.Image)
        Me.BtnTbCellsBRightAli.Name = "BtnTbCellsBRightAli"
        '
        'mnuTools
        '
        Me.mnuTools.Caption = "&Tools"
        Me.mnuTools.Id = 230
        Me.mnuTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.iSpellCheck), New DevExpress.XtraBars.LinkPersistInfo(Me.iSpellAUT), New DevExpress.XtraBars.LinkPersistInfo(Me.mSpellLng)})
        Me.mnuTools.Name = "mnuTools"
        '
        'iSpellCheck
        '
        Me.iSpellCheck.Caption = "&Spelling"
        Me.iSpellCheck.Glyph = CType(resources.GetObject("iSpellCheck.Glyph"), System.Drawing.Image)
        Me.iSpellCheck.Id = 228
        Me.iSpellCheck.LargeGlyph = CType(resources.GetObject("iSpellCheck.LargeGlyph"), System.Drawing.Image)
        Me.iSpellCheck.Name = "iSpellCheck"
        '
        'iSpellAUT
        '
        Me.iSpellAUT.Caption = "Enable Auto SpellCheck"
        Me.iSpellAUT.Checked = True
        Me.iSpellAUT.Glyph = CType(resources.GetObject("iSpellAUT.Glyph"), System.Drawing.Image)
        Me.iSpellAUT.Id = 229
        Me.iSpellAUT.LargeGlyph = CType(resources.GetObject("iSpellAUT.LargeGlyph"), System.Drawing.Image)
        Me.iSpellAUT.Name = "iSpellAUT"
        '
        'mSpellLng
        '
        Me.mSpellLng.Caption = "Language"
        Me.mSpellLng.Id = 241
        Me.mSpellLng.Name = "mSpellLng"
        '
        'StatusBar
        '
        Me.StatusBar.BarName = "Status bar"
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnZoom), New DevExpress.XtraBars.LinkPersistInfo(Me.zoomTrackBar), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnNextPage), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrevPage)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = "Status bar"
        '
        'BtnZoom
        '
        Me.BtnZoom.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BtnZoom.Caption = "100%"
        Me.BtnZoom.Id = 30
        Me.BtnZoom.Name = "BtnZoom"
        '
        'zoomTrackBar
        '
        Me.zoomTrackBar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.zoomTrackBar.Caption = "zoomTrackBar"
        Me.zoomTrackBar.Edit = Me.RepositoryItemZoomTrackBar
        Me.zoomTrackBar.Id = 19
        Me.zoomTrackBar.Name = "zoomTrackBar"
        Me.zoomTrackBar.Width = 120
        '
        'RepositoryItemZoomTrackBar
        '
        Me.RepositoryItemZoomTrackBar.LargeChange = 10
        Me.RepositoryItemZoomTrackBar.Maximum = 500
        Me.RepositoryItemZoomTrackBar.Minimum = 10
        Me.RepositoryItemZoomTrackBar.Name = "RepositoryItemZoomTrackBar"
        Me.RepositoryItemZoomTrackBar.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        '
        'BtnNextPage
        '
        Me.BtnNextPage.Caption = "Next Page"
        Me.BtnNextPage.Glyph = CType(resources.GetObject("BtnNextPage.Glyph"), System.Drawing.Image)
        Me.BtnNextPage.Id = 83
        Me.BtnNextPage.LargeGlyph = CType(resources.GetObject("BtnNextPage.LargeGlyph"), System.Drawing.Image)
        Me.BtnNextPage.Name = "BtnNextPage"
        '
        'BtnPrevPage
        '
        Me.BtnPrevPage.Caption = "Previous Page"
        Me.BtnPrevPage.Glyph = CType(resources.GetObject("BtnPrevPage.Glyph"), System.Drawing.Image)
        Me.BtnPrevPage.Id = 84
        Me.BtnPrevPage.LargeGlyph = CType(resources.GetObject("BtnPrevPage.LargeGlyph"), System.Drawing.Image)
        Me.BtnPrevPage.Name = "BtnPrevPage"
        '
        'CommonBar
        '
        Me.CommonBar.DockCol = 0
        Me.CommonBar.DockRow = 1
        Me.CommonBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.CommonBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnNew), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnOpen), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSave), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnQuickPrint, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrintPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnCut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPaste), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnRedo), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnFind, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BtnReplace, False), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShFntForm, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShParaForm), New DevExpress.XtraBars.LinkPersistInfo(Me.iSpellCheck, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iSpellAUT), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPictureItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsertTable), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertHyperlinkItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertBookmarkItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.iEditPageHeader, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iEditPageFooter), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertPageBreakItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iInsertSymbol), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowWhitespaceItem1, True)})
        '
        'BtnShFntForm
        '
        Me.BtnShFntForm.Glyph = CType(resources.GetObject("BtnShFntForm.Glyph"), System.Drawing.Image)
        Me.BtnShFntForm.Id = 54
        Me.BtnShFntForm.LargeGlyph = CType(resources.GetObject("BtnShFntForm.LargeGlyph"), System.Drawing.Image)
        Me.BtnShFntForm.Name = "BtnShFntForm"
        '
        'BtnShParaForm
        '
        Me.BtnShParaForm.Glyph = CType(resources.GetObject("BtnShParaForm.Glyph"), System.Drawing.Image)
        Me.BtnShParaForm.Id = 74
        Me.BtnShParaForm.LargeGlyph = CType(resources.GetObject("BtnShParaForm.LargeGlyph"), System.Drawing.Image)
        Me.BtnShParaForm.Name = "BtnShParaForm"
        '
        'InsertPictureItem1
        '
        Me.InsertPictureItem1.Glyph = CType(resources.GetObject("InsertPictureItem1.Glyph"), System.Drawing.Image)
        Me.InsertPictureItem1.Id = 89
        Me.InsertPictureItem1.LargeGlyph = CType(resources.GetObject("InsertPictureItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPictureItem1.Name = "InsertPictureItem1"
        '
        'InsertHyperlinkItem1
        '
        Me.InsertHyperlinkItem1.Glyph = CType(resources.GetObject("InsertHyperlinkItem1.Glyph"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.Id = 91
        Me.InsertHyperlinkItem1.LargeGlyph = CType(resources.GetObject("InsertHyperlinkItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.Name = "InsertHyperlinkItem1"
        '
        'InsertBookmarkItem1
        '
        Me.InsertBookmarkItem1.Glyph = CType(resources.GetObject("InsertBookmarkItem1.Glyph"), System.Drawing.Image)
        Me.InsertBookmarkItem1.Id = 90
        Me.InsertBookmarkItem1.LargeGlyph = CType(resources.GetObject("InsertBookmarkItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertBookmarkItem1.Name = "InsertBookmarkItem1"
        '
        'InsertPageBreakItem1
        '
        Me.InsertPageBreakItem1.Glyph = CType(resources.GetObject("InsertPageBreakItem1.Glyph"), System.Drawing.Image)
        Me.InsertPageBreakItem1.Id = 87
        Me.InsertPageBreakItem1.LargeGlyph = CType(resources.GetObject("InsertPageBreakItem1.LargeGlyph"), System.Drawing.Image)
        Me.InsertPageBreakItem1.Name = "InsertPageBreakItem1"
        '
        'ToggleShowWhitespaceItem1
        '
        Me.ToggleShowWhitespaceItem1.Glyph = CType(resources.GetObject("ToggleShowWhitespaceItem1.Glyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.Id = 73
        Me.ToggleShowWhitespaceItem1.LargeGlyph = CType(resources.GetObject("ToggleShowWhitespaceItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.Name = "ToggleShowWhitespaceItem1"
        '
        'FontBar1
        '
        Me.FontBar1.DockCol = 0
        Me.FontBar1.DockRow = 2
        Me.FontBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.FontBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ComboStyle), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontNameItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontSizeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeIncreaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FontSizeDecreaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontColorItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeFontBackColorItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ClearFormattingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontBoldItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontItalicItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontUnderlineItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleUnderlineItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontStrikeoutItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontDoubleStrikeoutItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSuperscriptItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleFontSubscriptItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.ChangeTextCaseItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        '
        'ComboStyle
        '
        Me.ComboStyle.Edit = Me.RepositoryItemRichEditStyleEdit1
        Me.ComboStyle.Id = 75
        Me.ComboStyle.Name = "ComboStyle"
        Me.ComboStyle.Width = 100
        '
        'RepositoryItemRichEditStyleEdit1
        '
        Me.RepositoryItemRichEditStyleEdit1.AutoHeight = False
        Me.RepositoryItemRichEditStyleEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditStyleEdit1.Control = Me.DocMain
        Me.RepositoryItemRichEditStyleEdit1.Name = "RepositoryItemRichEditStyleEdit1"
        '
        'ChangeFontNameItem1
        '
        Me.ChangeFontNameItem1.Edit = Me.RepositoryItemFontEdit1
        Me.ChangeFontNameItem1.Id = 35
        Me.ChangeFontNameItem1.Name = "ChangeFontNameItem1"
        Me.ChangeFontNameItem1.Width = 150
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
        Me.ChangeFontSizeItem1.Id = 36
        Me.ChangeFontSizeItem1.Name = "ChangeFontSizeItem1"
        '
        'RepositoryItemRichEditFontSizeEdit1
        '
        Me.RepositoryItemRichEditFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit1.Control = Me.DocMain
        Me.RepositoryItemRichEditFontSizeEdit1.Name = "RepositoryItemRichEditFontSizeEdit1"
        '
        'FontSizeIncreaseItem1
        '
        Me.FontSizeIncreaseItem1.Glyph = CType(resources.GetObject("FontSizeIncreaseItem1.Glyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem1.Id = 51
        Me.FontSizeIncreaseItem1.LargeGlyph = CType(resources.GetObject("FontSizeIncreaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeIncreaseItem1.Name = "FontSizeIncreaseItem1"
        '
        'FontSizeDecreaseItem1
        '
        Me.FontSizeDecreaseItem1.Glyph = CType(resources.GetObject("FontSizeDecreaseItem1.Glyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem1.Id = 52
        Me.FontSizeDecreaseItem1.LargeGlyph = CType(resources.GetObject("FontSizeDecreaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.FontSizeDecreaseItem1.Name = "FontSizeDecreaseItem1"
        '
        'ChangeFontColorItem1
        '
        Me.ChangeFontColorItem1.Glyph = CType(resources.GetObject("ChangeFontColorItem1.Glyph"), System.Drawing.Image)
        Me.ChangeFontColorItem1.Id = 37
        Me.ChangeFontColorItem1.LargeGlyph = CType(resources.GetObject("ChangeFontColorItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontColorItem1.Name = "ChangeFontColorItem1"
        '
        'ChangeFontBackColorItem1
        '
        Me.ChangeFontBackColorItem1.Glyph = CType(resources.GetObject("ChangeFontBackColorItem1.Glyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem1.Id = 38
        Me.ChangeFontBackColorItem1.LargeGlyph = CType(resources.GetObject("ChangeFontBackColorItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeFontBackColorItem1.Name = "ChangeFontBackColorItem1"
        '
        'ClearFormattingItem1
        '
        Me.ClearFormattingItem1.Glyph = CType(resources.GetObject("ClearFormattingItem1.Glyph"), System.Drawing.Image)
        Me.ClearFormattingItem1.Id = 53
        Me.ClearFormattingItem1.LargeGlyph = CType(resources.GetObject("ClearFormattingItem1.LargeGlyph"), System.Drawing.Image)
        Me.ClearFormattingItem1.Name = "ClearFormattingItem1"
        '
        'ToggleFontBoldItem1
        '
        Me.ToggleFontBoldItem1.Glyph = CType(resources.GetObject("ToggleFontBoldItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem1.Id = 39
        Me.ToggleFontBoldItem1.LargeGlyph = CType(resources.GetObject("ToggleFontBoldItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontBoldItem1.Name = "ToggleFontBoldItem1"
        '
        'ToggleFontItalicItem1
        '
        Me.ToggleFontItalicItem1.Glyph = CType(resources.GetObject("ToggleFontItalicItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem1.Id = 40
        Me.ToggleFontItalicItem1.LargeGlyph = CType(resources.GetObject("ToggleFontItalicItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontItalicItem1.Name = "ToggleFontItalicItem1"
        '
        'ToggleFontUnderlineItem1
        '
        Me.ToggleFontUnderlineItem1.Glyph = CType(resources.GetObject("ToggleFontUnderlineItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem1.Id = 41
        Me.ToggleFontUnderlineItem1.LargeGlyph = CType(resources.GetObject("ToggleFontUnderlineItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontUnderlineItem1.Name = "ToggleFontUnderlineItem1"
        '
        'ToggleFontDoubleUnderlineItem1
        '
        Me.ToggleFontDoubleUnderlineItem1.Glyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem1.Id = 42
        Me.ToggleFontDoubleUnderlineItem1.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleUnderlineItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleUnderlineItem1.Name = "ToggleFontDoubleUnderlineItem1"
        '
        'ToggleFontStrikeoutItem1
        '
        Me.ToggleFontStrikeoutItem1.Glyph = CType(resources.GetObject("ToggleFontStrikeoutItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem1.Id = 43
        Me.ToggleFontStrikeoutItem1.LargeGlyph = CType(resources.GetObject("ToggleFontStrikeoutItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontStrikeoutItem1.Name = "ToggleFontStrikeoutItem1"
        '
        'ToggleFontDoubleStrikeoutItem1
        '
        Me.ToggleFontDoubleStrikeoutItem1.Glyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem1.Id = 44
        Me.ToggleFontDoubleStrikeoutItem1.LargeGlyph = CType(resources.GetObject("ToggleFontDoubleStrikeoutItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontDoubleStrikeoutItem1.Name = "ToggleFontDoubleStrikeoutItem1"
        '
        'ToggleFontSuperscriptItem1
        '
        Me.ToggleFontSuperscriptItem1.Glyph = CType(resources.GetObject("ToggleFontSuperscriptItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem1.Id = 45
        Me.ToggleFontSuperscriptItem1.LargeGlyph = CType(resources.GetObject("ToggleFontSuperscriptItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSuperscriptItem1.Name = "ToggleFontSuperscriptItem1"
        '
        'ToggleFontSubscriptItem1
        '
        Me.ToggleFontSubscriptItem1.Glyph = CType(resources.GetObject("ToggleFontSubscriptItem1.Glyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem1.Id = 46
        Me.ToggleFontSubscriptItem1.LargeGlyph = CType(resources.GetObject("ToggleFontSubscriptItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleFontSubscriptItem1.Name = "ToggleFontSubscriptItem1"
        '
        'ChangeTextCaseItem1
        '
        Me.ChangeTextCaseItem1.Glyph = CType(resources.GetObject("ChangeTextCaseItem1.Glyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem1.Id = 47
        Me.ChangeTextCaseItem1.LargeGlyph = CType(resources.GetObject("ChangeTextCaseItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        '
        'MakeTextUpperCaseItem1
        '
        Me.MakeTextUpperCaseItem1.Id = 48
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        '
        'MakeTextLowerCaseItem1
        '
        Me.MakeTextLowerCaseItem1.Id = 49
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        '
        'ToggleTextCaseItem1
        '
        Me.ToggleTextCaseItem1.Id = 50
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        '
        'ParagraphBar
        '
        Me.ParagraphBar.DockCol = 1
        Me.ParagraphBar.DockRow = 3
        Me.ParagraphBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.ParagraphBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentLeftItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentCenterItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentRightItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DecreaseIndentItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.IncreaseIndentItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.ChangeParagraphLineSpacingItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleBulletedListItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleNumberingListItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleMultiLevelListItem1)})
        '
        'ToggleParagraphAlignmentLeftItem1
        '
        Me.ToggleParagraphAlignmentLeftItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem1.Id = 55
        Me.ToggleParagraphAlignmentLeftItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentLeftItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentLeftItem1.Name = "ToggleParagraphAlignmentLeftItem1"
        '
        'ToggleParagraphAlignmentCenterItem1
        '
        Me.ToggleParagraphAlignmentCenterItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.Id = 56
        Me.ToggleParagraphAlignmentCenterItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        '
        'ToggleParagraphAlignmentRightItem1
        '
        Me.ToggleParagraphAlignmentRightItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.Id = 57
        Me.ToggleParagraphAlignmentRightItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        '
        'ToggleParagraphAlignmentJustifyItem1
        '
        Me.ToggleParagraphAlignmentJustifyItem1.Glyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.Glyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 58
        Me.ToggleParagraphAlignmentJustifyItem1.LargeGlyph = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        '
        'DecreaseIndentItem1
        '
        Me.DecreaseIndentItem1.Glyph = CType(resources.GetObject("DecreaseIndentItem1.Glyph"), System.Drawing.Image)
        Me.DecreaseIndentItem1.Id = 71
        Me.DecreaseIndentItem1.LargeGlyph = CType(resources.GetObject("DecreaseIndentItem1.LargeGlyph"), System.Drawing.Image)
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        '
        'IncreaseIndentItem1
        '
        Me.IncreaseIndentItem1.Glyph = CType(resources.GetObject("IncreaseIndentItem1.Glyph"), System.Drawing.Image)
        Me.IncreaseIndentItem1.Id = 72
        Me.IncreaseIndentItem1.LargeGlyph = CType(resources.GetObject("IncreaseIndentItem1.LargeGlyph"), System.Drawing.Image)
        Me.IncreaseIndentItem1.Name = "IncreaseIndentItem1"
        '
        'ChangeParagraphLineSpacingItem1
        '
        Me.ChangeParagraphLineSpacingItem1.Glyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.Glyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.Id = 59
        Me.ChangeParagraphLineSpacingItem1.LargeGlyph = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        '
        'SetSingleParagraphSpacingItem1
        '
        Me.SetSingleParagraphSpacingItem1.Id = 60
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        '
        'SetSesquialteralParagraphSpacingItem1
        '
        Me.SetSesquialteralParagraphSpacingItem1.Id = 61
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        '
        'SetDoubleParagraphSpacingItem1
        '
        Me.SetDoubleParagraphSpacingItem1.Id = 62
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        '
        'ShowLineSpacingFormItem1
        '
        Me.ShowLineSpacingFormItem1.Id = 63
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        '
        'AddSpacingBeforeParagraphItem1
        '
        Me.AddSpacingBeforeParagraphItem1.Id = 64
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        '
        'RemoveSpacingBeforeParagraphItem1
        '
        Me.RemoveSpacingBeforeParagraphItem1.Id = 65
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        '
        'AddSpacingAfterParagraphItem1
        '
        Me.AddSpacingAfterParagraphItem1.Id = 66
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        '
        'RemoveSpacingAfterParagraphItem1
        '
        Me.RemoveSpacingAfterParagraphItem1.Id = 67
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        '
        'ToggleBulletedListItem1
        '
        Me.ToggleBulletedListItem1.Glyph = CType(resources.GetObject("ToggleBulletedListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.Id = 68
        Me.ToggleBulletedListItem1.LargeGlyph = CType(resources.GetObject("ToggleBulletedListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        '
        'ToggleNumberingListItem1
        '
        Me.ToggleNumberingListItem1.Glyph = CType(resources.GetObject("ToggleNumberingListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.Id = 69
        Me.ToggleNumberingListItem1.LargeGlyph = CType(resources.GetObject("ToggleNumberingListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        '
        'ToggleMultiLevelListItem1
        '
        Me.ToggleMultiLevelListItem1.Glyph = CType(resources.GetObject("ToggleMultiLevelListItem1.Glyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.Id = 70
        Me.ToggleMultiLevelListItem1.LargeGlyph = CType(resources.GetObject("ToggleMultiLevelListItem1.LargeGlyph"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        '
        'ViewBar
        '
        Me.ViewBar.BarName = "View"
        Me.ViewBar.DockCol = 0
        Me.ViewBar.DockRow = 3
        Me.ViewBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.ViewBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.mnuPMargins, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.mnuPOrientation, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.mnuColumns, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPrintLayoutView, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnDraftView), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSimpleView), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnZoomOut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnZoomIn)})
        Me.ViewBar.Text = "Custom 8"
        '
        'CalculatorBar
        '
        Me.CalculatorBar.BarName = "Calculator"
        Me.CalculatorBar.DockCol = 1
        Me.CalculatorBar.DockRow = 1
        Me.CalculatorBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.CalculatorBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCalculator)})
        Me.CalculatorBar.Offset = 714
        Me.CalculatorBar.Text = "Calculator"
        '
        'BarCalculator
        '
        Me.BarCalculator.Caption = "Calculator"
        Me.BarCalculator.Edit = Me.RepositoryItemCalcEdit1
        Me.BarCalculator.EditValue = "0"
        Me.BarCalculator.Id = 110
        Me.BarCalculator.Name = "BarCalculator"
        Me.BarCalculator.Width = 80
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'TableBar
        '
        Me.TableBar.BarName = "Table"
        Me.TableBar.DockCol = 0
        Me.TableBar.DockRow = 1
        Me.TableBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.TableBar.FloatLocation = New System.Drawing.Point(306, 626)
        Me.TableBar.FloatSize = New System.Drawing.Size(350, 300)
        Me.TableBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTCellsShading), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuTBorders), New DevExpress.XtraBars.LinkPersistInfo(Me.ComboTBLineStyle, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ComboTBLineWeight), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTBColor), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuSelectTbElements, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowTbGridLines), New DevExpress.XtraBars.LinkPersistInfo(Me.MnuDeleteTbElements, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbRowAbove), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbRowBelow), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbColumnToLeft), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnInsTbColumnToRight), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowInsTbCellsForm), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnMergeTbCells, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnShowSplitTbCells), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSplitTb), New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopLeftAli, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopCentreAli), New DevExpress.XtraBars.LinkPersistInfo(Me.iTCTopRightAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMLeftAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMCenterAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsMRightAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBLeftAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBCenterAli), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTbCellsBRightAli)})
        Me.TableBar.Offset = 65
        Me.TableBar.OptionsBar.MultiLine = True
        Me.TableBar.Text = "Table"
        '
        'DocumentProtectionBar1
        '
        Me.DocumentProtectionBar1.DockCol = 2
        Me.DocumentProtectionBar1.DockRow = 3
        Me.DocumentProtectionBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.DocumentProtectionBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ProtectDocumentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeRangeEditingPermissionsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.UnprotectDocumentItem1)})
        Me.DocumentProtectionBar1.Offset = 512
        '
        'ProtectDocumentItem1
        '
        Me.ProtectDocumentItem1.Glyph = CType(resources.GetObject("ProtectDocumentItem1.Glyph"), System.Drawing.Image)
        Me.ProtectDocumentItem1.Id = 225
        Me.ProtectDocumentItem1.LargeGlyph = CType(resources.GetObject("ProtectDocumentItem1.LargeGlyph"), System.Drawing.Image)
        Me.ProtectDocumentItem1.Name = "ProtectDocumentItem1"
        '
        'ChangeRangeEditingPermissionsItem1
        '
        Me.ChangeRangeEditingPermissionsItem1.Glyph = CType(resources.GetObject("ChangeRangeEditingPermissionsItem1.Glyph"), System.Drawing.Image)
        Me.ChangeRangeEditingPermissionsItem1.Id = 226
        Me.ChangeRangeEditingPermissionsItem1.LargeGlyph = CType(resources.GetObject("ChangeRangeEditingPermissionsItem1.LargeGlyph"), System.Drawing.Image)
        Me.ChangeRangeEditingPermissionsItem1.Name = "ChangeRangeEditingPermissionsItem1"
        '
        'UnprotectDocumentItem1
        '
        Me.UnprotectDocumentItem1.Glyph = CType(resources.GetObject("UnprotectDocumentItem1.Glyph"), System.Drawing.Image)
        Me.UnprotectDocumentItem1.Id = 227
        Me.UnprotectDocumentItem1.LargeGlyph = CType(resources.GetObject("UnprotectDocumentItem1.LargeGlyph"), System.Drawing.Image)
        Me.UnprotectDocumentItem1.Name = "UnprotectDocumentItem1"
        '
        'HFBar
        '
        Me.HFBar.BarName = "Header and Footer"
        Me.HFBar.DockCol = 0
        Me.HFBar.DockRow = 4
        Me.HFBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.HFBar.FloatLocation = New System.Drawing.Point(313, 433)
        Me.HFBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.iInsPNo), New DevExpress.XtraBars.LinkPersistInfo(Me.iInsPCount), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPHeader, True), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPFooter), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoNHF), New DevExpress.XtraBars.LinkPersistInfo(Me.iGoPHF), New DevExpress.XtraBars.LinkPersistInfo(Me.iLnTPrev), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleDifferentFirstPageItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleDifferentOddAndEvenPagesItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ClosePageHeaderFooterItem1, True)})
        Me.HFBar.Text = "Header and Footer"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(884, 146)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 463)
        Me.barDockControlBottom.Size = New System.Drawing.Size(884, 99)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 146)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 317)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(884, 146)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 317)
        '
        'MnuTbInsert
        '
        Me.MnuTbInsert.Caption = "Insert"
        Me.MnuTbInsert.Id = 222
        Me.MnuTbInsert.Name = "MnuTbInsert"
        '
        'BtnPageSetup
        '
        Me.BtnPageSetup.Caption = "Pa&ge Setup..."
        Me.BtnPageSetup.Id = 224
        Me.BtnPageSetup.Name = "BtnPageSetup"
        '
        'CoreRichBarController
        '
        Me.CoreRichBarController.BarItems.Add(Me.BtnOpen)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSave)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSaveAs)
        Me.CoreRichBarController.BarItems.Add(Me.BtnQuickPrint)
        Me.CoreRichBarController.BarItems.Add(Me.BtnPrint)
        Me.CoreRichBarController.BarItems.Add(Me.BtnPrintPreview)
        Me.CoreRichBarController.BarItems.Add(Me.BtnUndo)
        Me.CoreRichBarController.BarItems.Add(Me.BtnRedo)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowHorizRuler)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowVertRuler)
        Me.CoreRichBarController.BarItems.Add(Me.BtnZoomOut)
        Me.CoreRichBarController.BarItems.Add(Me.BtnZoomIn)
        Me.CoreRichBarController.BarItems.Add(Me.BtnCut)
        Me.CoreRichBarController.BarItems.Add(Me.BtnCopy)
        Me.CoreRichBarController.BarItems.Add(Me.BtnPaste)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeFontNameItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeFontSizeItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeFontColorItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeFontBackColorItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontBoldItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontItalicItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontUnderlineItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontDoubleUnderlineItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontStrikeoutItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontDoubleStrikeoutItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontSuperscriptItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleFontSubscriptItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeTextCaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.MakeTextUpperCaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.MakeTextLowerCaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTextCaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.FontSizeIncreaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.FontSizeDecreaseItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ClearFormattingItem1)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShFntForm)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleParagraphAlignmentLeftItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleParagraphAlignmentCenterItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleParagraphAlignmentRightItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleParagraphAlignmentJustifyItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeParagraphLineSpacingItem1)
        Me.CoreRichBarController.BarItems.Add(Me.SetSingleParagraphSpacingItem1)
        Me.CoreRichBarController.BarItems.Add(Me.SetSesquialteralParagraphSpacingItem1)
        Me.CoreRichBarController.BarItems.Add(Me.SetDoubleParagraphSpacingItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ShowLineSpacingFormItem1)
        Me.CoreRichBarController.BarItems.Add(Me.AddSpacingBeforeParagraphItem1)
        Me.CoreRichBarController.BarItems.Add(Me.RemoveSpacingBeforeParagraphItem1)
        Me.CoreRichBarController.BarItems.Add(Me.AddSpacingAfterParagraphItem1)
        Me.CoreRichBarController.BarItems.Add(Me.RemoveSpacingAfterParagraphItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleBulletedListItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleNumberingListItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleMultiLevelListItem1)
        Me.CoreRichBarController.BarItems.Add(Me.DecreaseIndentItem1)
        Me.CoreRichBarController.BarItems.Add(Me.IncreaseIndentItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleShowWhitespaceItem1)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShParaForm)
        Me.CoreRichBarController.BarItems.Add(Me.ComboStyle)
        Me.CoreRichBarController.BarItems.Add(Me.BtnFind)
        Me.CoreRichBarController.BarItems.Add(Me.BtnReplace)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSimpleView)
        Me.CoreRichBarController.BarItems.Add(Me.BtnDraftView)
        Me.CoreRichBarController.BarItems.Add(Me.BtnPrintLayoutView)
        Me.CoreRichBarController.BarItems.Add(Me.InsertPageBreakItem1)
        Me.CoreRichBarController.BarItems.Add(Me.BtnInsertTable)
        Me.CoreRichBarController.BarItems.Add(Me.InsertPictureItem1)
        Me.CoreRichBarController.BarItems.Add(Me.InsertBookmarkItem1)
        Me.CoreRichBarController.BarItems.Add(Me.InsertHyperlinkItem1)
        Me.CoreRichBarController.BarItems.Add(Me.iEditPageHeader)
        Me.CoreRichBarController.BarItems.Add(Me.iEditPageFooter)
        Me.CoreRichBarController.BarItems.Add(Me.iInsPNo)
        Me.CoreRichBarController.BarItems.Add(Me.iInsPCount)
        Me.CoreRichBarController.BarItems.Add(Me.iInsertSymbol)
        Me.CoreRichBarController.BarItems.Add(Me.mnuPMargins)
        Me.CoreRichBarController.BarItems.Add(Me.SetNormalPageMargins)
        Me.CoreRichBarController.BarItems.Add(Me.SetNarrowPageMargins)
        Me.CoreRichBarController.BarItems.Add(Me.SetModeratePageMargins)
        Me.CoreRichBarController.BarItems.Add(Me.SetWidePageMargins)
        Me.CoreRichBarController.BarItems.Add(Me.mnuPOrientation)
        Me.CoreRichBarController.BarItems.Add(Me.SetPortraitPageOrientation)
        Me.CoreRichBarController.BarItems.Add(Me.SetLandscapePageOrientation)
        Me.CoreRichBarController.BarItems.Add(Me.mnuColumns)
        Me.CoreRichBarController.BarItems.Add(Me.SetOneColumn)
        Me.CoreRichBarController.BarItems.Add(Me.SetTwoColumns)
        Me.CoreRichBarController.BarItems.Add(Me.SetThreeColumns)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTCellsShading)
        Me.CoreRichBarController.BarItems.Add(Me.MnuTBorders)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsBottomBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsTopBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsLeftBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsRightBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ResetTableCellsAllBordersItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsAllBordersItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsOutsideBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsInsideBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsInsideHorizontalBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleTableCellsInsideVerticalBorderItem1)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowTbGridLines)
        Me.CoreRichBarController.BarItems.Add(Me.ComboTBLineStyle)
        Me.CoreRichBarController.BarItems.Add(Me.ComboTBLineWeight)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTBColor)
        Me.CoreRichBarController.BarItems.Add(Me.MnuSelectTbElements)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSelectTableCell)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSelectTableColumn)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSelectTableRow)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSelectTable)
        Me.CoreRichBarController.BarItems.Add(Me.MnuDeleteTbElements)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowDelTbCellsForm)
        Me.CoreRichBarController.BarItems.Add(Me.BtnDelTableColumns)
        Me.CoreRichBarController.BarItems.Add(Me.BtnDelTableRows)
        Me.CoreRichBarController.BarItems.Add(Me.BtnDeleteTable)
        Me.CoreRichBarController.BarItems.Add(Me.BtnInsTbRowAbove)
        Me.CoreRichBarController.BarItems.Add(Me.BtnInsTbRowBelow)
        Me.CoreRichBarController.BarItems.Add(Me.BtnInsTbColumnToLeft)
        Me.CoreRichBarController.BarItems.Add(Me.BtnInsTbColumnToRight)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowInsTbCellsForm)
        Me.CoreRichBarController.BarItems.Add(Me.BtnMergeTbCells)
        Me.CoreRichBarController.BarItems.Add(Me.BtnShowSplitTbCells)
        Me.CoreRichBarController.BarItems.Add(Me.BtnSplitTb)
        Me.CoreRichBarController.BarItems.Add(Me.iTCTopLeftAli)
        Me.CoreRichBarController.BarItems.Add(Me.iTCTopCentreAli)
        Me.CoreRichBarController.BarItems.Add(Me.iTCTopRightAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsMLeftAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsMCenterAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsMRightAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsBLeftAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsBCenterAli)
        Me.CoreRichBarController.BarItems.Add(Me.BtnTbCellsBRightAli)
        Me.CoreRichBarController.BarItems.Add(Me.ProtectDocumentItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ChangeRangeEditingPermissionsItem1)
        Me.CoreRichBarController.BarItems.Add(Me.UnprotectDocumentItem1)
        Me.CoreRichBarController.BarItems.Add(Me.iGoPHeader)
        Me.CoreRichBarController.BarItems.Add(Me.iGoPFooter)
        Me.CoreRichBarController.BarItems.Add(Me.iGoNHF)
        Me.CoreRichBarController.BarItems.Add(Me.iGoPHF)
        Me.CoreRichBarController.BarItems.Add(Me.iLnTPrev)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleDifferentFirstPageItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ToggleDifferentOddAndEvenPagesItem1)
        Me.CoreRichBarController.BarItems.Add(Me.ClosePageHeaderFooterItem1)
        Me.CoreRichBarController.RichEditControl = Me.DocMain
        '
        'CoreDicStorage
        '
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 12"
        Me.Bar1.DockCol = 3
        Me.Bar1.DockRow = 3
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mSkins)})
        Me.Bar1.Offset = 741
        Me.Bar1.Text = "Custom 12"
        '
        'mSkins
        '
        Me.mSkins.Caption = "Skins"
        Me.mSkins.Id = 242
        Me.mSkins.Name = "mSkins"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.DocMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Verbum"
        CType(Me.CoreBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditStyleEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoreRichBarController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
