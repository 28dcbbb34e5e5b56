' Stand-in for DevExpress.XtraSpellChecker (the DevExpress suite can't be had here): a spell
' checker over a RichEditControl's words, with Hunspell dictionaries read by WeCantSpell.Hunspell.
' Written from the callers in src/.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit

Namespace DevExpress.XtraSpellChecker

    Public Enum SpellCheckMode
        OnDemand
        AsYouType
    End Enum

    ''' <summary>
    ''' OptionsSpelling has no members in this stub, unlike the DevExpress class, which carries
    ''' settings such as which kinds of words to ignore.
    ''' </summary>
    Public Class OptionsSpelling
    End Class

    Public Class SpellCheckerUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(ByVal exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SpellCheckerUnhandledExceptionEventHandler(ByVal sender As Object, ByVal e As SpellCheckerUnhandledExceptionEventArgs)

    ''' <summary>
    ''' Checks the words of its control against the loaded dictionaries of its Culture: on demand
    ''' with a dialog per unknown word, or as the user types by a red wavy line under each.
    ''' </summary>
    Public Class SpellChecker
        Inherits Component

        Private Shared ReadOnly WordPattern As New Regex("'?\p{L}+(?:['\u2019]\p{L}+)*")
        Private mCulture As CultureInfo = CultureInfo.CurrentCulture
        Private mMode As SpellCheckMode
        Private mParent As Control
        Private mBox As RichTextBox
        Private mMarks As New List(Of Match)
        Private ReadOnly mPainter As New MarkPainter With {.Owner = Me}
        Private WithEvents mTimer As New Timer With {.Interval = 300}

        Public Event UnhandledException As SpellCheckerUnhandledExceptionEventHandler

        Public Property Culture As CultureInfo
            Get
                Return mCulture
            End Get
            Set(ByVal value As CultureInfo)
                mCulture = value
                Remark()
            End Set
        End Property

        Public Property SpellCheckMode As SpellCheckMode
            Get
                Return mMode
            End Get
            Set(ByVal value As SpellCheckMode)
                mMode = value
                Remark()
            End Set
        End Property

        ''' <summary>The control whose words are marked as the user types.</summary>
        Public Property ParentContainer As Control
            Get
                Return mParent
            End Get
            Set(ByVal value As Control)
                mParent = value
                Attach(value)
            End Set
        End Property

        ''' <summary>The words marked now as misspelt (none when checking on demand).</summary>
        Friend ReadOnly Property MarkedWords As IEnumerable(Of String)
            Get
                Return mMarks.Select(Function(m) m.Value)
            End Get
        End Property

        ''' <summary>
        ''' The body is empty in this stub, so no menu appears. In DevExpress this call gives the
        ''' control a context menu that offers suggestions for a misspelt word.
        ''' </summary>
        Public Sub SetShowSpellCheckMenu(ByVal control As Control, ByVal value As Boolean)
        End Sub

        ''' <summary>
        ''' The body is empty in this stub, so the options passed are ignored. DevExpress applies
        ''' them to the checking of that control.
        ''' </summary>
        Public Sub SetSpellCheckerOptions(ByVal control As Control, ByVal options As OptionsSpelling)
        End Sub

        ''' <summary>
        ''' Walks the control's words; each unknown one is selected and offered in the spelling
        ''' dialog. Without a loaded dictionary for Culture, raises UnhandledException.
        ''' </summary>
        Public Sub Check(ByVal control As Control)
            Attach(control)
            Dim dictionaries = SharedDictionaryStorage.LoadedFor(mCulture)
            If dictionaries.Count = 0 Then
                Dim ex As New NotLoadedDictionaryException("No dictionary is loaded for the language " & mCulture.DisplayName & ".")
                Dim e As New SpellCheckerUnhandledExceptionEventArgs(ex)
                RaiseEvent UnhandledException(Me, e)
                If Not e.Handled Then Throw ex
                Return
            End If
            Dim custom = dictionaries.OfType(Of SpellCheckerCustomDictionary)().FirstOrDefault()
            Dim position = 0
            Dim hideSelection = mBox.HideSelection
            mBox.HideSelection = False
            Dim answer = DialogResult.None
            Do While answer <> DialogResult.Cancel
                Dim word = Misspelt(mBox.Text, position, dictionaries).FirstOrDefault()
                If word Is Nothing Then Exit Do
                mBox.Select(word.Index, word.Length)
                mBox.ScrollToCaret()
                Dim suggestions = dictionaries.SelectMany(Function(d) d.Suggest(word.Value)).Distinct().Take(10).ToList()
                position = word.Index + word.Length
                Using dialog As New SpellingForm()
                    answer = dialog.Ask(mBox.FindForm(), word.Value, suggestions, custom IsNot Nothing)
                    If answer = DialogResult.Yes Then
                        mBox.SelectedText = dialog.Replacement
                        position = word.Index + dialog.Replacement.Length
                    ElseIf answer = DialogResult.Retry Then
                        custom.AddWord(word.Value)
                    End If
                End Using
            Loop
            mBox.HideSelection = hideSelection
            Remark()
            If answer <> DialogResult.Cancel Then MessageBox.Show(mBox.FindForm(), "The spelling check is complete.", "Spelling")
        End Sub

        Private Shared Function Misspelt(ByVal text As String, ByVal start As Integer, ByVal dictionaries As List(Of SpellCheckerDictionaryBase)) As IEnumerable(Of Match)
            Return WordPattern.Matches(text, start).Cast(Of Match)().Where(Function(m) Not Known(m.Value, dictionaries))
        End Function

        ''' <summary>A word with a leading apostrophe (Afrikaans 'n) passes also without it.</summary>
        Private Shared Function Known(ByVal word As String, ByVal dictionaries As List(Of SpellCheckerDictionaryBase)) As Boolean
            Return dictionaries.Any(Function(d) d.Contains(word)) OrElse (word.StartsWith("'") AndAlso Known(word.Substring(1), dictionaries))
        End Function

        Private Sub Attach(ByVal control As Control)
            Dim box = If(TryCast(control, RichEditControl)?.RichTextBox, TryCast(control, RichTextBox))
            If box Is mBox OrElse box Is Nothing Then Return
            If mBox IsNot Nothing Then
                RemoveHandler mBox.TextChanged, AddressOf OnTextChanged
                RemoveHandler mBox.HandleCreated, AddressOf OnHandleCreated
                RemoveHandler mBox.HandleDestroyed, AddressOf OnHandleDestroyed
                mPainter.ReleaseHandle()
            End If
            mBox = box
            AddHandler box.TextChanged, AddressOf OnTextChanged
            AddHandler box.HandleCreated, AddressOf OnHandleCreated
            AddHandler box.HandleDestroyed, AddressOf OnHandleDestroyed
            If box.IsHandleCreated Then OnHandleCreated(box, EventArgs.Empty)
            Remark()
        End Sub

        Private Sub OnHandleCreated(ByVal sender As Object, ByVal e As EventArgs)
            mPainter.AssignHandle(mBox.Handle)
        End Sub

        Private Sub OnHandleDestroyed(ByVal sender As Object, ByVal e As EventArgs)
            mPainter.ReleaseHandle()
        End Sub

        ''' <summary>Typing moves the words: the old marks go, new ones follow after a short pause.</summary>
        Private Sub OnTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            mMarks.Clear()
            Remark()
        End Sub

        Private Sub Remark()
            mTimer.Stop()
            mTimer.Start()
        End Sub

        ''' <summary>Finds the words to mark; none when checking on demand or without dictionaries.</summary>
        Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
            mTimer.Stop()
            If mBox Is Nothing OrElse mBox.IsDisposed Then Return
            Dim dictionaries = SharedDictionaryStorage.LoadedFor(mCulture)
            Dim marks = If(mMode = SpellCheckMode.AsYouType AndAlso dictionaries.Count > 0, Misspelt(mBox.Text, 0, dictionaries).ToList(), New List(Of Match))
            If marks.Count = 0 AndAlso mMarks.Count = 0 Then Return
            mMarks = marks
            mBox.Invalidate()
        End Sub

        ''' <summary>Draws a red wavy line under each marked word that is in view.</summary>
        Private Sub PaintMarks()
            If mMarks.Count = 0 Then Return
            Dim height = mBox.Font.Height
            Dim first = mBox.GetCharIndexFromPosition(Point.Empty)
            Dim last = mBox.GetCharIndexFromPosition(New Point(mBox.ClientSize.Width, mBox.ClientSize.Height))
            Using g = mBox.CreateGraphics()
                For Each word In mMarks.Where(Function(w) w.Index + w.Length >= first AndAlso w.Index <= last)
                    Dim left = mBox.GetPositionFromCharIndex(word.Index)
                    Dim right = mBox.GetPositionFromCharIndex(word.Index + word.Length)
                    If right.Y <> left.Y OrElse right.X <= left.X Then right = New Point(mBox.GetPositionFromCharIndex(word.Index + word.Length - 1).X + height \ 2, left.Y)
                    Dim y = left.Y + height - 1
                    Dim points As New List(Of Point)
                    For x = left.X To right.X Step 2
                        points.Add(New Point(x, y + If((x - left.X) Mod 4 = 0, 0, 2)))
                    Next
                    If points.Count > 1 Then g.DrawLines(Pens.Red, points.ToArray())
                Next
            End Using
        End Sub

        ''' <summary>Paints the marks after the text box has painted itself.</summary>
        Private Class MarkPainter
            Inherits NativeWindow
            Friend Owner As SpellChecker
            Protected Overrides Sub WndProc(ByRef m As Message)
                MyBase.WndProc(m)
                If m.Msg = &HF Then Owner.PaintMarks()
            End Sub
        End Class

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                mTimer.Dispose()
                mPainter.ReleaseHandle()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
