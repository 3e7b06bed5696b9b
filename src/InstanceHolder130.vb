Friend NotInheritable Class InstanceHolder130
    Public Shared Function Apply(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.XtraGrid.GridSummaryItemCollection
        Return column.Summary
    End Function
    Public Shared Function Invoke(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.XtraGrid.GridSummaryItemCollection
        Return column.Summary
    End Function
End Class
