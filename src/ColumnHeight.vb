Friend NotInheritable Class ColumnHeight
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
        column.Width = value
    End Sub
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, value As Integer)
        column.Width = value
    End Sub
End Class
