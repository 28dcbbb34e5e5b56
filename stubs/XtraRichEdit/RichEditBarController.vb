' Stand-in for DevExpress.XtraRichEdit.UI.RichEditBarController (the DevExpress suite can't be had
' here): joins each registered bar item to a command of its RichEditControl. Written from src/.
Imports DevExpress.XtraBars

Namespace DevExpress.XtraRichEdit.UI
    Public Class RichEditBarController
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>The items joined to the control; an item added without a caption gets its default one.</summary>
        Public ReadOnly Property BarItems As System.Collections.ObjectModel.Collection(Of BarItem) = New ItemCollection()
        Public Property RichEditControl As RichEditControl
        ''' <summary>True while a command runs or the items are shown the state, so their changes aren't run as commands.</summary>
        Private mBusy As Boolean
        Private mPending As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' Joins each item to the command named by its type less "Item": a click runs it, and an
        ''' edit item runs it with its new EditValue. Items whose work a RichTextBox can't do are
        ''' shown disabled. The items then show the state of the selection and the view.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If RichEditControl Is Nothing Then Return
            For Each item In BarItems
                Dim command = CommandName(item)
                If Unsupported.Contains(command) Then
                    item.Enabled = False
                ElseIf TypeOf item Is BarEditItem Then
                    AddHandler DirectCast(item, BarEditItem).EditValueChanged, Sub(s, e) If Not mBusy Then Run(command, DirectCast(s, BarEditItem).EditValue)
                Else
                    AddHandler item.ItemClick, Sub(s, e) Run(command, Nothing)
                End If
            Next
            AddHandler RichEditControl.RichTextBox.SelectionChanged, AddressOf OnSelectionChanged
            AddHandler RichEditControl.StateChanged, Sub(s, e) ShowState()
            ShowState()
        End Sub

        ''' <summary>
        ''' Shows the new selection's state once the selection is complete: a Mono RichTextBox raises
        ''' SelectionChanged halfway through Select (the start moved, not yet the length).
        ''' </summary>
        Private Sub OnSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim box = RichEditControl.RichTextBox
            If mBusy OrElse mPending OrElse Not box.IsHandleCreated Then Return
            mPending = True
            box.BeginInvoke(New MethodInvoker(Sub()
                                                  mPending = False
                                                  If Not box.IsDisposed Then ShowState()
                                              End Sub))
        End Sub

        Private Sub Run(ByVal command As String, ByVal value As Object)
            Busy(Sub() RichEditControl.RunCommand(command, value))
            ShowState()
        End Sub

        ''' <summary>Checks the check items and fills the edit items as the control's States say.</summary>
        Private Sub ShowState()
            Busy(Sub()
                     For Each item In BarItems
                         Dim state As Func(Of Object) = Nothing
                         If Not item.Enabled OrElse Not RichEditControl.States.TryGetValue(CommandName(item), state) Then Continue For
                         If TypeOf item Is BarCheckItem Then DirectCast(item, BarCheckItem).Checked = CBool(state()) Else DirectCast(item, BarEditItem).EditValue = state()
                     Next
                 End Sub)
        End Sub

        Private Sub Busy(ByVal work As Action)
            Dim was = mBusy
            mBusy = True
            Try
                work()
            Finally
                mBusy = was
            End Try
        End Sub

        Private Class ItemCollection
            Inherits System.Collections.ObjectModel.Collection(Of BarItem)
            Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItem)
                If item.Caption = "" Then item.Caption = DefaultCaption(item)
                MyBase.InsertItem(index, item)
            End Sub
        End Class

        ''' <summary>Commands that need a page-layout engine, which a RichTextBox lacks.</summary>
        Private Shared ReadOnly Unsupported As New HashSet(Of String)((
            "ToggleFontDoubleUnderline ToggleFontDoubleStrikeout ChangeFontBackColor ToggleFontSuperscript ToggleFontSubscript " &
            "ToggleParagraphAlignmentJustify ChangeParagraphLineSpacing SetSingleParagraphSpacing " &
            "SetSesquialteralParagraphSpacing SetDoubleParagraphSpacing ShowLineSpacingForm " &
            "AddSpacingBeforeParagraph RemoveSpacingBeforeParagraph AddSpacingAfterParagraph RemoveSpacingAfterParagraph " &
            "ToggleBulletedList ToggleNumberingList ToggleMultiLevelList DecreaseIndent IncreaseIndent " &
            "ToggleShowWhitespace ShowParagraphForm ChangeStyle ToggleShowHorizontalRuler ToggleShowVerticalRuler " &
            "InsertPageBreak InsertPicture InsertBookmark InsertHyperlink InsertSymbol InsertPageNumber InsertPageCount " &
            "ChangeSectionColumns SetSectionOneColumn SetSectionTwoColumns SetSectionThreeColumns " &
            "ChangeTableBorders ResetTableCellsAllBorders ToggleTableCellsAllBorders ToggleTableCellsOutsideBorder " &
            "ToggleTableCellsInsideBorder ToggleTableCellsInsideHorizontalBorder ToggleTableCellsInsideVerticalBorder " &
            "ToggleTableCellsTopBorder ToggleTableCellsBottomBorder ToggleTableCellsLeftBorder ToggleTableCellsRightBorder " &
            "ChangeTableCellsShading ChangeTableBorderLineStyle ChangeTableBorderLineWeight ChangeTableBorderColor " &
            "ToggleShowTableGridLines ToggleTableCellsTopLeftAlignment ToggleTableCellsTopCenterAlignment " &
            "ToggleTableCellsTopRightAlignment ToggleTableCellsMiddleLeftAlignment ToggleTableCellsMiddleCenterAlignment " &
            "ToggleTableCellsMiddleRightAlignment ToggleTableCellsBottomLeftAlignment ToggleTableCellsBottomCenterAlignment " &
            "ToggleTableCellsBottomRightAlignment ShowInsertTableCellsForm ShowDeleteTableCellsForm ShowSplitTableCellsForm " &
            "SplitTable MergeTableCells ChangeRangeEditingPermissions ToggleLinkToPrevious ToggleDifferentFirstPage " &
            "ToggleDifferentOddAndEvenPages").Split(" "c))
    End Class
End Namespace
