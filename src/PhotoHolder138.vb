Friend NotInheritable Class PhotoHolder138
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, value As Boolean)
        column.Visible = value
    End Sub
End Class
