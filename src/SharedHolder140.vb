Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder140
    Friend Shared Sub Apply(grid As GridControl, view As BaseView)
        grid.MainView = view
    End Sub
    Friend Shared Sub Execute(grid As GridControl, view As BaseView)
        grid.MainView = view
    End Sub
    Friend Shared Sub Invoke(grid As GridControl, view As BaseView)
        grid.MainView = view
    End Sub
End Class
