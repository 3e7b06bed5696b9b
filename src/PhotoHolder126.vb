Friend NotInheritable Class PhotoHolder126
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.AllowFocus = value
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Columns.OptionsColumn, value As Boolean)
        options.AllowFocus = value
    End Sub
End Class
