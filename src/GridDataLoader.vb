Friend NotInheritable Class GridDataLoader
    Public Shared Function GetFocusedRowHandle(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
