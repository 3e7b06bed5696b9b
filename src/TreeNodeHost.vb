Imports DevExpress.XtraBars.Ribbon

Friend NotInheritable Class TreeNodeHost
    Friend Shared Sub EndUpdate(menu As RadialMenu)
        menu.EndUpdate()
    End Sub
End Class
