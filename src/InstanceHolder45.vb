Friend NotInheritable Class InstanceHolder45
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, value As Boolean)
        options.AllowDockBottom = value
    End Sub
End Class
