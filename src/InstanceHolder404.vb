Friend NotInheritable Class InstanceHolder404
    Public Shared Sub Apply(items As DevExpress.XtraGrid.GridSummaryItemCollection, values As DevExpress.XtraGrid.GridSummaryItem())
        items.AddRange(values)
    End Sub
    Public Shared Sub Invoke(items As DevExpress.XtraGrid.GridSummaryItemCollection, values As DevExpress.XtraGrid.GridSummaryItem())
        items.AddRange(values)
    End Sub
End Class
