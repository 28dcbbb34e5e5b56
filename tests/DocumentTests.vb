Imports System.Drawing
Imports System.IO

''' <summary>Header and footer, tables, protection, page setup and printing, run on DocMain as a user runs them.</summary>
Public Class DocumentTests
    <Fact>
    Public Sub HeaderAndFooterAreEditedApartFromTheBodyAndKeptUntilNew()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Body" & vbLf
            ' The whole body is selected before the header is opened, which must still leave the
            ' body intact, as the later asserts show.
            form.BtnSelectAll.PerformClick()
            form.iEditPageHeader.PerformClick()
            Assert.True(form.HFBar.Visible)
            Assert.Equal("", box.Text)
            box.SelectedText = "Head"
            ' The name ends in .txt so that Save As writes plain text, which the next assert
            ' compares exactly.
            Dim saved = Path.GetTempFileName() & ".txt"
            Modal.Answer(Sub(d) Modal.TypeFileName(d, saved))
            form.BtnSaveAs.PerformClick() ' the body, while the header is edited
            ' While the header is being edited, Save As still writes the body, not the header text
            ' in the box.
            Assert.Equal("Body" & vbLf, File.ReadAllText(saved))
            File.Delete(saved)
            form.iGoPFooter.PerformClick()
            box.SelectedText = "Foot"
            ' iGoPHF leads from the footer back to the header, so the box shows "Head" again.
            form.iGoPHF.PerformClick()
            Assert.Equal("Head", box.Text)
            form.ClosePageHeaderFooterItem1.PerformClick()
            Assert.False(form.HFBar.Visible)
            ' Closing the header and footer bar brings back the body unchanged.
            Assert.Equal("Body" & vbLf, box.Text)
            form.iEditPageFooter.PerformClick()
            Assert.Equal("Foot", box.Text)
            ' New also clears the header, so the header opened afterwards is empty.
            form.BtnNew.PerformClick()
            Assert.False(form.HFBar.Visible)
            form.iEditPageHeader.PerformClick()
            Assert.Equal("", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TableBarFollowsTheCaretAndRowsColumnsAndTableChange()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            ' Tabs are removed so that only the pipes framing the cells and the cell text are
            ' compared. A 2×2 table with "a" in its first cell reads "|a||" then "|||".
            Dim table = Function() box.Text.Replace(vbTab, "")
            Assert.False(form.TableBar.Visible)
            box.SelectedText = "Intro"
            ' The insert-table dialog is accepted as it opens, which gives the 2×2 table that the
            ' next assert shows.
            Modal.Answer(Sub(d) d.AcceptButton.PerformClick())
            form.BtnInsertTable.PerformClick()
            box.SelectedText = "a"
            Assert.Equal("Intro" & vbLf & "|a||" & vbLf & "|||", table())
            Assert.True(form.TableBar.Visible)
            ' Index 2 lies in "Intro", so the table bar hides. Index 8 lies past "Intro" and its
            ' line break (6 characters), inside the table, so the bar shows again.
            box.Select(2, 0)
            Assert.False(form.TableBar.Visible)
            box.Select(8, 0)
            Assert.True(form.TableBar.Visible)
            form.BtnInsTbColumnToRight.PerformClick()
            form.BtnInsTbRowAbove.PerformClick()
            ' A column to the right and a row above the caret's cell make 3 rows of 3 cells, and
            ' "a" moves to the middle row.
            Assert.Equal("Intro" & vbLf & "||||" & vbLf & "|a|||" & vbLf & "||||", table())
            form.BtnSelectTableColumn.PerformClick()
            form.BtnDelTableColumns.PerformClick()
            form.BtnSelectTableRow.PerformClick()
            Assert.Equal("|" & vbTab & "|" & vbTab & "|", box.SelectedText)
            form.BtnDelTableRows.PerformClick()
            ' Deleting the selected column and then the selected row leaves 2 rows of 2 empty
            ' cells.
            Assert.Equal("Intro" & vbLf & "|||" & vbLf & "|||", table())
            form.BtnDeleteTable.PerformClick()
            Assert.Equal("Intro", box.Text)
            Assert.False(form.TableBar.Visible)
            ' Undo takes back only the table deletion, not the earlier table edits.
            form.BtnUndo.PerformClick() ' one table command at a time
            Assert.Equal("Intro" & vbLf & "|||" & vbLf & "|||", table())
        End Using
    End Sub

    <Fact>
    Public Sub ProtectMakesTheDocumentReadOnlyAndGreysSpellingUntilUnprotect()
        Using form = AppStart.StartMainForm()
            Document(form).SelectedText = "abc"
            form.ProtectDocumentItem1.PerformClick()
            Assert.True(Document(form).ReadOnly)
            ' Both spelling items must be disabled, because OrElse is False only when each operand
            ' is False.
            Assert.False(form.iSpellCheck.Enabled OrElse form.iSpellAUT.Enabled)
            ' Undo while the document is protected must leave the text as it is.
            form.BtnUndo.PerformClick()
            Assert.Equal("abc", Document(form).Text)
            form.UnprotectDocumentItem1.PerformClick()
            Assert.False(Document(form).ReadOnly)
            ' After unprotecting, undo works again and takes back the typed "abc".
            form.BtnUndo.PerformClick()
            Assert.Equal("", Document(form).Text)
            Assert.True(form.iSpellCheck.Enabled AndAlso form.iSpellAUT.Enabled)
        End Using
    End Sub

    ''' <summary>Whether any pixel of the area is dark (printed).</summary>
    Private Shared Function Ink(ByVal page As Bitmap, ByVal area As Rectangle) As Boolean
        For x = area.Left To area.Right - 1
            For y = area.Top To area.Bottom - 1
                ' Only the red channel is tested. Black text has R near 0, and a white page has
                ' 255.
                If page.GetPixel(x, y).R < 128 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PreviewShowsHeaderBodyAndFooterOnPagesOfThePageSetup()
        Using form = AppStart.StartMainForm()
            Dim box = Document(form)
            box.SelectedText = "Body text"
            form.iEditPageHeader.PerformClick()
            box.SelectedText = "Head"
            form.iGoPFooter.PerformClick()
            box.SelectedText = "Foot"
            form.ClosePageHeaderFooterItem1.PerformClick()
            form.SetNarrowPageMargins.PerformClick()
            form.SetLandscapePageOrientation.PerformClick()
            Dim page As Bitmap = Nothing
            Modal.Answer(Sub(d)
                             ' A copy of the preview image is kept so the page can still be read
                             ' after the dialog is closed.
                             page = CType(d.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of PictureBox)().Single().Image.Clone(), Bitmap)
                             d.Close()
                         End Sub)
            form.BtnPrintPreview.PerformClick()
            ' Landscape orientation makes the page wider than it is tall.
            Assert.True(page.Width > page.Height)
            ' The left 50 pixels stay blank: that is the margin. The three bands that follow are
            ' expected to hold the header, the body and the footer.
            Assert.False(Ink(page, New Rectangle(0, 0, 50, page.Height)))
            Assert.True(Ink(page, New Rectangle(50, 0, 200, 50)))
            Assert.True(Ink(page, New Rectangle(50, 50, 200, 40)))
            Assert.True(Ink(page, New Rectangle(50, page.Height - 50, 200, 50)))
        End Using
    End Sub

    <Fact>
    Public Sub PrintWithNoPrinterReachesTheUserAsAMessage()
        Using form = AppStart.StartMainForm()
            Dim message As String = Nothing
            Modal.Answer(Sub(d)
                             ' The inner answer is registered while the print dialog is open. It
                             ' takes the message box that follows OK and records its text.
                             Modal.Answer(Sub(b)
                                              message = Modal.MessageText(b)
                                              b.Close()
                                          End Sub)
                             d.AcceptButton.PerformClick()
                         End Sub)
            form.BtnPrint.PerformClick()
            Assert.Equal("No printers are installed.", message)
        End Using
    End Sub
End Class
