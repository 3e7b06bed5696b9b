Imports DevExpress.XtraBars

Friend NotInheritable Class TypeHolder18
    Friend Shared Sub Apply(menu As PopupMenu, name As String)
        menu.Name = name
    End Sub
End Class
