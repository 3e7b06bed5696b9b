Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SharedInstanceHolder068
    Friend Shared Sub Apply(options As GridOptionsSelection, value As Boolean)
        options.EnableAppearanceFocusedCell = value
    End Sub
    Friend Shared Sub Invoke(options As GridOptionsSelection, value As Boolean)
        options.EnableAppearanceFocusedCell = value
    End Sub
End Class
