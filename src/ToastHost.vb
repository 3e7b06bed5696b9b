Imports DevExpress.XtraBars

Friend NotInheritable Class ToastHost
    Friend Shared Sub Apply(manager As BarManager, maxItemId As Integer)
        manager.MaxItemId = maxItemId
    End Sub
End Class
