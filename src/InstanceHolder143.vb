Friend NotInheritable Class InstanceHolder143
    Public Shared Function Create() As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Return New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
    End Function
    Public Shared Function c8a1ec3a5ce87197b4fd0b30211f1ec4e() As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Return New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
    End Function
End Class
