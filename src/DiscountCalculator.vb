Friend NotInheritable Class DiscountCalculator
    Public Shared Function Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl) As Integer
        Return grid.RowHeaderWidth
    End Function
    Public Shared Function Execute(grid As DevExpress.XtraVerticalGrid.VGridControl) As Integer
        Return grid.RowHeaderWidth
    End Function
End Class
