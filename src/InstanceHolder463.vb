Friend NotInheritable Class InstanceHolder463
    Public Shared Sub EndItemsUpdate(manager As DevExpress.XtraBars.BarManager)
        manager.EndUpdate()
    End Sub
End Class
