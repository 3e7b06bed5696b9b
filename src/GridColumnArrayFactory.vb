Friend NotInheritable Class GridColumnArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraGrid.Columns.GridColumn()
        Return New DevExpress.XtraGrid.Columns.GridColumn(length - 1) {}
    End Function
End Class
