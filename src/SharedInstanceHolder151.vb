Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedInstanceHolder151
    Friend Shared Function Read(panel As DockPanel) As DockVisibility
        Return panel.Visibility
    End Function
    Friend Shared Function Execute(panel As DockPanel) As DockVisibility
        Return panel.Visibility
    End Function
End Class
