' Stand-in for DevExpress.XtraBars (the DevExpress suite can't be had here): bar items that the
' BarManager shows as real WinForms menu and tool strip items. Written from the callers in src/.
Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemPaintStyle
        [Standard]
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum MenuDrawMode
        [Default]
        SmallImagesText
        LargeImagesText
        LargeImagesTextDescription
    End Enum

    Public Class BarShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    ''' <summary>A command of the bars; each link to it is shown as a ToolStripItem.</summary>
    Public Class BarItem
        Inherits Component

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property CategoryGuid As Guid
        Public Property ItemShortcut As BarShortcut
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property ShortcutKeyDisplayString As String
        Public Property Alignment As BarItemLinkAlignment
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Manager As BarManager

        ''' <summary>Does what a user's click does.</summary>
        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Protected Overridable Sub OnClick(ByVal link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ButtonStyle As BarButtonStyle
    End Class

    ''' <summary>Flips Checked on each click and raises CheckedChanged when it changes.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Public Event CheckedChanged As ItemClickEventHandler
        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Check

        Private mChecked As Boolean
        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                If mChecked = value Then Return
                mChecked = value
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
    End Class

    ''' <summary>A drop-down menu of the links added to it.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property MenuDrawMode As MenuDrawMode

        Public Function AddItem(ByVal item As BarItem) As BarItemLink
            Dim link As New BarItemLink(item)
            ItemLinks.Add(link)
            Return link
        End Function
    End Class

    ''' <summary>Hosts the editor that its repository item (Edit) makes.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Public Event EditValueChanged As EventHandler
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer

        Private mEditValue As Object
        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(mEditValue, value) Then Return
                mEditValue = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class BarItemLink
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
    End Class

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    ''' <summary>How the designer lists the links of a bar or sub menu.</summary>
    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal beginGroup As Boolean, ByVal item As BarItem, ByVal visible As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal keyTip As String, ByVal beginGroup As Boolean, ByVal visible As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal width As Integer, ByVal glyph As Image, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Public Sub AddRange(ByVal links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class
End Namespace
