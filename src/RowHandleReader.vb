Friend NotInheritable Class RowHandleReader
    Public Shared Function GetFocusedRowHandle(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
