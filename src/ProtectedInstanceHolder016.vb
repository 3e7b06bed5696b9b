Friend NotInheritable Class ProtectedInstanceHolder016
    Public Shared Sub Apply(column As DevExpress.XtraGrid.Columns.GridColumn, edit As DevExpress.XtraEditors.Repository.RepositoryItem)
        column.ColumnEdit = edit
    End Sub
    Public Shared Sub Invoke(column As DevExpress.XtraGrid.Columns.GridColumn, edit As DevExpress.XtraEditors.Repository.RepositoryItem)
        column.ColumnEdit = edit
    End Sub
End Class
