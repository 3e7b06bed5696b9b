Friend NotInheritable Class FocusedRowReader
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Base.ColumnView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
