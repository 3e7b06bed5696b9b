Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class TelemetryChannels
    Friend Shared Sub Invoke(options As DockPanelOptions, value As Boolean)
        options.AllowDockTop = value
    End Sub
End Class
