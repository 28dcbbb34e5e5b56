Imports System.Reflection

''' <summary>
''' Answers a modal form (a dialog or message box) that a click is about to open, as a user would:
''' a Timer started before the click finds the new modal form and runs the answer on it.
''' </summary>
Public Module Modal
    Public Sub Answer(ByVal answer As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not before.Contains(f))
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   Try
                                       answer(dialog)
                                   Catch
                                       dialog.Close() ' a failed answer must not leave the test waiting on the dialog
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Types a file name into a file dialog and accepts it.</summary>
    Public Sub TypeFileName(ByVal dialog As Form, ByVal fileName As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        dialog.AcceptButton.PerformClick()
    End Sub

    ''' <summary>The text of a message box (Mono draws it, keeping it in a field of the form).</summary>
    Public Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function
End Module
