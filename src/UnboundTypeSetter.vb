Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class UnboundTypeSetter
    Friend Shared Sub Apply(column As GridColumn, unboundType As UnboundColumnType)
        column.UnboundType = unboundType
    End Sub
    Friend Shared Sub Invoke(column As GridColumn, unboundType As UnboundColumnType)
        column.UnboundType = unboundType
    End Sub
End Class
