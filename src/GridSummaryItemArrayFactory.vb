Friend NotInheritable Class GridSummaryItemArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraGrid.GridSummaryItem()
        Return New DevExpress.XtraGrid.GridSummaryItem(length - 1) {}
    End Function
End Class
