Friend NotInheritable Class LockHost
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsSelection, value As Boolean)
        options.EnableAppearanceHideSelection = value
    End Sub
End Class
