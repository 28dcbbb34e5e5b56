' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): the tables of the
' RichEditControl. Written from the callers in src/.
' Mono's RichTextBox drops RTF table rows, so a table is kept as text: each row is a line "|cell|cell|",
' and the consecutive row lines make one table.
Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event SelectionChanged As EventHandler

        Private Const EmptyCell As String = vbTab

        Private Sub RegisterTableCommands()
            AddHandler mTextBox.SelectionChanged, Sub(s, e) RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            ' The control has the focus when its text box has it (the project's code then shows the table bar or not).
            AddHandler mTextBox.GotFocus, Sub(s, e) OnGotFocus(e)
            Commands("InsertTable") = Sub(v) InsertTable()
            Commands("InsertTableRowAbove") = Sub(v) EditTable(Sub(t)
                                                                   t.Rows.Insert(t.Row, NewRow(t.Rows(t.Row).Count))
                                                                   t.Row += 1
                                                               End Sub)
            Commands("InsertTableRowBelow") = Sub(v) EditTable(Sub(t) t.Rows.Insert(t.Row + 1, NewRow(t.Rows(t.Row).Count)))
            Commands("InsertTableColumnToLeft") = Sub(v) EditTable(Sub(t)
                                                                       t.Rows.ForEach(Sub(r) r.Insert(Math.Min(t.Col, r.Count), EmptyCell))
                                                                       t.Col += 1
                                                                   End Sub)
            Commands("InsertTableColumnToRight") = Sub(v) EditTable(Sub(t) t.Rows.ForEach(Sub(r) r.Insert(Math.Min(t.Col + 1, r.Count), EmptyCell)))
            Commands("DeleteTableRows") = Sub(v) EditTable(Sub(t) t.Rows.RemoveRange(t.Row, t.EndRow - t.Row + 1))
            Commands("DeleteTableColumns") = Sub(v) EditTable(Sub(t)
                                                                  Dim first = Math.Min(t.Col, t.EndCol), last = Math.Max(t.Col, t.EndCol)
                                                                  t.Rows.ForEach(Sub(r) r.RemoveRange(Math.Min(first, r.Count), Math.Max(0, Math.Min(last + 1, r.Count) - first)))
                                                              End Sub)
            Commands("DeleteTable") = Sub(v) EditTable(Sub(t) t.Rows.Clear())
            Commands("SelectTableCell") = Sub(v) SelectInTable(Function(t) {t.CellStart(t.Row, t.Col), t.CellStart(t.Row, t.Col) + t.Rows(t.Row)(t.Col).Length})
            Commands("SelectTableRow") = Sub(v) SelectInTable(Function(t) {t.CellStart(t.Row, 0) - 1, t.CellStart(t.EndRow + 1, 0) - 2})
            ' A text box selects one run of text: the column's run goes from its top cell to its bottom
            ' cell, so the column commands (delete columns) then act on that column alone.
            Commands("SelectTableColumn") = Sub(v) SelectInTable(Function(t)
                                                                     Dim last = t.Rows.Count - 1, col = Math.Min(t.Col, t.Rows(last).Count - 1)
                                                                     Return {t.CellStart(0, Math.Min(t.Col, t.Rows(0).Count - 1)), t.CellStart(last, col) + t.Rows(last)(col).Length}
                                                                 End Function)
            Commands("SelectTable") = Sub(v) SelectInTable(Function(t) {t.Start, t.Start + t.Length})
        End Sub

        Public Function IsSelectionInTable() As Boolean
            Return TextTable.AtCaret(mTextBox) IsNot Nothing
        End Function

        Private Shared Function NewRow(ByVal cells As Integer) As List(Of String)
            Return Enumerable.Repeat(EmptyCell, cells).ToList()
        End Function

        Private Sub InsertTable()
            If [ReadOnly] Then Return
            Dim size = InsertTableForm.Ask(FindForm())
            If size.IsEmpty Then Return
            Dim row = "|" & String.Join("|", NewRow(size.Width)) & "|"
            Dim table = String.Join(vbLf, Enumerable.Repeat(row, size.Height))
            Dim text = mTextBox.Text, at = mTextBox.SelectionStart, after = at + mTextBox.SelectedText.Length
            If at > 0 AndAlso text(at - 1) <> vbLf Then table = vbLf & table
            If after < text.Length AndAlso text(after) <> vbLf Then table &= vbLf
            ReplaceText(at, after - at, table, at + table.IndexOf("|"c) + 1)
        End Sub

        ''' <summary>Changes the rows and cells of the table under the caret and writes it back; a table left without cells goes.</summary>
        Private Sub EditTable(ByVal edit As Action(Of TextTable))
            Dim t = TextTable.AtCaret(mTextBox)
            If t Is Nothing OrElse [ReadOnly] Then Return
            edit(t)
            t.Rows.RemoveAll(Function(r) r.Count = 0)
            If t.Rows.Count = 0 Then
                Dim text = mTextBox.Text, start = t.Start, length = t.Length
                ' The table goes with one line break: the one after it, else the one before it.
                If start + length < text.Length Then
                    length += 1
                ElseIf start > 0 Then
                    start -= 1
                    length += 1
                End If
                ReplaceText(start, length, "", start)
                Return
            End If
            t.Row = Math.Min(t.Row, t.Rows.Count - 1)
            t.Col = Math.Min(t.Col, t.Rows(t.Row).Count - 1)
            Dim caret = t.CellStart(t.Row, t.Col)
            ReplaceText(t.Start, t.Length, String.Join(vbLf, t.Rows.Select(Function(r) "|" & String.Join("|", r) & "|")), caret)
        End Sub

        ''' <summary>Replaces a part of the text as one change that Undo takes back.</summary>
        Private Sub ReplaceText(ByVal start As Integer, ByVal length As Integer, ByVal text As String, ByVal caret As Integer)
            Change(Sub()
                       mTextBox.Select(start, length)
                       mTextBox.SelectedText = text
                       mTextBox.Select(caret, 0)
                   End Sub)
        End Sub

        Private Sub SelectInTable(ByVal range As Func(Of TextTable, Integer()))
            Dim t = TextTable.AtCaret(mTextBox)
            If t Is Nothing Then Return
            Dim r = range(t)
            mTextBox.Select(r(0), r(1) - r(0))
        End Sub

        ''' <summary>The table under the caret, read from the text, with the cells of the selection's start and end.</summary>
        Private Class TextTable
            Public Start, Length, Row, Col, EndRow, EndCol As Integer
            Public ReadOnly Rows As New List(Of List(Of String))

            Private Shared Function IsRow(ByVal line As String) As Boolean
                Return line.Length > 1 AndAlso line.StartsWith("|") AndAlso line.EndsWith("|")
            End Function

            ''' <summary>The cell of a row line that holds the given offset in it.</summary>
            Private Shared Function CellAt(ByVal line As String, ByVal offset As Integer) As Integer
                Dim cells = line.Count(Function(c) c = "|"c) - 1
                Return Math.Max(0, Math.Min(cells - 1, line.Substring(0, Math.Min(offset, line.Length)).Count(Function(c) c = "|"c) - 1))
            End Function

            ''' <summary>The offset in the text where a cell's text begins (a row past the last one gives the text after the table).</summary>
            Public Function CellStart(ByVal row As Integer, ByVal col As Integer) As Integer
                Dim at = Start
                For i = 0 To row - 1
                    at += Rows(i).Sum(Function(c) c.Length + 1) + 2
                Next
                Return at + 1 + If(row < Rows.Count, Rows(row).Take(col).Sum(Function(c) c.Length + 1), 0)
            End Function

            Public Shared Function AtCaret(ByVal box As RichTextBox) As TextTable
                Dim lines = box.Text.Split(ChrW(10))
                Dim starts(lines.Length - 1) As Integer
                For i = 1 To lines.Length - 1
                    starts(i) = starts(i - 1) + lines(i - 1).Length + 1
                Next
                Dim lineOf = Function(p As Integer) Array.FindLastIndex(starts, Function(s) s <= p)
                Dim a = lineOf(box.SelectionStart)
                If Not IsRow(lines(a)) Then Return Nothing
                Dim first = a, last = a
                While first > 0 AndAlso IsRow(lines(first - 1))
                    first -= 1
                End While
                While last < lines.Length - 1 AndAlso IsRow(lines(last + 1))
                    last += 1
                End While
                Dim t As New TextTable With {.Start = starts(first), .Length = starts(last) + lines(last).Length - starts(first), .Row = a - first}
                For i = first To last
                    Dim cells = lines(i).Split("|"c)
                    t.Rows.Add(cells.Skip(1).Take(cells.Length - 2).ToList())
                Next
                t.Col = CellAt(lines(a), box.SelectionStart - starts(a))
                ' Mono's SelectionLength counts each line break twice; the selected text has the true length.
                Dim q = box.SelectionStart + box.SelectedText.Length, b = Math.Min(lineOf(q), last)
                t.EndRow = b - first
                t.EndCol = CellAt(lines(b), q - starts(b))
                Return t
            End Function
        End Class
    End Class
End Namespace
