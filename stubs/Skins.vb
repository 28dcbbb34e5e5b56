' Stand-in for DevExpress.Skins, DevExpress.UserSkins and DevExpress.XtraBars.Helpers (the
' DevExpress suite can't be had here). Written from the callers in src/.
Namespace DevExpress.Skins
    Public NotInheritable Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public NotInheritable Class OfficeSkins
        Public Shared Sub Register()
        End Sub
    End Class

    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Helpers
    Public NotInheritable Class SkinHelper
        Public Shared Sub InitSkinPopupMenu(ByVal menu As DevExpress.XtraBars.BarSubItem)
        End Sub
    End Class
End Namespace
