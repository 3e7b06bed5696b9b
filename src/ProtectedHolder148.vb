Friend NotInheritable Class ProtectedHolder148
    Public Shared Function Apply(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Repository.ViewRepositoryCollection
        Return grid.ViewCollection
    End Function
    Public Shared Function Invoke(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Repository.ViewRepositoryCollection
        Return grid.ViewCollection
    End Function
End Class
