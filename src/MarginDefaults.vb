Friend NotInheritable Class MarginDefaults
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ColumnAutoWidth = value
    End Sub
End Class
