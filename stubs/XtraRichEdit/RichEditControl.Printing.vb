' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): protection, page setup and printing of the
' RichEditControl. Written from the callers in src/.
Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event ReadOnlyChanged As EventHandler
        Public Property [ReadOnly] As Boolean

        Private Sub RegisterPageCommands()
        End Sub
    End Class
End Namespace
