Friend NotInheritable Class DockOptionFlagB
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, value As Boolean)
        options.ShowMaximizeButton = value
    End Sub
End Class
