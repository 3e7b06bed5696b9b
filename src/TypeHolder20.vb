Friend NotInheritable Class TypeHolder20
    Friend Shared Sub Invoke(target As Object, dataSource As Object)
        target.DataSource = dataSource
    End Sub
End Class
