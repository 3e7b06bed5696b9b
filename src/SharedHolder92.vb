Imports DevExpress.XtraBars

Friend NotInheritable Class SharedHolder92
    Friend Shared Sub Apply(manager As BarManager, form As Control)
        manager.Form = form
    End Sub
End Class
