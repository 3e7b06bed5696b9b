Friend NotInheritable Class InstanceHolder292
    Public Shared Sub Invoke(panels As DevExpress.XtraBars.BarCollection(Of DevExpress.XtraBars.Docking.DockPanel), values As DevExpress.XtraBars.Docking.DockPanel())
        panels.AddRange(values)
    End Sub
End Class
