Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder012
    Friend Shared Sub Apply(menu As PopupMenu, manager As BarManager)
        menu.Manager = manager
    End Sub
End Class
