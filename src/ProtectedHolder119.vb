Friend NotInheritable Class ProtectedHolder119
    Public Shared Sub Apply(menu As DevExpress.XtraBars.PopupMenu, value As DevExpress.Utils.DefaultBoolean)
        menu.DrawMenuSideStrip = value
    End Sub
End Class
