Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder092
    Friend Shared Sub Show(menu As PopupMenu, point As Point)
        menu.ShowPopup(point)
    End Sub
    Friend Shared Sub ShowPopup(menu As PopupMenu, point As Point)
        menu.ShowPopup(point)
    End Sub
End Class
