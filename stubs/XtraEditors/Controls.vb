' Stand-in for DevExpress.XtraEditors and DevExpress.XtraEditors.Controls (the DevExpress suite
' can't be had here). Written from the callers in src/.
Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Combo
        Ellipsis
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public ReadOnly Property Kind As ButtonPredefines
    End Class


    Public Delegate Sub ChangingEventHandler(ByVal sender As Object, ByVal e As ChangingEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(ByVal oldValue As Object, ByVal newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            ' This shows the standard WinForms message box, unlike DevExpress, whose
            ' XtraMessageBox draws its own skinned dialog.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class
End Namespace
