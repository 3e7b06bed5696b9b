Friend NotInheritable Class AuthPolicies
    Public Shared Sub Invoke(manager As DevExpress.XtraBars.Docking.DockManager, path As String)
        manager.RestoreLayoutFromXml(path)
    End Sub
End Class
