Imports DevExpress.XtraBars

Friend NotInheritable Class TypeHolder37
    Friend Shared Function Apply(manager As BarManager) As BarDockControls
        Return manager.DockControls
    End Function
End Class
