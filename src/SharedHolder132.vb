Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder132
    Friend Shared Sub Invoke(panel As DockPanel, style As DockingStyle)
        panel.Dock = style
    End Sub
End Class
