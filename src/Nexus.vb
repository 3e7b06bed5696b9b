Friend NotInheritable Class Nexus
    Public Shared Function Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl) As DevExpress.XtraVerticalGrid.Rows.BaseRow
        Return grid.FocusedRow
    End Function
    Public Shared Function Execute(grid As DevExpress.XtraVerticalGrid.VGridControl) As DevExpress.XtraVerticalGrid.Rows.BaseRow
        Return grid.FocusedRow
    End Function
End Class
