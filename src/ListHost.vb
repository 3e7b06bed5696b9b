Friend NotInheritable Class ListHost
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
        column.Tag = value
    End Sub
End Class
