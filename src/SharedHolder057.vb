Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder057
    Friend Shared Sub Apply(panel As DockPanel, visibility As DockVisibility)
        panel.Visibility = visibility
    End Sub
    Friend Shared Sub Invoke(panel As DockPanel, visibility As DockVisibility)
        panel.Visibility = visibility
    End Sub
    Friend Shared Sub SetVisibility(panel As DockPanel, visibility As DockVisibility)
        panel.Visibility = visibility
    End Sub
    Friend Shared Function GetItems(manager As BarManager) As BarItems
        Return manager.Items
    End Function
End Class
