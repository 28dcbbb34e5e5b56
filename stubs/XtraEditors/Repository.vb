' Stand-in for DevExpress.XtraEditors.Repository (the DevExpress suite can't be had here): the
' in-place editors of bar edit items. Written from the callers in src/.
Namespace DevExpress.XtraEditors.Repository

    Public Enum ScrollThumbStyle
        Rectangle
        ArrowDownRight
    End Enum

    ''' <summary>Describes the editor that a BarEditItem shows in place.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Event EditValueChanging As DevExpress.XtraEditors.Controls.ChangingEventHandler
        Public Event EditValueChanged As EventHandler

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection()

        ''' <summary>Makes the control that a bar shows in place for the item.</summary>
        Protected Friend Overridable Function CreateEditor(ByVal item As DevExpress.XtraBars.BarEditItem) As Control
            Return New TextBox()
        End Function

        ''' <summary>Shows in the editor a value that code gave the item.</summary>
        Protected Friend Overridable Sub ShowEditValue(ByVal editor As Control, ByVal value As Object)
            editor.Text = If(value Is Nothing, "", value.ToString())
        End Sub

        ''' <summary>
        ''' A user's new value: raises EditValueChanging and, unless a handler cancels it, gives it
        ''' to the item, which raises EditValueChanged.
        ''' </summary>
        Friend Sub CommitValue(ByVal item As DevExpress.XtraBars.BarEditItem, ByVal newValue As Object)
            Dim e As New DevExpress.XtraEditors.Controls.ChangingEventArgs(item.EditValue, newValue)
            RaiseEvent EditValueChanging(item, e)
            If e.Cancel Then Return
            item.EditValue = e.NewValue
            RaiseEvent EditValueChanged(item, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(ByVal items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property LargeChange As Integer = 5
        Public Property ScrollThumbStyle As ScrollThumbStyle
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItem
    End Class
End Namespace
