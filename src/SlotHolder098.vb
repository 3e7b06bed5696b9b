Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Repository

Friend NotInheritable Class SlotHolder098
    Friend Shared Function Invoke(grid As GridControl) As ViewRepositoryCollection
        Return grid.Views
    End Function
End Class
