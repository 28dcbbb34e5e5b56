' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): a rich text
' control that wraps a WinForms RichTextBox, the real text engine here. Written from src/.
Namespace DevExpress.XtraRichEdit

    Public Class RichEditUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(ByVal exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub RichEditUnhandledExceptionEventHandler(ByVal sender As Object, ByVal e As RichEditUnhandledExceptionEventArgs)

    Public Class HeaderFooterEditingEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub HeaderFooterEditingEventHandler(ByVal sender As Object, ByVal e As HeaderFooterEditingEventArgs)

    Public Class RichEditView
        Public Property ZoomFactor As Single = 1.0F
    End Class

    Partial Public Class RichEditControl
        Inherits UserControl

        Public Event UnhandledException As RichEditUnhandledExceptionEventHandler
        Public Event ZoomChanged As EventHandler

        Private ReadOnly mTextBox As New RichTextBox() With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(mTextBox)
            RegisterTableCommands()
            RegisterHeaderFooterCommands()
            RegisterPageCommands()
        End Sub

        ''' <summary>The text engine: the WinForms RichTextBox this control wraps.</summary>
        Friend ReadOnly Property RichTextBox As RichTextBox
            Get
                Return mTextBox
            End Get
        End Property

        Public Property MenuManager As Object
        Public Property SpellChecker As DevExpress.XtraSpellChecker.SpellChecker
        Public ReadOnly Property ActiveView As New RichEditView()

        ''' <summary>
        ''' The commands that the bar items run, by the item's type name less "Item" (FileOpenItem
        ''' runs "FileOpen"). The argument is the EditValue of an edit item, else Nothing. Each
        ''' part of this class registers its own from the constructor.
        ''' </summary>
        Friend ReadOnly Property Commands As New Dictionary(Of String, Action(Of Object))

        ''' <summary>
        ''' Runs a registered command. A command that throws raises UnhandledException; the
        ''' exception goes on only when no handler marks it handled.
        ''' </summary>
        Friend Sub RunCommand(ByVal name As String, ByVal value As Object)
            Dim command As Action(Of Object) = Nothing
            If Not Commands.TryGetValue(name, command) Then Return
            Try
                command(value)
            Catch ex As Exception
                Dim e As New RichEditUnhandledExceptionEventArgs(ex)
                RaiseEvent UnhandledException(Me, e)
                If Not e.Handled Then Throw
            End Try
        End Sub

        Public Sub CreateNewDocument()
            mTextBox.Clear()
            ClearHeaderFooter()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Commands
    Public Class SelectAllCommand
        Private ReadOnly mControl As RichEditControl
        Public Sub New(ByVal control As RichEditControl)
            mControl = control
        End Sub
        Public Sub Execute()
            mControl.RichTextBox.SelectAll()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Model
    Public Enum BorderLineStyle
        None
        [Single]
    End Enum

    Public Class BorderInfo
        Public Property Color As Color
        Public Property Frame As Boolean
        Public Property Offset As Integer
        Public Property Shadow As Boolean
        Public Property Style As BorderLineStyle
        Public Property Width As Integer
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class

    Public Class RepositoryItemRichEditStyleEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class

    Public Class RepositoryItemBorderLineWeight
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Control As RichEditControl
    End Class
End Namespace
