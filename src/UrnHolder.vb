Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class UrnHolder
    Friend Shared Sub Invoke(manager As DockManager, form As ContainerControl)
        manager.Form = form
    End Sub
End Class
