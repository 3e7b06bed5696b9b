Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder035
    Friend Shared Sub Hide(menu As PopupMenu)
        menu.HidePopup()
    End Sub
    Friend Shared Sub Invoke(menu As PopupMenu)
        menu.HidePopup()
    End Sub
End Class
