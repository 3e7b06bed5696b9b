Friend NotInheritable Class InstanceHolder1432
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, value As Boolean)
        options.AllowDockAsTabbedDocument = value
    End Sub
End Class
