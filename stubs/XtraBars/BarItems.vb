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

    ''' <summary>A command of the bars; each link to it is shown as a ToolStripItem (one of its Views).</summary>
    Public Class BarItem
        Inherits Component

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Tag As Object
        Public Property CategoryGuid As Guid
        Public Property ItemShortcut As BarShortcut
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property ShortcutKeyDisplayString As String
        Public Property Alignment As BarItemLinkAlignment
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Manager As BarManager

        ''' <summary>The ToolStripItems that show this item now.</summary>
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Private mCaption As String = ""
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                Refresh()
                ' a new text changes the strip's width: lay the dock control out again
                For Each v In Views
                    If v.Owner IsNot Nothing AndAlso v.Owner.Parent IsNot Nothing Then v.Owner.Parent.PerformLayout()
                Next
            End Set
        End Property

        Private mEnabled As Boolean = True
        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                mEnabled = value
                Refresh()
            End Set
        End Property

        ''' <summary>Does what a user's click does (nothing while the item is disabled).</summary>
        Public Sub PerformClick()
            If Enabled Then OnClick(Nothing)
        End Sub

        Protected Overridable Sub OnClick(ByVal link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Friend Sub Refresh()
            For Each v In Views
                ShowOn(v)
            Next
        End Sub

        ''' <summary>Shows the item's state on one of its views.</summary>
        Friend Overridable Sub ShowOn(ByVal view As ToolStripItem)
            view.Text = If(Caption = "", Name, Caption)
            view.Enabled = Enabled
            If SuperTip IsNot Nothing Then view.ToolTipText = String.Join(vbLf, SuperTip.Items.Select(Function(t) t.Text))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        ''' <summary>
        ''' ButtonStyle is only stored, so a button set to Check does not toggle here, whereas a
        ''' DevExpress BarButtonItem with that style switches its Down state on each click.
        ''' </summary>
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
                Refresh()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub

        Friend Overrides Sub ShowOn(ByVal view As ToolStripItem)
            MyBase.ShowOn(view)
            If TypeOf view Is ToolStripButton Then DirectCast(view, ToolStripButton).Checked = Checked
            If TypeOf view Is ToolStripMenuItem Then DirectCast(view, ToolStripMenuItem).Checked = Checked
        End Sub
    End Class

    ''' <summary>A drop-down menu of the links added to it.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection(Me)
        Public Property MenuDrawMode As MenuDrawMode

        Public Function AddItem(ByVal item As BarItem) As BarItemLink
            Dim link As New BarItemLink(item)
            ItemLinks.Add(link)
            Return link
        End Function

        ''' <summary>Builds the drop-downs of its views again from ItemLinks.</summary>
        Friend Sub Relink()
            For Each v In Views.OfType(Of ToolStripDropDownItem)()
                BarManager.Forget(v.DropDownItems)
                v.DropDownItems.Clear()
                BarManager.Fill(v.DropDownItems, ItemLinks, True)
            Next
        End Sub
    End Class

    ''' <summary>Hosts the editor that its repository item (Edit) makes.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Public Event EditValueChanged As EventHandler
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer

        ''' <summary>True while a value given by code is put into the editors.</summary>
        Friend Showing As Boolean

        Private mEditValue As Object
        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(mEditValue, value) Then Return
                mEditValue = value
                Refresh()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Sub ShowOn(ByVal view As ToolStripItem)
            view.Enabled = Enabled
            Dim host = TryCast(view, ToolStripControlHost)
            If host Is Nothing OrElse Edit Is Nothing Then Return
            Showing = True
            Try
                Edit.ShowEditValue(host.Control, EditValue)
            Finally
                Showing = False
            End Try
        End Sub
    End Class

    Public Class BarItemLink
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>The links of a sub menu; a change rebuilds the sub menu's drop-downs.</summary>
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Private ReadOnly Owner As BarSubItem
        Friend Sub New(ByVal owner As BarSubItem)
            Me.Owner = owner
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItemLink)
            MyBase.InsertItem(index, item)
            Owner.Relink()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.Relink()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Relink()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As BarItemLink)
            MyBase.SetItem(index, item)
            Owner.Relink()
        End Sub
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
        ''' <summary>
        ''' The paintStyle argument is ignored in this stub, while DevExpress keeps it on the link
        ''' info for the link it describes.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub
        ''' <summary>
        ''' The visible argument is dropped here, unlike DevExpress, where it decides whether the
        ''' link is shown, and ToLink copies only BeginGroup.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal beginGroup As Boolean, ByVal item As BarItem, ByVal visible As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' Only item and beginGroup are kept in this stub, and keyTip, visible, width, glyph and
        ''' paintStyle are ignored, while DevExpress keeps them on the link info.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal keyTip As String, ByVal beginGroup As Boolean, ByVal visible As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal width As Integer, ByVal glyph As Image, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Friend Function ToLink() As BarItemLink
            Return New BarItemLink(Item) With {.BeginGroup = BeginGroup}
        End Function
    End Class

End Namespace
