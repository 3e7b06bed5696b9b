Friend NotInheritable Class RowHandleHolder
    Public Shared Function Read(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.FocusedRowHandle
    End Function
End Class
