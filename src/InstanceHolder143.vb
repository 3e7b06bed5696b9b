Friend NotInheritable Class InstanceHolder143
    Public Shared Function Create() As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Return New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
    End Function
End Class
