' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): the tables of the
' RichEditControl. Written from the callers in src/.
Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event SelectionChanged As EventHandler

        Private Sub RegisterTableCommands()
        End Sub

        Public Function IsSelectionInTable() As Boolean
            Return False
        End Function
    End Class
End Namespace
