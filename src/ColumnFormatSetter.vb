Friend NotInheritable Class ColumnFormatSetter
    Public Shared Sub Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, member As String)
        properties.DisplayMember = member
    End Sub
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase, member As String)
        properties.DisplayMember = member
    End Sub
End Class
