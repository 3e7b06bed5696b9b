Friend NotInheritable Class ColumnVisibility
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.AllowEdit = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.AllowEdit = value
    End Sub
End Class
