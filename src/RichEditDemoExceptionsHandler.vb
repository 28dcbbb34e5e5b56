Imports DevExpress.XtraRichEdit

''' <summary>
''' Shows the rich edit control's command exceptions in a message box and marks them handled, so
''' the program keeps running.
''' </summary>
Public Class RichEditDemoExceptionsHandler
    Private ReadOnly Control As DevExpress.XtraRichEdit.RichEditControl

    Public Sub New(ByVal Control As DevExpress.XtraRichEdit.RichEditControl)
        Me.Control = Control
    End Sub

    Public Sub Install()
        If Control IsNot Nothing Then
            AddHandler Control.UnhandledException, AddressOf OnRichEditControlUnhandledException
        End If
    End Sub

    Private Sub OnRichEditControlUnhandledException(ByVal sender As Object, ByVal e As DevExpress.XtraRichEdit.RichEditUnhandledExceptionEventArgs)
        If e.Exception IsNot Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show(e.Exception.Message, System.Windows.Forms.Application.ProductName, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            e.Handled = True
        End If
    End Sub
End Class
