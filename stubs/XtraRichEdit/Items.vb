' Stand-in for DevExpress.XtraRichEdit.UI (the DevExpress suite can't be had here): the bar items
' that RichEditBarController joins to commands of its RichEditControl, and their default
' captions (the designer gives most of them none). Written from src/.
Imports DevExpress.XtraBars

Namespace DevExpress.XtraRichEdit.UI

    ''' <summary>The command of each item and its default caption.</summary>
    Friend Module CommandItems
        ''' <summary>
        ''' Captions are fixed English text here, unlike DevExpress, which takes its rich edit
        ''' captions from its localizer so that they follow the interface culture.
        ''' </summary>
        Private ReadOnly Captions As Dictionary(Of String, String) = (
            "AddSpacingAfterParagraph=Add Space After Paragraph|" &
            "AddSpacingBeforeParagraph=Add Space Before Paragraph|ChangeFontBackColor=Highlight Color...|" &
            "ChangeFontColor=Font Color...|ChangeFontName=Font|ChangeFontSize=Font Size|" &
            "ChangeParagraphLineSpacing=Line Spacing|ChangeRangeEditingPermissions=Range Editing Permissions|" &
            "ChangeSectionColumns=Columns|ChangeSectionPageMargins=Margins|" &
            "ChangeSectionPageOrientation=Orientation|ChangeStyle=Style|ChangeTableBorderColor=Pen Color|" &
            "ChangeTableBorderLineStyle=Line Style|ChangeTableBorderLineWeight=Line Weight|" &
            "ChangeTableBorders=Borders|ChangeTableCellsShading=Shading|ChangeTextCase=Change Case|" &
            "ClearFormatting=Clear Formatting|ClosePageHeaderFooter=Close Header and Footer|Copy=&Copy|Cut=Cu&t|" &
            "DecreaseIndent=Decrease Indent|DeleteTableColumns=Delete Columns|DeleteTableElements=Delete|" &
            "DeleteTable=Delete Table|DeleteTableRows=Delete Rows|EditPageFooter=Edit Page Footer|" &
            "EditPageHeader=Edit Page Header|FileOpen=&Open...|FileSaveAs=Save &As...|FileSave=&Save|" &
            "Find=&Find...|FontSizeDecrease=Shrink Font|FontSizeIncrease=Grow Font|" &
            "GoToNextHeaderFooter=Show Next|GoToPageFooter=Go to Footer|GoToPageHeader=Go to Header|" &
            "GoToPreviousHeaderFooter=Show Previous|IncreaseIndent=Increase Indent|InsertBookmark=Bookmark...|" &
            "InsertHyperlink=Hyperlink...|InsertPageBreak=Page Break|InsertPageCount=Page Count|" &
            "InsertPageNumber=Page Number|InsertPicture=Picture...|InsertSymbol=Symbol...|" &
            "InsertTableColumnToLeft=Insert Columns to the Left|" &
            "InsertTableColumnToRight=Insert Columns to the Right|InsertTable=Insert Table|" &
            "InsertTableRowAbove=Insert Rows Above|InsertTableRowBelow=Insert Rows Below|" &
            "MakeTextLowerCase=lowercase|MakeTextUpperCase=UPPERCASE|MergeTableCells=Merge Cells|Paste=&Paste|" &
            "Print=&Print...|PrintPreview=Print Pre&view|ProtectDocument=Protect Document|" &
            "QuickPrint=&Quick Print|Redo=&Redo|RemoveSpacingAfterParagraph=Remove Space After Paragraph|" &
            "RemoveSpacingBeforeParagraph=Remove Space Before Paragraph|Replace=R&eplace...|" &
            "ResetTableCellsAllBorders=No Border|SelectTableCell=Select Cell|SelectTableColumn=Select Column|" &
            "SelectTableElements=Select|SelectTable=Select Table|SelectTableRow=Select Row|" &
            "SetDoubleParagraphSpacing=2.0|SetLandscapePageOrientation=Landscape|" &
            "SetModerateSectionPageMargins=Moderate|SetNarrowSectionPageMargins=Narrow|" &
            "SetNormalSectionPageMargins=Normal|SetPortraitPageOrientation=Portrait|SetSectionOneColumn=One|" &
            "SetSectionThreeColumns=Three|SetSectionTwoColumns=Two|SetSesquialteralParagraphSpacing=1.5|" &
            "SetSingleParagraphSpacing=1.0|SetWideSectionPageMargins=Wide|" &
            "ShowDeleteTableCellsForm=Delete Cells...|ShowFontForm=Font...|" &
            "ShowInsertTableCellsForm=Insert Cells...|ShowLineSpacingForm=Line Spacing Options...|" &
            "ShowParagraphForm=Paragraph...|ShowSplitTableCellsForm=Split Cells...|SplitTable=Split Table|" &
            "SwitchToDraftView=Draft|SwitchToPrintLayoutView=Print Layout|SwitchToSimpleView=Simple|" &
            "ToggleBulletedList=Bullets|ToggleDifferentFirstPage=Different First Page|" &
            "ToggleDifferentOddAndEvenPages=Different Odd && Even Pages|ToggleFontBold=Bold|" &
            "ToggleFontDoubleStrikeout=Double Strikethrough|ToggleFontDoubleUnderline=Double Underline|" &
            "ToggleFontItalic=Italic|ToggleFontStrikeout=Strikethrough|ToggleFontSubscript=Subscript|" &
            "ToggleFontSuperscript=Superscript|ToggleFontUnderline=Underline|" &
            "ToggleLinkToPrevious=Link to Previous|ToggleMultiLevelList=Multilevel List|" &
            "ToggleNumberingList=Numbering|ToggleParagraphAlignmentCenter=Center|" &
            "ToggleParagraphAlignmentJustify=Justify|ToggleParagraphAlignmentLeft=Align Left|" &
            "ToggleParagraphAlignmentRight=Align Right|ToggleShowHorizontalRuler=Horizontal Ruler|" &
            "ToggleShowTableGridLines=View Gridlines|ToggleShowVerticalRuler=Vertical Ruler|" &
            "ToggleShowWhitespace=Show Whitespace|ToggleTableCellsAllBorders=All Borders|" &
            "ToggleTableCellsBottomBorder=Bottom Border|" &
            "ToggleTableCellsBottomCenterAlignment=Align Bottom Center|" &
            "ToggleTableCellsBottomLeftAlignment=Align Bottom Left|" &
            "ToggleTableCellsBottomRightAlignment=Align Bottom Right|ToggleTableCellsInsideBorder=Inside Borders|" &
            "ToggleTableCellsInsideHorizontalBorder=Inside Horizontal Border|" &
            "ToggleTableCellsInsideVerticalBorder=Inside Vertical Border|ToggleTableCellsLeftBorder=Left Border|" &
            "ToggleTableCellsMiddleCenterAlignment=Align Center|" &
            "ToggleTableCellsMiddleLeftAlignment=Align Center Left|" &
            "ToggleTableCellsMiddleRightAlignment=Align Center Right|" &
            "ToggleTableCellsOutsideBorder=Outside Borders|ToggleTableCellsRightBorder=Right Border|" &
            "ToggleTableCellsTopBorder=Top Border|ToggleTableCellsTopCenterAlignment=Align Top Center|" &
            "ToggleTableCellsTopLeftAlignment=Align Top Left|ToggleTableCellsTopRightAlignment=Align Top Right|" &
            "ToggleTextCase=tOGGLE cASE|Undo=&Undo|UnprotectDocument=Unprotect Document|ZoomIn=Zoom In|" &
            "ZoomOut=Zoom Out").Split("|"c).Select(Function(e) e.Split("="c)).ToDictionary(Function(p) p(0), Function(p) p(1))

        ''' <summary>The command that an item runs: its type name less "Item".</summary>
        Friend Function CommandName(ByVal item As BarItem) As String
            Dim name = item.GetType().Name
            Return If(name.EndsWith("Item"), name.Substring(0, name.Length - 4), name)
        End Function

        Friend Function DefaultCaption(ByVal item As BarItem) As String
            Dim caption As String = Nothing
            Return If(Captions.TryGetValue(CommandName(item), caption), caption, "")
        End Function
    End Module

    Public Class AddSpacingAfterParagraphItem : Inherits BarButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits BarButtonItem : End Class
    Public Class ChangeFontBackColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits BarEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits BarEditItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits BarSubItem : End Class
    Public Class ChangeRangeEditingPermissionsItem : Inherits BarButtonItem : End Class
    Public Class ChangeSectionColumnsItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionPageMarginsItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionPageOrientationItem : Inherits BarSubItem : End Class
    Public Class ChangeStyleItem : Inherits BarEditItem : End Class
    Public Class ChangeTableBorderColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeTableBorderLineStyleItem : Inherits BarEditItem : End Class
    Public Class ChangeTableBorderLineWeightItem : Inherits BarEditItem : End Class
    Public Class ChangeTableBordersItem : Inherits BarSubItem : End Class
    Public Class ChangeTableCellsShadingItem : Inherits BarButtonItem : End Class
    Public Class ChangeTextCaseItem : Inherits BarSubItem : End Class
    Public Class ClearFormattingItem : Inherits BarButtonItem : End Class
    Public Class ClosePageHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class CopyItem : Inherits BarButtonItem : End Class
    Public Class CutItem : Inherits BarButtonItem : End Class
    Public Class DecreaseIndentItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableColumnsItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableElementsItem : Inherits BarSubItem : End Class
    Public Class DeleteTableItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableRowsItem : Inherits BarButtonItem : End Class
    Public Class EditPageFooterItem : Inherits BarButtonItem : End Class
    Public Class EditPageHeaderItem : Inherits BarButtonItem : End Class
    Public Class FileOpenItem : Inherits BarButtonItem : End Class
    Public Class FileSaveAsItem : Inherits BarButtonItem : End Class
    Public Class FileSaveItem : Inherits BarButtonItem : End Class
    Public Class FindItem : Inherits BarButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits BarButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits BarButtonItem : End Class
    Public Class GoToNextHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class GoToPageFooterItem : Inherits BarButtonItem : End Class
    Public Class GoToPageHeaderItem : Inherits BarButtonItem : End Class
    Public Class GoToPreviousHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class IncreaseIndentItem : Inherits BarButtonItem : End Class
    Public Class InsertBookmarkItem : Inherits BarButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits BarButtonItem : End Class
    Public Class InsertPageBreakItem : Inherits BarButtonItem : End Class
    Public Class InsertPageCountItem : Inherits BarButtonItem : End Class
    Public Class InsertPageNumberItem : Inherits BarButtonItem : End Class
    Public Class InsertPictureItem : Inherits BarButtonItem : End Class
    Public Class InsertSymbolItem : Inherits BarButtonItem : End Class
    Public Class InsertTableColumnToLeftItem : Inherits BarButtonItem : End Class
    Public Class InsertTableColumnToRightItem : Inherits BarButtonItem : End Class
    Public Class InsertTableItem : Inherits BarButtonItem : End Class
    Public Class InsertTableRowAboveItem : Inherits BarButtonItem : End Class
    Public Class InsertTableRowBelowItem : Inherits BarButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits BarButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits BarButtonItem : End Class
    Public Class MergeTableCellsItem : Inherits BarButtonItem : End Class
    Public Class PasteItem : Inherits BarButtonItem : End Class
    Public Class PrintItem : Inherits BarButtonItem : End Class
    Public Class PrintPreviewItem : Inherits BarButtonItem : End Class
    Public Class ProtectDocumentItem : Inherits BarButtonItem : End Class
    Public Class QuickPrintItem : Inherits BarButtonItem : End Class
    Public Class RedoItem : Inherits BarButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits BarButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits BarButtonItem : End Class
    Public Class ReplaceItem : Inherits BarButtonItem : End Class
    Public Class ResetTableCellsAllBordersItem : Inherits BarButtonItem : End Class
    Public Class SelectTableCellItem : Inherits BarButtonItem : End Class
    Public Class SelectTableColumnItem : Inherits BarButtonItem : End Class
    Public Class SelectTableElementsItem : Inherits BarSubItem : End Class
    Public Class SelectTableItem : Inherits BarButtonItem : End Class
    Public Class SelectTableRowItem : Inherits BarButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetLandscapePageOrientationItem : Inherits BarButtonItem : End Class
    Public Class SetModerateSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetNarrowSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetNormalSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetPortraitPageOrientationItem : Inherits BarButtonItem : End Class
    Public Class SetSectionOneColumnItem : Inherits BarButtonItem : End Class
    Public Class SetSectionThreeColumnsItem : Inherits BarButtonItem : End Class
    Public Class SetSectionTwoColumnsItem : Inherits BarButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetWideSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class ShowDeleteTableCellsFormItem : Inherits BarButtonItem : End Class
    Public Class ShowFontFormItem : Inherits BarButtonItem : End Class
    Public Class ShowInsertTableCellsFormItem : Inherits BarButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits BarButtonItem : End Class
    Public Class ShowParagraphFormItem : Inherits BarButtonItem : End Class
    Public Class ShowSplitTableCellsForm : Inherits BarButtonItem : End Class
    Public Class SplitTableItem : Inherits BarButtonItem : End Class
    Public Class SwitchToDraftViewItem : Inherits BarCheckItem : End Class
    Public Class SwitchToPrintLayoutViewItem : Inherits BarCheckItem : End Class
    Public Class SwitchToSimpleViewItem : Inherits BarCheckItem : End Class
    Public Class ToggleBulletedListItem : Inherits BarCheckItem : End Class
    Public Class ToggleDifferentFirstPageItem : Inherits BarCheckItem : End Class
    Public Class ToggleDifferentOddAndEvenPagesItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontBoldItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontDoubleStrikeoutItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontDoubleUnderlineItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontItalicItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits BarCheckItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits BarCheckItem : End Class
    Public Class ToggleLinkToPreviousItem : Inherits BarCheckItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits BarCheckItem : End Class
    Public Class ToggleNumberingListItem : Inherits BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits BarCheckItem : End Class
    Public Class ToggleShowHorizontalRulerItem : Inherits BarCheckItem : End Class
    Public Class ToggleShowTableGridLinesItem : Inherits BarCheckItem : End Class
    Public Class ToggleShowVerticalRulerItem : Inherits BarCheckItem : End Class
    Public Class ToggleShowWhitespaceItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsAllBordersItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsBottomBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsBottomCenterAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsBottomLeftAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsBottomRightAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsInsideBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsInsideHorizontalBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsInsideVerticalBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsLeftBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleCenterAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleLeftAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleRightAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsOutsideBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsRightBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsTopBorderItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsTopCenterAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsTopLeftAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTableCellsTopRightAlignmentItem : Inherits BarCheckItem : End Class
    Public Class ToggleTextCaseItem : Inherits BarCheckItem : End Class
    Public Class UndoItem : Inherits BarButtonItem : End Class
    Public Class UnprotectDocumentItem : Inherits BarButtonItem : End Class
    Public Class ZoomInItem : Inherits BarButtonItem : End Class
    Public Class ZoomOutItem : Inherits BarButtonItem : End Class
End Namespace

Namespace DevExpress.XtraRichEdit.UI
    Public Class CommonBar : Inherits Bar : End Class
    Public Class FontBar : Inherits Bar : End Class
    Public Class ParagraphBar : Inherits Bar : End Class
    Public Class DocumentProtectionBar : Inherits Bar : End Class
End Namespace
