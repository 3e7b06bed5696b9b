Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedInstanceHolder034
    Friend Shared Sub Invoke(options As DockPanelOptions, value As Boolean)
        options.AllowDockRight = value
    End Sub
End Class
