Imports DevExpress.XtraBars.Docking

Friend NotInheritable Class SlotHolder005
    Friend Shared Sub Execute(manager As DockManager, path As String)
        manager.SaveLayoutToXml(path)
    End Sub
End Class
