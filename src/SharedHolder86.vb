Imports DevExpress.XtraVerticalGrid

Friend NotInheritable Class SharedHolder86
    Friend Shared Function Apply(grid As VGridControl) As VGridOptionsBehavior
        Return grid.OptionsBehavior
    End Function
    Friend Shared Function GetOptionsBehavior(grid As VGridControl) As VGridOptionsBehavior
        Return grid.OptionsBehavior
    End Function
End Class
