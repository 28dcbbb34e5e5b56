' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): the page header and footer of the
' RichEditControl. Written from the callers in src/.
Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event StartHeaderFooterEditing As HeaderFooterEditingEventHandler
        Public Event FinishHeaderFooterEditing As HeaderFooterEditingEventHandler

        Private Sub RegisterHeaderFooterCommands()
        End Sub

        Private Sub ClearHeaderFooter()
        End Sub
    End Class
End Namespace
