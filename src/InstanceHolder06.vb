Friend NotInheritable Class InstanceHolder06
    Public Shared Function Invoke(panel As DevExpress.XtraBars.Docking.DockPanel) As DevExpress.XtraBars.Docking.DockPanelOptions
        Return panel.Options
    End Function
End Class
