Friend NotInheritable Class InstanceHolder94
    Public Shared Sub Apply(item As DevExpress.XtraEditors.Repository.RepositoryItem, name As String)
        item.Name = name
    End Sub
    Public Shared Sub Invoke(item As DevExpress.XtraEditors.Repository.RepositoryItem, name As String)
        item.Name = name
    End Sub
End Class
