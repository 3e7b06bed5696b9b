Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder86
    Friend Shared Function Apply(grid As GridControl) As BaseView
        Return grid.MainView
    End Function
    Friend Shared Function GetView(grid As GridControl) As BaseView
        Return grid.MainView
    End Function
End Class
