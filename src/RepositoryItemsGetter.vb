Friend NotInheritable Class RepositoryItemsGetter
    Public Shared Function Apply(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Return grid.RepositoryItems
    End Function
    Public Shared Function Invoke(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Return grid.RepositoryItems
    End Function
End Class
