Friend NotInheritable Class RowFinder
    Public Shared Function Invoke(columns As DevExpress.XtraGrid.Columns.GridColumnCollection, column As DevExpress.XtraGrid.Columns.GridColumn) As Integer
        Return columns.IndexOf(column)
    End Function
End Class
