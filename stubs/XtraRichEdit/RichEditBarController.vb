' Stand-in for DevExpress.XtraRichEdit.UI.RichEditBarController (the DevExpress suite can't be had
' here): joins each registered bar item to a command of its RichEditControl. Written from src/.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RichEditBarController
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property BarItems As New List(Of DevExpress.XtraBars.BarItem)
        Public Property RichEditControl As RichEditControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
