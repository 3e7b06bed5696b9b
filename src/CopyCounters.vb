Friend NotInheritable Class CopyCounters
    Public Shared Sub Invoke(columns As DevExpress.XtraGrid.Columns.GridColumnCollection, items As DevExpress.XtraGrid.Columns.GridColumn())
        columns.AddRange(items)
    End Sub
    Public Shared Sub Apply(columns As DevExpress.XtraGrid.Columns.GridColumnCollection, items As DevExpress.XtraGrid.Columns.GridColumn())
        columns.AddRange(items)
    End Sub
End Class
