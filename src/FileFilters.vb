Friend NotInheritable Class FileFilters
    Public Shared Function Invoke(manager As DevExpress.XtraBars.Docking.DockManager) As Specialized.StringCollection
        Return manager.TopZIndexControls
    End Function
End Class
