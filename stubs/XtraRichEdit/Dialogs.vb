' Stand-in for the find and replace form of DevExpress.XtraRichEdit (the DevExpress suite can't be
' had here): a plain modeless dialog of its own that searches the control's RichTextBox.
Namespace DevExpress.XtraRichEdit
    Friend Class FindReplaceForm
        Inherits Form

        Private ReadOnly mControl As RichEditControl
        Private ReadOnly mBox As RichTextBox
        Private ReadOnly mFind As New TextBox() With {.Name = "FindText", .Location = New Point(100, 12), .Width = 200}
        Private ReadOnly mReplace As New TextBox() With {.Name = "ReplaceText", .Location = New Point(100, 42), .Width = 200}

        ''' <summary>Shows the control's dialog (one at a time), for finding or also replacing.</summary>
        Friend Shared Sub Open(ByVal control As RichEditControl, ByVal replace As Boolean)
            For Each f In Application.OpenForms.OfType(Of FindReplaceForm)().ToArray()
                f.Close()
            Next
            Dim dialog As New FindReplaceForm(control, replace)
            dialog.StartPosition = FormStartPosition.Manual
            dialog.Location = control.PointToScreen(New Point((control.Width - dialog.Width) \ 2, 20))
            dialog.Show(control.FindForm())
        End Sub

        Private Sub New(ByVal control As RichEditControl, ByVal replace As Boolean)
            mControl = control
            mBox = control.RichTextBox
            Text = If(replace, "Replace", "Find")
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            ClientSize = New Size(420, If(replace, 135, 75))
            mFind.Text = mBox.SelectedText
            Controls.Add(New Label() With {.Text = "Find what:", .Location = New Point(10, 15), .AutoSize = True})
            Controls.Add(mFind)
            If replace Then
                Controls.Add(New Label() With {.Text = "Replace with:", .Location = New Point(10, 45), .AutoSize = True})
                Controls.Add(mReplace)
            End If
            AddButton("Find Next", 0, AddressOf FindNext)
            If replace Then
                AddButton("Replace", 1, AddressOf ReplaceOne)
                AddButton("Replace All", 2, AddressOf ReplaceAll)
            End If
            AddButton("Close", If(replace, 3, 1), AddressOf Close)
        End Sub

        Private Sub AddButton(ByVal caption As String, ByVal row As Integer, ByVal click As Action)
            Dim button As New Button() With {.Text = caption, .Name = caption.Replace(" ", ""), .Location = New Point(315, 10 + row * 30), .Width = 95}
            If row = 0 Then AcceptButton = button
            AddHandler button.Click, Sub(s, e) click()
            Controls.Add(button)
        End Sub

        ''' <summary>Selects the next match after the selection, going round to the start.</summary>
        Private Sub FindNext()
            If mFind.Text = "" Then Return
            Dim at = IndexOf(mBox.SelectionStart + mBox.SelectedText.Length)
            If at < 0 Then at = IndexOf(0)
            If at < 0 Then
                MessageBox.Show(Me, "The search item was not found.", Text)
                Return
            End If
            mBox.Select(at, mFind.Text.Length)
            mBox.ScrollToCaret()
        End Sub

        Private Function IndexOf(ByVal start As Integer) As Integer
            ' The search always ignores case by the current culture and also matches inside words.
            ' This stub has none of the match case, whole word or regular expression options of
            ' the DevExpress Find and Replace dialog.
            Return mBox.Text.IndexOf(mFind.Text, Math.Min(start, mBox.TextLength), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Function IsMatch() As Boolean
            Return mFind.Text <> "" AndAlso String.Equals(mBox.SelectedText, mFind.Text, StringComparison.CurrentCultureIgnoreCase)
        End Function

        ''' <summary>Replaces the selected match, then finds the next one.</summary>
        Private Sub ReplaceOne()
            If mBox.ReadOnly Then Return
            If IsMatch() Then mControl.Change(Sub() mBox.SelectedText = mReplace.Text)
            FindNext()
        End Sub

        Private Sub ReplaceAll()
            If mBox.ReadOnly OrElse mFind.Text = "" Then Return
            mControl.Change(Sub()
                                Dim at = IndexOf(0)
                                Do While at >= 0
                                    mBox.Select(at, mFind.Text.Length)
                                    mBox.SelectedText = mReplace.Text
                                    at = IndexOf(at + mReplace.Text.Length)
                                Loop
                            End Sub)
        End Sub
    End Class
End Namespace
