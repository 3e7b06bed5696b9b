Friend NotInheritable Class PhotoHolder018
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsSelection, value As Boolean)
        options.MultiSelect = value
    End Sub
End Class
