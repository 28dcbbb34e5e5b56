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
        ''' <summary>
        ''' Joins each item to the command named by its type less "Item": a click runs it, and an
        ''' edit item runs it with its new EditValue. Items whose work a RichTextBox can't do are
        ''' shown disabled.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each item In BarItems
                Dim name = item.GetType().Name
                If name.EndsWith("Item") Then name = name.Substring(0, name.Length - 4)
                Dim command = name
                If Unsupported.Contains(name) Then
                    item.Enabled = False
                ElseIf TypeOf item Is DevExpress.XtraBars.BarEditItem Then
                    AddHandler DirectCast(item, DevExpress.XtraBars.BarEditItem).EditValueChanged, Sub(s, e) RichEditControl.RunCommand(command, DirectCast(s, DevExpress.XtraBars.BarEditItem).EditValue)
                Else
                    AddHandler item.ItemClick, Sub(s, e) RichEditControl.RunCommand(command, Nothing)
                End If
            Next
        End Sub

        ''' <summary>Commands that need a page-layout engine, which a RichTextBox lacks.</summary>
        Private Shared ReadOnly Unsupported As New HashSet(Of String) From {
            "ToggleFontDoubleUnderline", "ToggleFontDoubleStrikeout", "ToggleFontSuperscript", "ToggleFontSubscript"}
    End Class
End Namespace
