Friend NotInheritable Class ColumnFlagSetter
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
        column.VisibleIndex = value
    End Sub
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
        column.VisibleIndex = value
    End Sub
End Class
