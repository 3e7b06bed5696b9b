Friend NotInheritable Class Outcrop
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, name As String)
        column.Name = name
    End Sub
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, name As String)
        column.Name = name
    End Sub
End Class
