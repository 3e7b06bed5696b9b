Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SharedHolder80
    Friend Shared Function Create(container As System.ComponentModel.IContainer) As DockManager
        Return New DockManager(container)
    End Function
End Class
