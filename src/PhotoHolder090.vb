Friend NotInheritable Class PhotoHolder090
    Public Shared Sub Apply(control As DevExpress.XtraBars.BarDockControl, manager As DevExpress.XtraBars.BarManager)
        control.Manager = manager
    End Sub
End Class
