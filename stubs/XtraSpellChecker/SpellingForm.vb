' Stand-in for DevExpress.XtraSpellChecker (the DevExpress suite can't be had here): the plain
' dialog that the spell check shows for each unknown word. Written from the callers in src/.
Namespace DevExpress.XtraSpellChecker

    ''' <summary>
    ''' Shows one unknown word with its suggestions. The answer is the dialog result: Change is Yes,
    ''' Ignore is Ignore, Add is Retry, Cancel is Cancel.
    ''' </summary>
    Friend Class SpellingForm
        Inherits Form
        Private ReadOnly mWord As New TextBox With {.ReadOnly = True, .Location = New Point(12, 28), .Width = 220}
        Private ReadOnly mChangeTo As New TextBox With {.Location = New Point(12, 76), .Width = 220}
        Private ReadOnly mSuggestions As New ListBox With {.Location = New Point(12, 124), .Size = New Size(220, 110)}
        Private ReadOnly mAdd As Button

        Public Sub New()
            Text = "Spelling"
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(340, 250)
            Controls.Add(New Label With {.Text = "Not in dictionary:", .Location = New Point(12, 8), .AutoSize = True})
            Controls.Add(New Label With {.Text = "Change to:", .Location = New Point(12, 56), .AutoSize = True})
            Controls.Add(New Label With {.Text = "Suggestions:", .Location = New Point(12, 104), .AutoSize = True})
            Controls.AddRange({mWord, mChangeTo, mSuggestions})
            AcceptButton = AddButton("&Change", DialogResult.Yes, 28)
            AddButton("&Ignore", DialogResult.Ignore, 60)
            mAdd = AddButton("&Add", DialogResult.Retry, 92)
            CancelButton = AddButton("Cancel", DialogResult.Cancel, 140)
            AddHandler mSuggestions.SelectedIndexChanged, Sub() If mSuggestions.SelectedItem IsNot Nothing Then mChangeTo.Text = mSuggestions.SelectedItem.ToString()
            AddHandler mSuggestions.DoubleClick, Sub() DialogResult = DialogResult.Yes
        End Sub

        Private Function AddButton(ByVal caption As String, ByVal result As DialogResult, ByVal top As Integer) As Button
            Dim button As New Button With {.Text = caption, .DialogResult = result, .Location = New Point(248, top), .Width = 80}
            Controls.Add(button)
            Return button
        End Function

        ''' <summary>The text that Change puts in place of the word.</summary>
        Friend ReadOnly Property Replacement As String
            Get
                Return mChangeTo.Text
            End Get
        End Property

        Friend Function Ask(ByVal owner As IWin32Window, ByVal word As String, ByVal suggestions As IList(Of String), ByVal canAdd As Boolean) As DialogResult
            mWord.Text = word
            mSuggestions.Items.AddRange(suggestions.ToArray())
            mChangeTo.Text = If(suggestions.Count > 0, suggestions(0), word)
            If suggestions.Count > 0 Then mSuggestions.SelectedIndex = 0
            mAdd.Enabled = canAdd
            Return ShowDialog(owner)
        End Function
    End Class
End Namespace
