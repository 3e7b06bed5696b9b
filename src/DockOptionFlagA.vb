Friend NotInheritable Class DockOptionFlagA
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, value As Boolean)
        options.AllowDockFill = value
    End Sub
End Class
