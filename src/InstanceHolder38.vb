Friend NotInheritable Class InstanceHolder38
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsSelection, value As Boolean)
        options.EnableAppearanceFocusedCell = value
    End Sub
End Class
