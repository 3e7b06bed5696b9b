Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class TypeHolder46
    Friend Shared Sub Invoke(options As GridOptionsView, value As Boolean)
        options.ColumnAutoWidth = value
    End Sub
End Class
