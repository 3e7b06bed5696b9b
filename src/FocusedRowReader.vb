Friend NotInheritable Class FocusedRowReader
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
