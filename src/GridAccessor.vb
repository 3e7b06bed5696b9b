Friend NotInheritable Class GridAccessor
    Public Shared Function Invoke(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Views.Base.BaseView
        Return grid.MainView
    End Function
End Class
