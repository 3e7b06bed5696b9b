Friend NotInheritable Class FilterChains
    Public Shared Function Invoke(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Views.Base.BaseView
        Return grid.MainView
    End Function
    Public Shared Function GetView(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Views.Base.BaseView
        Return grid.MainView
    End Function
    Public Shared Function GetMainView(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Views.Base.BaseView
        Return grid.MainView
    End Function
End Class
