Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>The editing commands of the menus and bars, run on DocMain as a user runs them.</summary>
Public Class EditingTests
    ''' <summary>The editors that the bars host (font size combo, zoom track bar).</summary>
    Private Shared Function Hosted(Of T As Control)(ByVal form As Verbum.frmMain) As IEnumerable(Of T)
        ' Only control hosts placed directly on a strip are found. Editors inside drop-down menus
        ' are not searched.
        Return {form.barDockControlTop, form.barDockControlBottom}.SelectMany(Function(d) d.Controls.OfType(Of ToolStrip)()) _
            .SelectMany(Function(s) s.Items.OfType(Of ToolStripControlHost)()).Select(Function(h) h.Control).OfType(Of T)()
    End Function

    Private Shared Function All(ByVal control As Control) As IEnumerable(Of Control)
        ' The result is depth-first: each child is followed by all of its own descendants.
        Return control.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    ''' <summary>Keys pressed in the document: Mono's RichTextBox leaves to itself those its KeyDown doesn't handle.</summary>
    Private Shared Function Press(ByVal box As RichTextBox, ByVal keys As Keys) As Boolean
        Dim e As New KeyEventArgs(keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        ' Handled tells whether the program took the key itself rather than leaving it to the box.
        Return e.Handled
    End Function

    <Fact>
    Public Sub NewEmptiesTextAndFormatting()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Some text"
            box.SelectAll()
            form.ToggleFontBoldItem1.PerformClick()
            form.ToggleParagraphAlignmentCenterItem1.PerformClick()
            form.BtnNew.PerformClick()
            Assert.Equal("", box.Text)
            form.BtnUndo.PerformClick() ' nothing to take back in a new document
            Assert.Equal("", box.Text)
            box.SelectedText = "new"
            box.Select(0, 3)
            ' After New, text typed anew has neither the old bold nor the old centring.
            Assert.False(box.SelectionFont.Bold)
            Assert.Equal(HorizontalAlignment.Left, box.SelectionAlignment)
        End Using
    End Sub

    <Fact>
    Public Sub OpenSaveAndSaveAsRtfAndPlainTextAndAFailingOpenReachesTheUser()
        ' A fresh random folder keeps the test's files apart. The folder is deleted at the end
        ' together with everything in it.
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim rtf = Path.Combine(dir, "doc.rtf"), txt = Path.Combine(dir, "doc.txt"), bad = Path.Combine(dir, "bad.rtf")
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Hello"
            Modal.Answer(Sub(d) Modal.TypeFileName(d, rtf))
            form.BtnSave.PerformClick() ' never saved: asks for a name
            box.SelectedText = " wörld"
            box.Select(0, 5)
            form.ToggleFontBoldItem1.PerformClick()
            form.BtnSave.PerformClick() ' named now: no dialog
            Assert.StartsWith("{\rtf", File.ReadAllText(rtf))
            Modal.Answer(Sub(d) Modal.TypeFileName(d, txt))
            form.BtnSaveAs.PerformClick()
            Assert.Equal("Hello wörld", File.ReadAllText(txt)) ' in UTF-8

            For Each again In {False, True} ' opened, saved and opened again: no line break added
                form.BtnNew.PerformClick()
                Modal.Answer(Sub(d) Modal.TypeFileName(d, rtf))
                form.BtnOpen.PerformClick()
                Assert.Equal("Hello wörld", box.Text)
                form.BtnSave.PerformClick()
            Next
            box.Select(0, 5)
            ' Bold on "Hello" survived two open-and-save rounds, and " wörld" stayed regular.
            Assert.True(box.SelectionFont.Bold)
            box.Select(6, 5)
            Assert.False(box.SelectionFont.Bold)

            ' The file ends in .rtf but holds plain text, so opening it fails. The error must
            ' reach the user, and the document must keep its text.
            File.WriteAllText(bad, "not rich text")
            Dim message As String = Nothing
            ' The outer answer types the name into the open dialog. The inner answer then takes
            ' the error message that the failed load shows.
            Modal.Answer(Sub(d)
                             Modal.Answer(Sub(m)
                                              message = Modal.MessageText(m)
                                              m.Close()
                                          End Sub)
                             Modal.TypeFileName(d, bad)
                         End Sub)
            form.BtnOpen.PerformClick()
            Assert.Contains("not a valid RTF", message)
            Assert.Equal("Hello wörld", box.Text)
        End Using
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub UndoRedoCutCopyPasteSelectAllFindAndReplace()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "one two"
            form.BtnUndo.PerformClick()
            Assert.Equal("", box.Text)
            form.BtnRedo.PerformClick()
            Assert.Equal("one two", box.Text)
            box.Select(0, 4)
            ' Cutting "one " from "one two" leaves "two". Pasting it at index 3, the end, gives
            ' "twoone ".
            form.BtnCut.PerformClick()
            Assert.Equal("two", box.Text)
            box.Select(3, 0)
            form.BtnPaste.PerformClick()
            Assert.Equal("twoone ", box.Text)
            box.Select(0, 3)
            form.BtnCopy.PerformClick()
            box.Select(7, 0)
            ' "two" is copied from the start and pasted at index 7, the end, giving "twoone two".
            form.BtnPaste.PerformClick()
            Assert.Equal("twoone two", box.Text)

            box.Select(0, 0)
            form.BtnFind.PerformClick()
            ' The Find window stays open after the click, so the test finds it among the open
            ' forms and does not use Modal.Answer.
            Dim find = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Find")
            find.Controls("FindText").Text = "TWO"
            ' Searching for "TWO" finds "two" at index 0, so the search ignores case. The next
            ' Find Next moves on to the match at index 7.
            CType(find.Controls("FindNext"), Button).PerformClick()
            Assert.Equal(0, box.SelectionStart)
            CType(find.Controls("FindNext"), Button).PerformClick()
            Assert.Equal(7, box.SelectionStart)
            Assert.Equal(3, box.SelectionLength)

            form.BtnReplace.PerformClick()
            Dim replace = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Replace")
            replace.Controls("FindText").Text = "two"
            replace.Controls("ReplaceText").Text = "2"
            CType(replace.Controls("ReplaceAll"), Button).PerformClick()
            ' Replace All changes both occurrences: "twoone two" becomes "2one 2".
            Assert.Equal("2one 2", box.Text)
            replace.Close()
            form.BtnUndo.PerformClick() ' changes made by code go back and forth too
            Assert.Equal("twoone two", box.Text)
            form.BtnRedo.PerformClick()
            Assert.Equal("2one 2", box.Text)
            box.AppendText(vbLf)
            form.BtnSelectAll.PerformClick() ' the text ends in a line break
            ' Select All must cover the final line break too.
            Assert.Equal(box.Text, box.SelectedText)
            form.BtnCut.PerformClick()
            Assert.Equal("", box.Text)
            form.BtnUndo.PerformClick() ' exactly the text before
            ' Undo of the cut restores the exact text, including its trailing break.
            Assert.Equal("2one 2" & vbLf, box.Text)
            box.Select(0, 2)
            form.BtnCopy.PerformClick()
            box.Select(6, 0) ' the end of the line before the last break; the keys run the commands
            ' "2o" was copied. Pasting at index 6 gives "2one 22o" followed by the break, and
            ' Shift+Insert at the end then appends "2o".
            Assert.True(Press(box, Keys.Control Or Keys.V))
            box.Select(box.TextLength, 0) ' the end of the text
            Press(box, Keys.Shift Or Keys.Insert)
            Assert.Equal("2one 22o" & vbLf & "2o", box.Text)
            ' Ctrl+Z takes back only the last paste. Ctrl+Y puts it back.
            Press(box, Keys.Control Or Keys.Z)
            Assert.Equal("2one 22o" & vbLf, box.Text)
            Press(box, Keys.Control Or Keys.Y)
            Assert.Equal("2one 22o" & vbLf & "2o", box.Text)

            form.BtnNew.PerformClick() ' typing, a command, typing: undone and redone
            box.SelectedText = "abc"
            form.BtnSelectAll.PerformClick()
            form.ToggleFontBoldItem1.PerformClick()
            box.Select(3, 0)
            box.SelectedText = "def"
            form.BtnUndo.PerformClick()
            ' The two undos take back the typing of "def" and the bold, in that order, and leave
            ' the first typing of "abc".
            form.BtnUndo.PerformClick()
            Assert.Equal("abc", box.Text)
            form.BtnRedo.PerformClick()
            form.BtnRedo.PerformClick()
            Assert.Equal("abcdef", box.Text)
            box.Select(0, 4)
            ' "d" was typed right after the bold run, so it is bold too, and still is after the
            ' redos.
            Assert.True(box.SelectionFont.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub FontBarFormatsTheSelection()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Hello World"
            box.Select(0, 5)
            For Each item In {form.ToggleFontBoldItem1, form.ToggleFontItalicItem1, form.ToggleFontUnderlineItem1, form.ToggleFontStrikeoutItem1}
                item.PerformClick()
            Next
            ' The four toggles add up, so the selection carries all four styles together.
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, box.SelectionFont.Style)
            box.Select(6, 0)
            ' DoEvents lets any update queued by the selection change run before Checked is read.
            ' Checked follows the bold at the caret.
            Application.DoEvents()
            Assert.False(form.ToggleFontBoldItem1.Checked)
            box.Select(0, 2)
            Application.DoEvents()
            Assert.True(form.ToggleFontBoldItem1.Checked)
            box.SelectAll() ' mixed: bold goes to all, then off all, other styles kept
            form.ToggleFontBoldItem1.PerformClick()
            box.Select(6, 5)
            ' The mixed selection first turns bold throughout, so "World", which was not bold,
            ' becomes bold.
            Assert.True(box.SelectionFont.Bold)
            box.SelectAll()
            form.ToggleFontBoldItem1.PerformClick()
            box.Select(0, 5)
            ' The second click removes only bold and keeps italic, underline and strikeout on
            ' "Hello".
            Assert.Equal(FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, box.SelectionFont.Style)

            box.Select(6, 5)
            Dim family = FontFamily.GenericSerif.Name
            form.ChangeFontNameItem1.EditValue = family
            ' Items.Contains compares with Equals, so the Single 20.0F matches only a combo that
            ' holds Single sizes, not Integer or Double ones.
            Hosted(Of ComboBox)(form).First(Function(c) c.Items.Contains(20.0F)).SelectedItem = 20.0F
            Assert.Equal(family, box.SelectionFont.Name)
            Assert.Equal(20.0F, box.SelectionFont.SizeInPoints)
            form.FontSizeIncreaseItem1.PerformClick()
            Assert.Equal(22.0F, box.SelectionFont.SizeInPoints)
            form.FontSizeDecreaseItem1.PerformClick()
            form.FontSizeDecreaseItem1.PerformClick()
            ' The size steps by 2 here: 20 becomes 22, then two decreases give 18.
            Assert.Equal(18.0F, box.SelectionFont.SizeInPoints)

            box.SelectAll()
            form.MakeTextUpperCaseItem1.PerformClick()
            Assert.Equal("HELLO WORLD", box.Text)
            form.MakeTextLowerCaseItem1.PerformClick()
            Assert.Equal("hello world", box.Text)
            box.Select(0, 5)
            form.ToggleTextCaseItem1.PerformClick()
            ' Toggle case on the lower-case "hello" gives "HELLO" and leaves "world" alone.
            Assert.Equal("HELLO world", box.Text)
            box.Select(6, 5)
            Assert.Equal(family, box.SelectionFont.Name) ' the case changes kept the formatting

            box.Select(0, 5)
            Modal.Answer(Sub(d) ' a click on the red of the colour dialog's base colours, then OK
                             ' The colour swatch is found by its type name and a non-public
                             ' property, read by reflection. ToArgb is compared because Color
                             ' equality also compares names, and a named Red would not equal the
                             ' same colour made from ARGB.
                             Dim red = All(d).First(Function(c) c.GetType().Name = "SmallColorControl" AndAlso CType(c.GetType().GetProperty("InternalColor", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(c), Color).ToArgb() = Color.Red.ToArgb())
                             ' OnClick is protected, so it is invoked by reflection to click the
                             ' swatch.
                             GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(red, {EventArgs.Empty})
                             d.Controls.OfType(Of Button)().First(Function(c) c.Text = "OK").PerformClick()
                         End Sub)
            form.ChangeFontColorItem1.PerformClick()
            Assert.Equal(Color.Red.ToArgb(), box.SelectionColor.ToArgb())
            Modal.Answer(Sub(d)
                             ' The font dialog's size list holds strings, so "14" is chosen as
                             ' text.
                             d.Controls.OfType(Of ListBox)().First(Function(l) l.Items.Contains("14")).SelectedItem = "14"
                             d.AcceptButton.PerformClick()
                         End Sub)
            form.BtnShFntForm.PerformClick()
            Assert.Equal(14.0F, box.SelectionFont.SizeInPoints)
            box.SelectAll()
            form.ClearFormattingItem1.PerformClick()
            box.Select(0, 5)
            ' Clear formatting brings the text back to the box's own font and fore colour.
            Assert.Equal(box.Font, box.SelectionFont)
            Assert.Equal(box.ForeColor.ToArgb(), box.SelectionColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub AlignLeftCenterRight()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Line"
            ' The tuples pair each alignment item with the alignment it should set.
            For Each pair In {(form.ToggleParagraphAlignmentCenterItem1, HorizontalAlignment.Center), (form.ToggleParagraphAlignmentRightItem1, HorizontalAlignment.Right), (form.ToggleParagraphAlignmentLeftItem1, HorizontalAlignment.Left)}
                pair.Item1.PerformClick()
                Assert.Equal(pair.Item2, box.SelectionAlignment)
                Assert.True(pair.Item1.Checked)
            Next
            ' The alignment items act as a group: after Left, Center is no longer checked.
            Assert.False(form.ToggleParagraphAlignmentCenterItem1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomTrackBarAndZoomInOutKeepDocumentTrackBarAndCaptionInStep()
        Using form = AppStart.StartMainForm()
            Dim track = Hosted(Of TrackBar)(form).Single()
            track.Value = 150 ' dragged
            ' A track bar value of 150 becomes a zoom factor of 1.5 in both the view and the box.
            Assert.Equal(1.5F, form.DocMain.ActiveView.ZoomFactor)
            Assert.Equal(1.5F, Document(form).ZoomFactor)
            Assert.Equal("150%", form.BtnZoom.Caption)
            form.BtnZoomIn.PerformClick()
            ' Zoom In adds 10 percent: 150 becomes 160. Two Zoom Outs give 140.
            Assert.Equal(160, track.Value)
            Assert.Equal("160%", form.BtnZoom.Caption)
            form.BtnZoomOut.PerformClick()
            form.BtnZoomOut.PerformClick()
            Assert.Equal(140, track.Value)
            Assert.Equal("140%", form.BtnZoom.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub EachViewKeepsItsOwnZoomStartingAt100()
        Using form = AppStart.StartMainForm()
            Assert.True(form.BtnPrintLayoutView.Checked)
            form.BtnZoomIn.PerformClick()
            form.BtnDraftView.PerformClick()
            Assert.True(form.BtnDraftView.Checked)
            Assert.False(form.BtnPrintLayoutView.Checked)
            ' Draft view starts at its own 100%, unaffected by the zoom-in made in print layout.
            Assert.Equal(1.0F, form.DocMain.ActiveView.ZoomFactor)
            Assert.Equal("100%", form.BtnZoom.Caption)
            form.BtnSimpleView.PerformClick()
            Assert.Equal(1.0F, form.DocMain.ActiveView.ZoomFactor)
            form.BtnPrintLayoutView.PerformClick()
            ' Print layout kept its own 110%, the 100% it started at plus one zoom-in.
            Assert.Equal(1.1F, form.DocMain.ActiveView.ZoomFactor)
            Assert.Equal("110%", form.BtnZoom.Caption)
            Assert.False(form.BtnSimpleView.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ItemsShowCaptionsAndThoseARichTextBoxCannotServeAreDisabledAndOnlyThose()
        Using form = AppStart.StartMainForm()
            ' Each bar item must show a caption, even where the designer gave none.
            Assert.All(form.CoreRichBarController.BarItems, Sub(i) Assert.NotEqual("", i.Caption))
            Assert.Equal("&Save", form.BtnSave.Caption) ' the designer gave none
            Assert.Equal("Open...", form.BtnOpen.Caption) ' the designer's
            Dim disabled As DevExpress.XtraBars.BarItem() = {form.ToggleFontSuperscriptItem1, form.ToggleFontDoubleUnderlineItem1, form.ChangeFontBackColorItem1,
                form.ToggleParagraphAlignmentJustifyItem1, form.ToggleBulletedListItem1, form.IncreaseIndentItem1, form.ComboStyle,
                form.BtnShowHorizRuler, form.InsertPictureItem1, form.iInsPNo, form.ToggleTableCellsAllBordersItem1, form.BtnMergeTbCells,
                form.BtnShowSplitTbCells, form.iTCTopLeftAli, form.ChangeRangeEditingPermissionsItem1, form.iLnTPrev}
            Assert.All(disabled, Sub(i) Assert.False(i.Enabled))
            form.ToggleFontSuperscriptItem1.PerformClick()
            ' A click on a disabled toggle must not check it.
            Assert.False(form.ToggleFontSuperscriptItem1.Checked)
            Dim enabled = form.CoreRichBarController.BarItems.Where(Function(i) i.Enabled).ToList()
            ' Exactly 70 bar items are disabled, so any item added or enabled changes this count.
            Assert.Equal(form.CoreRichBarController.BarItems.Count - 70, enabled.Count)
            Assert.Contains(form.ToggleFontBoldItem1, enabled)
            Assert.Contains(form.ChangeTextCaseItem1, enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FormattingAcrossLinesStaysInTheSelectionAndKeepsEachRunsStyle()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "one" & vbLf & "two" & vbLf & "three"
            box.Select(4, 2)
            form.ToggleFontItalicItem1.PerformClick()
            ' In "one\ntwo\nthree", index 4 is the "t" of two, index 8 is the "t" of three, and
            ' index 9 is the "h".
            box.Select(0, 9) ' to the "t" of three, over two line breaks and a mixed line
            form.ToggleFontBoldItem1.PerformClick()
            Dim styles = Enumerable.Range(0, box.TextLength).Select(Function(i)
                                                                        box.Select(i, 1)
                                                                        Return box.SelectionFont.Style
                                                                    End Function).ToArray()
            ' The "t" of two keeps its italic and gains bold, the "o" at index 6 is bold only, and
            ' index 9 lies past the selection, so it stays regular.
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic, styles(4))
            Assert.Equal(FontStyle.Bold, styles(6))
            Assert.Equal(FontStyle.Bold, styles(8))
            Assert.Equal(FontStyle.Regular, styles(9))
        End Using
    End Sub
End Class
