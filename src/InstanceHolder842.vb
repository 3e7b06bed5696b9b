Friend NotInheritable Class InstanceHolder842
    Public Shared Sub Apply(control As DevExpress.XtraBars.BarDockControl, dock As DockStyle)
        control.Dock = dock
    End Sub
End Class
