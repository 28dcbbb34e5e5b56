' Stand-in for DevExpress.XtraBars (the DevExpress suite can't be had here): the bar manager,
' which builds real WinForms menus and tool strips from its bars. Written from the callers in src/.
Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
    End Class

    ''' <summary>A tool bar, the main menu or the status bar, shown as a ToolStrip.</summary>
    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property DockRow As Integer
        Public Property DockCol As Integer
        Public Property Offset As Integer
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public Property Visible As Boolean = True
        Public Property Manager As BarManager
    End Class

    Public Class Bars
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Friend Sub New(ByVal manager As BarManager)
            Me.Manager = manager
        End Sub
        Public ReadOnly Property Manager As BarManager
        Public Sub AddRange(ByVal bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(ByVal items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarManagerCategory
        Public Sub New(ByVal name As String, ByVal guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid
    End Class

    Public Class BarManagerCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarManagerCategory)
        Public Sub AddRange(ByVal categories As BarManagerCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>One edge of the form that docked bars are placed in.</summary>
    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As Bars = New Bars(Me)
        Public ReadOnly Property Items As New BarItems()
        Public ReadOnly Property Categories As New BarManagerCategoryCollection()
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        Public ReadOnly Property IsCustomizing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
