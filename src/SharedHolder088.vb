Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder088
    Friend Shared Function AddItem(menu As PopupMenu, item As BarItem) As BarItemLink
        Return menu.AddItem(item)
    End Function
    Friend Shared Sub Invoke(options As DockPanelOptions, value As Boolean)
        options.ShowCloseButton = value
    End Sub
End Class
