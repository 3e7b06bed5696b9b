Friend NotInheritable Class GridDataLoader
    Public Shared Function Load(view As DevExpress.XtraGrid.Views.Base.ColumnView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
