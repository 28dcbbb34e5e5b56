' Shows errors raised by a spell checker in a message box instead of letting them escape. Install
' attaches the handler to the given checker's UnhandledException event. The handler rethrows the
' reported exception so that the Catch clauses can sort it by type, shows its message under the
' application's product name, and marks the event as handled.
Imports DevExpress.XtraSpellChecker

Public Class SpellCheckerExceptionHandler
    Private ReadOnly SpellControl As DevExpress.XtraSpellChecker.SpellChecker

    Public Sub New(ByVal SpellControl As DevExpress.XtraSpellChecker.SpellChecker)
        Me.SpellControl = SpellControl
    End Sub

    ''' <summary>
    ''' Nothing happens when the instance was built with Nothing, so no handler is attached.
    ''' </summary>
    Public Sub Install()
        If SpellControl IsNot Nothing Then
            AddHandler SpellControl.UnhandledException, AddressOf OnSpellCheckerUnhandledException
        End If
    End Sub

    Private Sub OnSpellCheckerUnhandledException(ByVal sender As Object, ByVal e As DevExpress.XtraSpellChecker.SpellCheckerUnhandledExceptionEventArgs)
        Try
            If e.Exception IsNot Nothing Then
                Throw e.Exception
            End If
        Catch ex As DevExpress.XtraSpellChecker.NotLoadedDictionaryException
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            e.Handled = True
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            e.Handled = True
        End Try
    End Sub
End Class
