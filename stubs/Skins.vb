' Stand-in for DevExpress.Skins, DevExpress.UserSkins and DevExpress.XtraBars.Helpers (the
' DevExpress suite can't be had here): a few skins of the stand-in's own, plain names and colours.
' Written from the callers in src/.
Namespace DevExpress.Skins

    Friend Class Skin
        Public Name As String
        Public Back As Color
        Public Fore As Color
    End Class

    Public NotInheritable Class SkinManager
        Friend Shared ReadOnly Skins As New List(Of Skin)
        Friend Shared Current As Skin

        ''' <summary>Registers the plain skin, the current one until another is chosen.</summary>
        Public Shared Sub EnableFormSkins()
            ' In DevExpress this call only turns on skinning of form title bars and borders, while
            ' this stub also registers a Plain skin from the system colours and makes it current
            ' when none is.
            Register("Plain", SystemColors.Control, SystemColors.ControlText)
            If Current Is Nothing Then Current = Skins(0)
        End Sub

        Friend Shared Sub Register(ByVal name As String, ByVal back As Color, ByVal fore As Color)
            If Not Skins.Any(Function(s) s.Name = name) Then Skins.Add(New Skin With {.Name = name, .Back = back, .Fore = fore})
        End Sub

        ''' <summary>Makes the skin current and recolours the open skinned forms.</summary>
        Friend Shared Sub Apply(ByVal skin As Skin)
            Current = skin
            ' Only forms that are open now are recoloured, so a form opened later keeps its own
            ' colours, whereas in DevExpress a skin picked from this menu goes to the default look
            ' and feel and also reaches forms created afterwards.
            For Each f In Application.OpenForms.OfType(Of DevExpress.XtraEditors.XtraForm)()
                Paint(f)
            Next
        End Sub

        Private Shared Sub Paint(ByVal c As Control)
            c.BackColor = Current.Back
            c.ForeColor = Current.Fore
            If TypeOf c Is ToolStrip Then DirectCast(c, ToolStrip).Renderer = New SkinRenderer(Current)
            For Each child As Control In c.Controls
                If TypeOf child Is DevExpress.XtraBars.BarDockControl OrElse TypeOf child Is ToolStrip Then Paint(child)
            Next
        End Sub
    End Class

    ''' <summary>Paints a strip in the colours of a skin.</summary>
    Friend Class SkinRenderer
        Inherits ToolStripProfessionalRenderer
        Private ReadOnly Skin As Skin
        Public Sub New(ByVal skin As Skin)
            Me.Skin = skin
        End Sub
        Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
            Using b As New SolidBrush(Skin.Back)
                e.Graphics.FillRectangle(b, e.AffectedBounds)
            End Using
        End Sub
        Protected Overrides Sub OnRenderItemText(ByVal e As ToolStripItemTextRenderEventArgs)
            If e.Item.Enabled AndAlso Not e.Item.Selected Then e.TextColor = Skin.Fore
            MyBase.OnRenderItemText(e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class OfficeSkins
        Public Shared Sub Register()
            DevExpress.Skins.SkinManager.Register("Slate", Color.FromArgb(200, 208, 218), Color.FromArgb(30, 40, 55))
            DevExpress.Skins.SkinManager.Register("Sandstone", Color.FromArgb(236, 222, 196), Color.FromArgb(70, 50, 30))
            DevExpress.Skins.SkinManager.Register("Meadow", Color.FromArgb(206, 230, 196), Color.FromArgb(30, 60, 30))
        End Sub
    End Class

    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
            DevExpress.Skins.SkinManager.Register("Ember", Color.FromArgb(120, 40, 30), Color.FromArgb(255, 230, 200))
            DevExpress.Skins.SkinManager.Register("Harbour", Color.FromArgb(40, 90, 130), Color.White)
            DevExpress.Skins.SkinManager.Register("Midnight", Color.FromArgb(35, 35, 45), Color.Gainsboro)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public NotInheritable Class SkinHelper
        ''' <summary>Fills the menu with a check item per registered skin; a click applies that skin.</summary>
        Public Shared Sub InitSkinPopupMenu(ByVal menu As DevExpress.XtraBars.BarSubItem)
            For Each skin In DevExpress.Skins.SkinManager.Skins
                Dim s = skin
                Dim item As New DevExpress.XtraBars.BarCheckItem With {.Caption = s.Name, .Checked = s Is DevExpress.Skins.SkinManager.Current}
                AddHandler item.ItemClick, Sub()
                                               DevExpress.Skins.SkinManager.Apply(s)
                                               For Each other In menu.ItemLinks.Select(Function(l) l.Item).OfType(Of DevExpress.XtraBars.BarCheckItem)()
                                                   other.Checked = other Is item
                                               Next
                                           End Sub
                menu.AddItem(item)
            Next
        End Sub
    End Class
End Namespace
