Friend NotInheritable Class RegionHost
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, fieldName As String)
        column.FieldName = fieldName
    End Sub
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, fieldName As String)
        column.FieldName = fieldName
    End Sub
End Class
