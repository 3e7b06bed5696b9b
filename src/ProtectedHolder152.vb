Friend NotInheritable Class ProtectedHolder152
    Public Shared Function Invoke(manager As DevExpress.XtraBars.Docking.DockManager) As DevExpress.XtraBars.BarCollection(Of DevExpress.XtraBars.Docking.DockPanel)
        Return manager.RootPanels
    End Function
End Class
