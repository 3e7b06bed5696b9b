Imports DevExpress.XtraBars.Ribbon

Friend NotInheritable Class TypeHolder12
    Friend Shared Sub BeginUpdate(menu As RadialMenu)
        menu.BeginUpdate()
    End Sub
End Class
