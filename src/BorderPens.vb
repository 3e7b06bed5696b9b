Friend NotInheritable Class BorderPens
    Public Shared Function GetControl(view As DevExpress.XtraGrid.Views.Base.BaseView) As DevExpress.XtraGrid.GridControl
        Return view.GridControl
    End Function
    Public Shared Function GetGridControl(view As DevExpress.XtraGrid.Views.Base.BaseView) As DevExpress.XtraGrid.GridControl
        Return view.GridControl
    End Function
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Base.BaseView) As DevExpress.XtraGrid.GridControl
        Return view.GridControl
    End Function
End Class
