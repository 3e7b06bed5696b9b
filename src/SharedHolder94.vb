Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedHolder94
    Friend Shared Sub Apply(collection As RepositoryItemCollection, items As RepositoryItem())
        collection.AddRange(items)
    End Sub
    Friend Shared Sub Invoke(collection As RepositoryItemCollection, items As RepositoryItem())
        collection.AddRange(items)
    End Sub
End Class
