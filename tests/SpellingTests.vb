Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraBars

''' <summary>
''' Drives the main form's spelling commands through their real dialogs and message boxes, then
''' checks the words, text and dictionary state they leave. Each test starts the form and sets the
''' document text. It queues answers with Respond before the click that opens the first modal form,
''' then compares what Respond noted. Pump lets timer-driven work run between steps. Tests that
''' change files in the Dictionaries folder undo the change in Finally, so later tests see the
''' shipped set.
''' </summary>
Public Class SpellingTests
    ''' <summary>
    ''' Answers the next modal forms in turn, noting each (a spelling dialog as its word and
    ''' suggestions, a message box as its text), then clicks the named button or closes the form.
    ''' </summary>
    Private Shared Sub Respond(ByVal seen As List(Of String), ParamArray buttons As String())
        ' With no buttons left, nothing is queued, so no timer keeps watching for new forms.
        If buttons.Length = 0 Then Return
        Modal.Answer(Sub(d)
                         ' A form without a ListBox is treated as a message box.
                         Dim list = d.Controls.OfType(Of ListBox)().FirstOrDefault()
                         ' A spelling dialog is noted as its read-only word box, a colon and the
                         ' suggestions, such as "wrold: world", which is why the tests assert it
                         ' by prefix.
                         seen.Add(If(list Is Nothing, Modal.MessageText(d), d.Controls.OfType(Of TextBox)().First(Function(t) t.ReadOnly).Text & ": " & String.Join(" ", list.Items.Cast(Of Object)())))
                         ' The answer for the next form is queued before clicking, because the
                         ' click can open that form modally and block until it closes; this form
                         ' is already open, so the new timer's snapshot leaves it out.
                         Respond(seen, buttons.Skip(1).ToArray())
                         ' Button texts keep their mnemonic ampersand, as in "&Change", and must
                         ' match exactly; a name with no match closes the form instead.
                         Dim button = d.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = buttons(0))
                         If button Is Nothing Then d.Close() Else button.PerformClick()
                     End Sub)
    End Sub

    Private Shared Sub Pump(ByVal milliseconds As Integer)
        ' Runs the message loop for the given time, so timers and posted messages are handled
        ' while the test waits.
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    <Fact>
    Public Sub SpellingChangesAWordAndAddsAnotherToTheUsersWords()
        ' The Add answer writes to the user's custom dictionary, so its text is kept here and
        ' written back in Finally.
        Dim custom = Path.Combine(Application.StartupPath, "Dictionaries", "Custom_en_US.dic")
        Dim saved = File.ReadAllText(custom)
        Try
            Using form = AppStart.StartMainForm()
                Document(form).Text = "Good wrold and Zorblax here."
                Dim seen As New List(Of String)
                ' Three answers for three forms in order: "wrold" is changed, "Zorblax" is added,
                ' and the completion box is closed.
                Respond(seen, "&Change", "&Add", "OK")
                form.iSpellCheck.PerformClick()
                Assert.Equal(3, seen.Count)
                Assert.StartsWith("wrold: world", seen(0))
                Assert.StartsWith("Zorblax:", seen(1))
                Assert.Equal("The spelling check is complete.", seen(2))
                Assert.Equal("Good world and Zorblax here.", Document(form).Text)
                Assert.Contains("Zorblax", File.ReadAllLines(custom))

                seen.Clear()
                ' With Zorblax now among the user's words, a second check must find nothing and
                ' show only the completion box.
                Respond(seen, "OK")
                form.iSpellCheck.PerformClick()
                Assert.Equal({"The spelling check is complete."}, seen)
            End Using
        Finally
            File.WriteAllText(custom, saved)
        End Try
    End Sub

    <Fact>
    Public Sub AutoSpellCheckMarksMisspeltWordsOnlyWhileOn()
        Using form = AppStart.StartMainForm()
            Document(form).Text = "Good wrold here."
            ' Waits before reading MarkedWords so the marking work started by the text change or
            ' the toggle can run.
            Pump(600)
            Assert.Equal({"wrold"}, form.CoreSpellChk.MarkedWords)
            ' Turning the toggle off must clear the marks, and turning it on again must restore
            ' them for the same text.
            form.iSpellAUT.PerformClick()
            Pump(600)
            Assert.Empty(form.CoreSpellChk.MarkedWords)
            form.iSpellAUT.PerformClick()
            Pump(600)
            Assert.Equal({"wrold"}, form.CoreSpellChk.MarkedWords)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageMenuLoadsEachLanguageOnceAndSwitchesTheChecker()
        ' A language that the build doesn't ship, named by its culture.
        Dim folder = Path.Combine(Application.StartupPath, "Dictionaries")
        For Each ext In {".dic", ".aff"}
            ' Copies of the English files under the en_ZA name appear in the menu by the culture's
            ' display name, "English (South African)".
            File.Copy(Path.Combine(folder, "en_US" & ext), Path.Combine(folder, "en_ZA" & ext), True)
        Next
        Try
            Using form = AppStart.StartMainForm()
                Dim items = form.mSpellLng.ItemLinks.Select(Function(l) CType(l.Item, BarCheckItem)).ToList()
                Assert.Equal({"Afrikaans", "English (South African)", "English (United States)"}, items.Select(Function(i) i.Caption).OrderBy(Function(c) c))
                Dim afrikaans = items.Single(Function(i) i.Caption = "Afrikaans")
                Dim english = items.Single(Function(i) i.Caption = "English (United States)")
                Dim seen As New List(Of String)
                ' Afrikaans is picked twice, and each pick shows a box that names the language.
                For Each item In {afrikaans, english, afrikaans}
                    Respond(seen, "OK")
                    item.PerformClick()
                Next
                Assert.Equal({"Afrikaans", "English (United States)", "Afrikaans"}, seen)
                Assert.True(afrikaans.Checked)
                Assert.False(english.Checked)
                Dim af As New CultureInfo("af-ZA")
                Assert.Equal(af, form.CoreSpellChk.Culture)
                ' After two Afrikaans picks, exactly two dictionaries carry that culture, so the
                ' repeat pick loaded nothing new.
                Assert.Equal(2, form.CoreDicStorage.Dictionaries.Where(Function(d) d.Culture.Equals(af)).Count())

                Document(form).Text = "Goeie more, hoe gaan dit met jou?"
                seen.Clear()
                Respond(seen, "OK")
                form.iSpellCheck.PerformClick()
                Assert.Equal({"The spelling check is complete."}, seen)

                ' The box noted here is dropped by the Clear below; only the result of the
                ' following check is asserted.
                Respond(seen, "OK")
                items.Single(Function(i) i.Caption = "English (South African)").PerformClick()
                Assert.Equal(New CultureInfo("en-ZA"), form.CoreSpellChk.Culture)
                ' The en_ZA files are English copies, so English text passes.
                Document(form).Text = "Good day"
                seen.Clear()
                Respond(seen, "OK")
                form.iSpellCheck.PerformClick()
                Assert.Equal({"The spelling check is complete."}, seen)
            End Using
        Finally
            File.Delete(Path.Combine(folder, "en_ZA.dic"))
            File.Delete(Path.Combine(folder, "en_ZA.aff"))
        End Try
    End Sub

    <Fact>
    Public Sub CheckingWithoutADictionaryTellsTheUser()
        Using form = AppStart.StartMainForm()
            ' Switching to a culture with no loaded dictionary must make the check stop with a
            ' single message naming the language, not a spelling dialog.
            form.CoreSpellChk.Culture = New CultureInfo("fr-FR")
            Document(form).Text = "Bonjour"
            Dim seen As New List(Of String)
            Respond(seen, "OK")
            form.iSpellCheck.PerformClick()
            Assert.Equal(1, seen.Count)
            Assert.StartsWith("No dictionary is loaded for the language French", seen(0))
        End Using
    End Sub
End Class
