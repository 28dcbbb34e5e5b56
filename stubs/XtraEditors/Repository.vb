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
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.Controls.EditorButton)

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
            If item.Showing Then Return ' the editor only shows a value that code gave the item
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


    ''' <summary>A TrackBar; moving it commits its value.</summary>
    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property LargeChange As Integer = 5
        Public Property ScrollThumbStyle As ScrollThumbStyle

        Protected Friend Overrides Function CreateEditor(ByVal item As DevExpress.XtraBars.BarEditItem) As Control
            Dim bar As New TrackBar With {.Minimum = Minimum, .Maximum = Maximum, .LargeChange = LargeChange,
                .TickStyle = TickStyle.None, .AutoSize = False, .Height = 22}
            AddHandler bar.ValueChanged, Sub() CommitValue(item, bar.Value)
            Return bar
        End Function

        Protected Friend Overrides Sub ShowEditValue(ByVal editor As Control, ByVal value As Object)
            Dim bar = DirectCast(editor, TrackBar)
            If IsNumeric(value) Then bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, CInt(value)))
        End Sub
    End Class

    ''' <summary>A combo box of the installed font families; a pick or Enter commits the name.</summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItem

        Protected Friend Overrides Function CreateEditor(ByVal item As DevExpress.XtraBars.BarEditItem) As Control
            Dim combo As New ComboBox()
            combo.Items.AddRange(FontFamily.Families.Select(Function(f) f.Name).ToArray())
            AddHandler combo.SelectionChangeCommitted, Sub() CommitValue(item, combo.SelectedItem)
            AddHandler combo.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then CommitValue(item, combo.Text)
            Return combo
        End Function
    End Class

    ''' <summary>A text box that evaluates the arithmetic typed into it on Enter.</summary>
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItem

        Protected Friend Overrides Function CreateEditor(ByVal item As DevExpress.XtraBars.BarEditItem) As Control
            Dim box As New TextBox()
            AddHandler box.KeyDown, Sub(s, e)
                                        If e.KeyCode <> Keys.Enter Then Return
                                        e.SuppressKeyPress = True
                                        Dim result As Object = Nothing
                                        Try
                                            ' Whole numbers are Int32 there, whose results overflow past 2,147,483,647: as Int64 they go on
                                            result = New System.Data.DataTable().Compute(System.Text.RegularExpressions.Regex.Replace(box.Text, "(?<![\w.])\d+(?![\w.])", "Convert($0, 'System.Int64')"), "")
                                        Catch ex As Exception ' not arithmetic: the value stays
                                        End Try
                                        If IsNumeric(result) AndAlso Not TypeOf result Is String Then CommitValue(item, result)
                                        ShowEditValue(box, item.EditValue) ' the result, or the old value again
                                    End Sub
            Return box
        End Function
    End Class
End Namespace
