Friend NotInheritable Class GridAccessor
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Base.BaseView) As DevExpress.XtraGrid.GridControl
        Return view.GridControl
    End Function
End Class
