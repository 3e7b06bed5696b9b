Imports DevExpress.XtraBars

Friend NotInheritable Class TypeHolder29
    Friend Shared Sub Apply(controls As BarDockControls, control As BarDockControl)
        controls.Add(control)
    End Sub
End Class
