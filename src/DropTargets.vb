Friend NotInheritable Class DropTargets
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, value As Boolean)
        options.AllowDockTop = value
    End Sub
End Class
