Friend NotInheritable Class InstanceHolder632
    Public Shared Sub Apply(view As DevExpress.XtraGrid.Views.Base.BaseView, grid As DevExpress.XtraGrid.GridControl)
        view.GridControl = grid
    End Sub
    Public Shared Sub Invoke(view As DevExpress.XtraGrid.Views.Base.BaseView, grid As DevExpress.XtraGrid.GridControl)
        view.GridControl = grid
    End Sub
End Class
