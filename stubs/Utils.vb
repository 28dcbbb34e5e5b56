' Stand-in for DevExpress.Utils (the DevExpress suite can't be had here): the super tool tips of
' the bar items. Written from the callers in src/.
Namespace DevExpress.Utils

    Public Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)
    End Class
End Namespace
