' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): a rich text
' control that wraps a WinForms RichTextBox, the real text engine here. Written from src/.
Imports System.IO

Namespace DevExpress.XtraRichEdit

    Public Class RichEditUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(ByVal exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub RichEditUnhandledExceptionEventHandler(ByVal sender As Object, ByVal e As RichEditUnhandledExceptionEventArgs)

    Public Class HeaderFooterEditingEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub HeaderFooterEditingEventHandler(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)

    ''' <summary>A view of the document (print layout, draft, simple) with its own zoom.</summary>
    Public Class RichEditView
        Private ReadOnly mControl As RichEditControl
        Private mZoomFactor As Single = 1.0F

        Friend Sub New(ByVal control As RichEditControl)
            mControl = control
        End Sub

        ''' <summary>The zoom of this view; the document shows it while this is the active view.</summary>
        Public Property ZoomFactor As Single
            Get
                Return mZoomFactor
            End Get
            Set(ByVal value As Single)
                If value = mZoomFactor Then Return
                mZoomFactor = value
                If mControl.ActiveView Is Me Then mControl.ShowZoom()
            End Set
        End Property
    End Class

    Partial Public Class RichEditControl
        Inherits UserControl

        Public Event UnhandledException As RichEditUnhandledExceptionEventHandler
        Public Event ZoomChanged As EventHandler
        ''' <summary>Raised when a state that bar items show changes outside the selection (the view).</summary>
        Friend Event StateChanged As EventHandler

        Private ReadOnly mTextBox As New RichTextBox() With {.Dock = DockStyle.Fill, .HideSelection = False}
        Private mActiveView As RichEditView
        Private mFileName As String
        ''' <summary>The documents (RTF, selection, text) before the changes that code made (Undo) and after those undone (Redo).</summary>
        Private ReadOnly mUndo As New Stack(Of Tuple(Of String, Integer, Integer, String)), mRedo As New Stack(Of Tuple(Of String, Integer, Integer, String))
        Private mChanging As Boolean

        ''' <summary>The sizes of the font size combo, which grow and shrink font step through.</summary>
        Friend Shared ReadOnly FontSizes As Single() = {8, 9, 10, 11, 12, 14, 16, 18, 20, 22, 24, 26, 28, 36, 48, 72}
        Private Const FileFilter As String = "Rich Text Format (*.rtf)|*.rtf|Plain Text (*.txt)|*.txt|All Files (*.*)|*.*"
        ''' <summary>The keys in the document that run this control's commands instead of the box's own handling.</summary>
        Private Shared ReadOnly CommandKeys As New Dictionary(Of Keys, String) From {
            {Keys.Control Or Keys.V, "Paste"}, {Keys.Shift Or Keys.Insert, "Paste"}, {Keys.Control Or Keys.Z, "Undo"}, {Keys.Control Or Keys.Y, "Redo"}}

        Public Sub New()
            Controls.Add(mTextBox)
            ' What the user types next can't be redone over
            AddHandler mTextBox.TextChanged, Sub(s, e) If Not mChanging Then mRedo.Clear()
            AddHandler mTextBox.KeyDown, Sub(s, e)
                                             Dim command As String = Nothing
                                             If Not CommandKeys.TryGetValue(e.KeyData, command) Then Return
                                             e.Handled = True
                                             RunCommand(command, Nothing)
                                         End Sub
            RegisterEditingCommands()
            RegisterTableCommands()
            RegisterHeaderFooterCommands()
            RegisterPageCommands()
        End Sub

        ''' <summary>The text engine: the WinForms RichTextBox this control wraps.</summary>
        Friend ReadOnly Property RichTextBox As RichTextBox
            Get
                Return mTextBox
            End Get
        End Property

        Public Property MenuManager As Object
        Public Property SpellChecker As DevExpress.XtraSpellChecker.SpellChecker

        Public ReadOnly Property ActiveView As RichEditView
            Get
                Return mActiveView
            End Get
        End Property

        ''' <summary>
        ''' The commands that the bar items run, by the item's type name less "Item" (FileOpenItem
        ''' runs "FileOpen"). The argument is the EditValue of an edit item, else Nothing. Each
        ''' part of this class registers its own from the constructor.
        ''' </summary>
        Friend ReadOnly Property Commands As New Dictionary(Of String, Action(Of Object))

        ''' <summary>
        ''' What the bar items of a command show, by command name: Checked of a check item, the
        ''' EditValue of an edit item (Nothing when the selection mixes values).
        ''' </summary>
        Friend ReadOnly Property States As New Dictionary(Of String, Func(Of Object))

        ''' <summary>
        ''' Runs a registered command. A command that throws raises UnhandledException; the
        ''' exception goes on only when no handler marks it handled.
        ''' </summary>
        Friend Sub RunCommand(ByVal name As String, ByVal value As Object)
            Dim command As Action(Of Object) = Nothing
            If Not Commands.TryGetValue(name, command) Then Return
            Try
                command(value)
            Catch ex As Exception
                Dim e As New RichEditUnhandledExceptionEventArgs(ex)
                RaiseEvent UnhandledException(Me, e)
                If Not e.Handled Then Throw
            End Try
        End Sub

        ''' <summary>Empties the document: text, formatting, undo history and file name.</summary>
        Public Sub CreateNewDocument()
            ResetDocument()
            mFileName = Nothing
            ClearHeaderFooter()
        End Sub

        Private Sub ResetDocument()
            mTextBox.Clear()
            ' Mono's RichTextBox loses its caret after a deletion and Clear; placing it again mends that.
            mTextBox.Select(0, 0)
            mTextBox.SelectionFont = mTextBox.Font
            mTextBox.SelectionColor = mTextBox.ForeColor
            mTextBox.SelectionBackColor = mTextBox.BackColor
            mTextBox.SelectionAlignment = HorizontalAlignment.Left
            mTextBox.ClearUndo()
            mUndo.Clear()
            mRedo.Clear()
        End Sub

        Private Sub RegisterEditingCommands()
            Dim box = mTextBox
            Commands("FileOpen") = Sub(v) OpenDocument()
            Commands("FileSave") = Sub(v) SaveDocument(mFileName)
            Commands("FileSaveAs") = Sub(v) SaveDocument(Nothing)
            Commands("Undo") = Sub(v) If Not box.ReadOnly Then If box.CanUndo Then UndoTyping() Else Restore(mUndo, mRedo)
            Commands("Redo") = Sub(v) If Not box.ReadOnly Then Restore(mRedo, mUndo)
            Edit("Cut", Sub(v) box.Cut())
            Commands("Copy") = Sub(v) box.Copy()
            Edit("Paste", Sub(v) Paste())
            Commands("Find") = Sub(v) FindReplaceForm.Open(Me, False)
            Commands("Replace") = Sub(v) FindReplaceForm.Open(Me, True)

            Edit("ChangeFontName", Sub(v) If v IsNot Nothing Then ChangeFont(Function(f) New Font(CStr(v), f.Size, f.Style)))
            Edit("ChangeFontSize", Sub(v) If v IsNot Nothing Then ChangeFont(Function(f) New Font(f.FontFamily, CSng(v), f.Style)))
            Edit("FontSizeIncrease", Sub(v) ChangeFont(Function(f) New Font(f.FontFamily, StepSize(f.Size, 1), f.Style)))
            Edit("FontSizeDecrease", Sub(v) ChangeFont(Function(f) New Font(f.FontFamily, StepSize(f.Size, -1), f.Style)))
            Edit("ChangeFontColor", Sub(v) PickColor(box.SelectionColor, Sub(c) ForEachRun(Sub(f) box.SelectionColor = c)))
            For Each style In {FontStyle.Bold, FontStyle.Italic, FontStyle.Underline, FontStyle.Strikeout}
                Dim s = style
                Edit("ToggleFont" & s.ToString(), Sub(v) ToggleStyle(s))
                States("ToggleFont" & s.ToString()) = Function() If(SelectedFont()?.Style.HasFlag(s), False)
            Next
            Edit("MakeTextUpperCase", Sub(v) ChangeCase(Function(c) Char.ToUpper(c)))
            Edit("MakeTextLowerCase", Sub(v) ChangeCase(Function(c) Char.ToLower(c)))
            Edit("ToggleTextCase", Sub(v) ChangeCase(Function(c) If(Char.IsUpper(c), Char.ToLower(c), Char.ToUpper(c))))
            States("ToggleTextCase") = Function() False
            Edit("ClearFormatting", Sub(v) ForEachRun(Sub(f)
                                                          box.SelectionFont = box.Font
                                                          box.SelectionColor = box.ForeColor
                                                          box.SelectionBackColor = box.BackColor
                                                      End Sub))
            Edit("ShowFontForm", Sub(v) ShowFontForm())
            States("ChangeFontName") = Function() SelectedFont()?.Name
            States("ChangeFontSize") = Function() SelectedFont()?.SizeInPoints

            For Each align In {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}
                Dim a = align
                Edit("ToggleParagraphAlignment" & a.ToString(), Sub(v) box.SelectionAlignment = a)
                States("ToggleParagraphAlignment" & a.ToString()) = Function() box.SelectionAlignment = a
            Next

            Commands("ZoomIn") = Sub(v) ActiveView.ZoomFactor = CSng(Math.Min(5, Math.Round(ActiveView.ZoomFactor + 0.1, 2)))
            Commands("ZoomOut") = Sub(v) ActiveView.ZoomFactor = CSng(Math.Max(0.1, Math.Round(ActiveView.ZoomFactor - 0.1, 2)))
            For Each viewCommand In {"SwitchToPrintLayoutView", "SwitchToDraftView", "SwitchToSimpleView"}
                Dim view As New RichEditView(Me)
                If mActiveView Is Nothing Then mActiveView = view ' print layout
                Commands(viewCommand) = Sub(v) SwitchView(view)
                States(viewCommand) = Function() mActiveView Is view
            Next
        End Sub

        ''' <summary>
        ''' Registers a command that changes the document: it does nothing while the document is
        ''' read-only, and Undo takes it back.
        ''' </summary>
        Private Sub Edit(ByVal name As String, ByVal command As Action(Of Object))
            Commands(name) = Sub(v) If Not mTextBox.ReadOnly Then Change(Sub() command(v))
        End Sub

        ''' <summary>
        ''' Makes a change by code that Undo can take back. A Mono RichTextBox keeps only what is
        ''' typed in its own undo history, which changes by code would leave pointing at the wrong
        ''' text: so the document before the change is kept here, and that history starts again.
        ''' </summary>
        Friend Sub Change(ByVal work As Action)
            Dim before = Snapshot()
            Quietly(work)
            If mTextBox.Rtf = before.Item1 Then Return
            mUndo.Push(before)
            mRedo.Clear()
            mTextBox.ClearUndo()
        End Sub

        ''' <summary>Does work whose text changes are no new typing (which would end Redo).</summary>
        Private Sub Quietly(ByVal work As Action)
            mChanging = True
            Try
                work()
            Finally
                mChanging = False
            End Try
        End Sub

        Private Function Snapshot() As Tuple(Of String, Integer, Integer, String)
            Return Tuple.Create(mTextBox.Rtf, mTextBox.SelectionStart, mTextBox.SelectedText.Length, mTextBox.Text)
        End Function

        ''' <summary>
        ''' Takes back typing from the box's own history, keeping the document before for Redo: the
        ''' next Undo may go on to a kept document, whose loading ends the box's own redo history.
        ''' </summary>
        Private Sub UndoTyping()
            mRedo.Push(Snapshot())
            Quietly(AddressOf mTextBox.Undo)
        End Sub

        ''' <summary>Goes back (or forth) to a kept document, keeping the present one the other way.</summary>
        Private Sub Restore(ByVal from As Stack(Of Tuple(Of String, Integer, Integer, String)), ByVal into As Stack(Of Tuple(Of String, Integer, Integer, String)))
            If from.Count = 0 Then Return
            into.Push(Snapshot())
            Dim kept = from.Pop()
            Quietly(Sub() LoadRtf(kept.Item1, kept.Item4))
            mTextBox.Select(kept.Item2, kept.Item3)
            mTextBox.ClearUndo()
        End Sub

        ''' <summary>
        ''' Puts back a kept RTF and its text. Mono's RTF reader ends the text with a line break of its
        ''' own, and its writer can leave out the last one: the text from where it differs is set again.
        ''' </summary>
        Private Sub LoadRtf(ByVal rtf As String, ByVal text As String)
            mTextBox.Rtf = rtf
            MatchText(text)
        End Sub

        ''' <summary>Sets the text again from the first character where the box's text differs from text.</summary>
        Private Sub MatchText(ByVal text As String)
            Dim loaded = mTextBox.Text, same = 0
            Do While same < Math.Min(loaded.Length, text.Length) AndAlso loaded(same) = text(same)
                same += 1
            Loop
            mTextBox.Select(same, loaded.Length - same)
            mTextBox.SelectedText = text.Substring(same)
        End Sub

        Private Sub OpenDocument()
            Using dialog As New OpenFileDialog() With {.Filter = FileFilter}
                If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                Dim text = File.ReadAllText(dialog.FileName)
                Dim plain = IsPlainText(dialog.FileName)
                ' A Mono RichTextBox takes any text for RTF; a file that isn't RTF can't be read as one.
                If Not plain AndAlso Not text.StartsWith("{\rtf") Then Throw New FormatException("The file " & dialog.FileName & " is not a valid RTF document.")
                ResetDocument()
                ClearHeaderFooter()
                If plain Then mTextBox.Text = text Else mTextBox.Rtf = text
                ' Mono's RTF reader makes a line break of the \par that closes the last paragraph too
                If Not plain AndAlso mTextBox.Text.EndsWith(vbLf) Then MatchText(mTextBox.Text.Remove(mTextBox.TextLength - 1))
                mTextBox.Select(0, 0)
                mTextBox.ClearUndo()
                mFileName = dialog.FileName
            End Using
        End Sub

        ''' <summary>Saves to the file, or to one the user names when there is none.</summary>
        Private Sub SaveDocument(ByVal fileName As String)
            If String.IsNullOrEmpty(fileName) Then
                Using dialog As New SaveFileDialog() With {.Filter = FileFilter, .DefaultExt = "rtf", .FileName = Path.GetFileName(mFileName)}
                    If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                    fileName = dialog.FileName
                End Using
            End If
            If mEditingHeader.HasValue Then ' the body, set aside while the header or footer is edited
                File.WriteAllText(fileName, If(IsPlainText(fileName), mBodyText, mBodyRtf))
            ElseIf IsPlainText(fileName) Then ' in UTF-8, as Open reads it (Mono's SaveFile writes ASCII)
                File.WriteAllText(fileName, mTextBox.Text)
            Else
                mTextBox.SaveFile(fileName, RichTextBoxStreamType.RichText)
            End If
            mFileName = fileName
        End Sub

        Private Shared Function IsPlainText(ByVal fileName As String) As Boolean
            Return fileName.EndsWith(".txt", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>
        ''' Runs act with the font of each run of one font in the selection, selecting the run. A run
        ''' stays within a line: a Mono RichTextBox counts a line break twice when it formats a
        ''' selection, so formatting across one reaches past the selection's end, and it tells a
        ''' mixed font only within a line.
        ''' </summary>
        Private Sub ForEachRun(ByVal act As Action(Of Font))
            Dim start = mTextBox.SelectionStart, text = mTextBox.SelectedText
            If text = "" Then
                If mTextBox.SelectionFont IsNot Nothing Then act(mTextBox.SelectionFont)
                Return
            End If
            Dim lineStart = start
            For Each line In text.Split(CChar(vbLf))
                Dim i = 0
                Do While i < line.Length
                    mTextBox.Select(lineStart + i, line.Length - i)
                    Dim font = mTextBox.SelectionFont, j = line.Length
                    If font Is Nothing Then
                        mTextBox.Select(lineStart + i, 1)
                        font = mTextBox.SelectionFont
                        j = i + 1
                        Do While j < line.Length
                            mTextBox.Select(lineStart + j, 1)
                            If Not font.Equals(mTextBox.SelectionFont) Then Exit Do
                            j += 1
                        Loop
                        mTextBox.Select(lineStart + i, j - i)
                    End If
                    act(font)
                    i = j
                Loop
                lineStart += line.Length + 1
            Next
            mTextBox.Select(start, text.Length)
        End Sub

        ''' <summary>
        ''' The selection's font, Nothing when it mixes fonts. After SelectAll a Mono RichTextBox
        ''' reports the font of the text's start for the whole, until all is selected again by Select.
        ''' Its SelectionLength counts each line break twice: the selected text has the true length.
        ''' After some deletions and replacements it loses its caret, and reading the font throws,
        ''' until the selection is placed again.
        ''' </summary>
        Private Function SelectedFont() As Font
            If mTextBox.SelectedText.Length > 0 AndAlso mTextBox.SelectedText.Length = mTextBox.TextLength Then mTextBox.Select(0, mTextBox.TextLength)
            Try
                Return mTextBox.SelectionFont
            Catch ex As NullReferenceException
                mTextBox.Select(mTextBox.SelectionStart, mTextBox.SelectedText.Length)
                Return mTextBox.SelectionFont
            End Try
        End Function

        Private Sub ChangeFont(ByVal change As Func(Of Font, Font))
            ForEachRun(Sub(f) mTextBox.SelectionFont = change(f))
        End Sub

        ''' <summary>Removes the style when all the selection has it, else gives it to all.</summary>
        Private Sub ToggleStyle(ByVal style As FontStyle)
            Dim all = True
            ForEachRun(Sub(f) all = all AndAlso f.Style.HasFlag(style))
            ChangeFont(Function(f) New Font(f, If(all, f.Style And Not style, f.Style Or style)))
        End Sub

        ''' <summary>The next size of the size list up (direction 1) or down (-1).</summary>
        Private Shared Function StepSize(ByVal size As Single, ByVal direction As Integer) As Single
            If direction > 0 Then Return FontSizes.Where(Function(s) s > size).DefaultIfEmpty(size + 10).First()
            Return FontSizes.Where(Function(s) s < size).DefaultIfEmpty(Math.Max(1, size - 1)).Last()
        End Function

        ''' <summary>Converts the selected letters one by one, so each keeps its own formatting.</summary>
        Private Sub ChangeCase(ByVal convert As Func(Of Char, Char))
            Dim start = mTextBox.SelectionStart, text = mTextBox.SelectedText
            For i = 0 To text.Length - 1
                Dim c = convert(text(i))
                If c = text(i) Then Continue For
                mTextBox.Select(start + i, 1)
                Dim font = mTextBox.SelectionFont, color = mTextBox.SelectionColor
                mTextBox.SelectedText = c
                mTextBox.Select(start + i, 1) ' Mono gives a typed letter the format of the one before
                mTextBox.SelectionFont = font
                mTextBox.SelectionColor = color
            Next
            mTextBox.Select(start, text.Length)
        End Sub

        ''' <summary>
        ''' Pastes the clipboard's text, then gives each run of one font and colour in it the font and
        ''' colour it has in the clipboard's RTF. Mono's RichTextBox inserts RTF badly: at the end of the
        ''' text it adds a line break, at the end of the line before the last break it throws, and it
        ''' can give the text after what it inserts the inserted formatting.
        ''' </summary>
        Private Sub Paste()
            If Not Clipboard.ContainsText() Then Return
            Dim start = mTextBox.SelectionStart, text = Clipboard.GetText()
            mTextBox.SelectedText = text
            If Clipboard.ContainsText(TextDataFormat.Rtf) Then
                Using clip As New RichTextBox() With {.Rtf = Clipboard.GetText(TextDataFormat.Rtf)}
                    Dim length = Math.Min(text.Length, clip.TextLength), i = 0
                    Do While i < length
                        clip.Select(i, 1)
                        Dim font = clip.SelectionFont, color = clip.SelectionColor, j = i + 1
                        Do While j < length AndAlso text(i) <> vbLf AndAlso text(j) <> vbLf ' a break ends a run
                            clip.Select(j, 1)
                            If Not font.Equals(clip.SelectionFont) OrElse color <> clip.SelectionColor Then Exit Do
                            j += 1
                        Loop
                        If text(i) <> vbLf Then
                            mTextBox.Select(start + i, j - i)
                            mTextBox.SelectionFont = font
                            mTextBox.SelectionColor = color
                        End If
                        i = j
                    Loop
                End Using
            End If
            mTextBox.Select(start + text.Length, 0)
        End Sub

        Private Sub PickColor(ByVal current As Color, ByVal apply As Action(Of Color))
            Using dialog As New ColorDialog() With {.Color = current}
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then apply(dialog.Color)
            End Using
        End Sub

        Private Sub ShowFontForm()
            Using dialog As New FontDialog() With {.Font = If(SelectedFont(), mTextBox.Font), .ShowColor = True, .Color = mTextBox.SelectionColor}
                If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
                ForEachRun(Sub(f)
                               mTextBox.SelectionFont = dialog.Font
                               mTextBox.SelectionColor = dialog.Color
                           End Sub)
            End Using
        End Sub

        ''' <summary>Shows the view, checks its item, and shows its zoom (raising ZoomChanged after the bar has been told).</summary>
        Private Sub SwitchView(ByVal view As RichEditView)
            mActiveView = view
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            ShowZoom()
        End Sub

        Friend Sub ShowZoom()
            mTextBox.ZoomFactor = mActiveView.ZoomFactor
            RaiseEvent ZoomChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Commands
    Public Class SelectAllCommand
        Private ReadOnly mControl As RichEditControl
        Public Sub New(ByVal control As RichEditControl)
            mControl = control
        End Sub
        Public Sub Execute()
            mControl.RichTextBox.Select(0, mControl.RichTextBox.TextLength) ' Mono's SelectAll selects nothing when the text ends in a line break
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Model
    Public Enum BorderLineStyle
        None
        [Single]
    End Enum

    Public Class BorderInfo
        Public Property Color As Color
        Public Property Frame As Boolean
        Public Property Offset As Integer
        Public Property Shadow As Boolean
        Public Property Style As BorderLineStyle
        Public Property Width As Integer

        ''' <summary>What the line style combo shows for it.</summary>
        Public Overrides Function ToString() As String
            Return Style.ToString()
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    ''' <summary>The font size combo: a pick of a size, or a size typed and Enter, commits it.</summary>
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl

        Protected Friend Overrides Function CreateEditor(ByVal item As DevExpress.XtraBars.BarEditItem) As System.Windows.Forms.Control
            Dim combo As New ComboBox() With {.Width = 50}
            combo.Items.AddRange(RichEditControl.FontSizes.Cast(Of Object)().ToArray())
            AddHandler combo.SelectedIndexChanged, Sub(s, e) If combo.SelectedIndex >= 0 Then CommitValue(item, combo.SelectedItem)
            AddHandler combo.KeyDown, Sub(s, e)
                                          Dim size As Single
                                          If e.KeyCode = Keys.Enter AndAlso Single.TryParse(combo.Text, size) AndAlso size > 0 Then CommitValue(item, size)
                                      End Sub
            Return combo
        End Function
    End Class

    Public Class RepositoryItemRichEditStyleEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class

    Public Class RepositoryItemBorderLineWeight
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class
End Namespace
