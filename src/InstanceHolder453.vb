Friend NotInheritable Class InstanceHolder453
    Public Shared Sub SetSource(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, source As Object)
        properties.DataSource = source
    End Sub
    Public Shared Sub Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, source As Object)
        properties.DataSource = source
    End Sub
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, source As Object)
        properties.DataSource = source
    End Sub
    Public Shared Sub Bind(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, source As Object)
        properties.DataSource = source
    End Sub
End Class
