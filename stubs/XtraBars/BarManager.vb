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
        ''' <summary>
        ''' CanDockStyle, Offset, FloatLocation and FloatSize are only stored. This stub never reads
        ''' them, so bars cannot be dragged, floated or offset within a row as DevExpress bars can.
        ''' </summary>
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property DockRow As Integer
        Public Property DockCol As Integer
        Public Property Offset As Integer
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property Manager As BarManager

        ''' <summary>The strip that shows the bar, once the manager built it.</summary>
        Friend Strip As ToolStrip

        Private mVisible As Boolean = True
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If Strip Is Nothing Then Return
                Strip.Visible = value
                If Strip.Parent IsNot Nothing Then Strip.Parent.PerformLayout()
            End Set
        End Property
    End Class

    Public Class Bars
        Inherits List(Of Bar)
        Friend Sub New(ByVal manager As BarManager)
            Me.Manager = manager
        End Sub
        Public ReadOnly Property Manager As BarManager
    End Class


    Public Class BarManagerCategory
        Public Sub New(ByVal name As String, ByVal guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid
    End Class


    ''' <summary>
    ''' One edge of the form that docked bars are placed in: lays its strips out in rows (by DockRow,
    ''' then DockCol; a strip wraps to a new line when the row is full) and sizes itself to them.
    ''' </summary>
    Public Class BarDockControl
        Inherits Panel

        Friend ReadOnly Bars As New List(Of Bar)

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Bars.Count = 0 Then Return
            Dim x = 0, y = 0, rowH = 0, row = -1
            For Each b In Bars.Where(Function(bar) bar.Visible)
                Dim pref = Measure(b.Strip)
                ' This wrap ignores OptionsBar.MultiLine, which in DevExpress decides whether a
                ' bar's links may wrap onto more lines. Here any bar wider than its edge wraps.
                Dim w = If(b.OptionsBar.UseWholeRow, Width, Math.Min(pref.Width, Width))
                ' a bar too long for the edge wraps its items onto more lines
                b.Strip.LayoutStyle = If(pref.Width > w, ToolStripLayoutStyle.Flow, ToolStripLayoutStyle.HorizontalStackWithOverflow)
                If pref.Width > w Then pref.Height = b.Strip.GetPreferredSize(New Size(w, 0)).Height
                If x > 0 AndAlso (b.DockRow <> row OrElse x + w > Width) Then
                    y += rowH
                    x = 0
                    rowH = 0
                End If
                b.Strip.SetBounds(x, y, w, pref.Height)
                x += w
                rowH = Math.Max(rowH, pref.Height)
                row = b.DockRow
            Next
            If Height <> y + rowH Then Height = y + rowH
        End Sub

        ''' <summary>The size of a strip with all its items on one line.</summary>
        Private Shared Function Measure(ByVal strip As ToolStrip) As Size
            Dim w = strip.Padding.Horizontal, h = 0
            For Each i As ToolStripItem In strip.Items
                Dim p = i.GetPreferredSize(Size.Empty)
                w += p.Width + i.Margin.Horizontal
                h = Math.Max(h, p.Height + i.Margin.Vertical)
            Next
            Return New Size(w, h + strip.Padding.Vertical)
        End Function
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
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' Always False, because this stub has no customization mode. In DevExpress it is True
        ''' while the bars are being customized.
        ''' </summary>
        Public ReadOnly Property IsCustomizing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Builds the strips of the bars into the dock controls.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each si In Items.OfType(Of BarSubItem)()
                For Each p In si.LinksPersistInfo
                    si.ItemLinks.Add(p.ToLink())
                Next
            Next
            ' the status bar goes to the very edge of the bottom
            For Each b In Bars.OrderBy(Function(bar) bar Is StatusBar).ThenBy(Function(bar) bar.DockRow).ThenBy(Function(bar) bar.DockCol)
                Dim edge = DirectCast([Enum].Parse(GetType(DockStyle), b.DockStyle.ToString()), DockStyle)
                Dim dock = DockControls.FirstOrDefault(Function(d) d.Dock = edge)
                If dock Is Nothing Then Continue For
                b.Manager = Me
                ' Bars become plain WinForms MenuStrip and ToolStrip controls here. DevExpress
                ' bars are instead painted by the bar manager itself and are not ToolStrip
                ' controls.
                b.Strip = If(b Is MainMenu, New MenuStrip(), New ToolStrip())
                b.Strip.Text = b.Text
                b.Strip.Dock = DockStyle.None
                b.Strip.AutoSize = False
                b.Strip.GripStyle = ToolStripGripStyle.Hidden
                b.Strip.Visible = b.Visible
                Fill(b.Strip.Items, b.LinksPersistInfo.Select(Function(p) p.ToLink()), b Is MainMenu)
                dock.Bars.Add(b)
                dock.Controls.Add(b.Strip)
            Next
            If TypeOf Form Is Form AndAlso MainMenu IsNot Nothing Then DirectCast(Form, Form).MainMenuStrip = TryCast(MainMenu.Strip, MenuStrip)
            For Each d In DockControls
                d.PerformLayout()
            Next
        End Sub

        ''' <summary>Adds a view of each link: menu items in a menu, buttons on a tool bar.</summary>
        Friend Shared Sub Fill(ByVal target As ToolStripItemCollection, ByVal links As IEnumerable(Of BarItemLink), ByVal inMenu As Boolean)
            For Each l In links
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(MakeView(l.Item, inMenu))
            Next
        End Sub

        Private Shared Function MakeView(ByVal item As BarItem, ByVal inMenu As Boolean) As ToolStripItem
            Dim view As ToolStripItem
            If TypeOf item Is BarEditItem Then
                Dim edit = DirectCast(item, BarEditItem)
                Dim c = If(edit.Edit Is Nothing, New TextBox(), edit.Edit.CreateEditor(edit))
                If edit.Width > 0 Then c.Width = edit.Width
                view = New EditorHost(c)
            Else
                If TypeOf item Is BarSubItem Then
                    Dim dropDown = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
                    Fill(dropDown.DropDownItems, DirectCast(item, BarSubItem).ItemLinks, True)
                    view = dropDown
                ElseIf inMenu Then
                    Dim mi As New ToolStripMenuItem()
                    If item.ItemShortcut IsNot Nothing Then mi.ShortcutKeys = item.ItemShortcut.Key
                    If item.ShortcutKeyDisplayString <> "" Then mi.ShortcutKeyDisplayString = item.ShortcutKeyDisplayString
                    view = mi
                Else
                    view = New ToolStripButton()
                End If
                If Not TypeOf item Is BarSubItem Then AddHandler view.Click, Sub() item.PerformClick()
            End If
            If item.Alignment = BarItemLinkAlignment.Right Then view.Alignment = ToolStripItemAlignment.Right
            view.Tag = item
            item.Views.Add(view)
            item.ShowOn(view)
            Return view
        End Function

        ''' <summary>Unhooks and disposes views that are taken away from their items.</summary>
        Friend Shared Sub Forget(ByVal views As ToolStripItemCollection)
            For Each v In views.Cast(Of ToolStripItem)().ToList()
                If TypeOf v.Tag Is BarItem Then DirectCast(v.Tag, BarItem).Views.Remove(v)
                If TypeOf v Is ToolStripDropDownItem Then Forget(DirectCast(v, ToolStripDropDownItem).DropDownItems)
                v.Dispose()
            Next
        End Sub
    End Class

    ''' <summary>Holds an edit item's editor at the editor's own (auto-scaled) size.</summary>
    Friend Class EditorHost
        Inherits ToolStripControlHost
        Public Sub New(ByVal editor As Control)
            MyBase.New(editor)
        End Sub
        Public Overrides Function GetPreferredSize(ByVal constrainingSize As Size) As Size
            Return Control.Size
        End Function
    End Class
End Namespace
