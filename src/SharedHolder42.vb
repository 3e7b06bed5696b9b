Imports DevExpress.XtraBars

Friend NotInheritable Class SharedHolder42
    Friend Shared Sub BeginUpdate(manager As BarManager)
        manager.BeginUpdate()
    End Sub
End Class
