Friend NotInheritable Class RepositoryItemArrayFactory
    Public Shared Function CreateRepositoryItems(length As Integer) As DevExpress.XtraEditors.Repository.RepositoryItem()
        Return New DevExpress.XtraEditors.Repository.RepositoryItem(length - 1) {}
    End Function
End Class
