Imports DevExpress.XtraVerticalGrid

Friend NotInheritable Class SlotHolder018
    Friend Shared Sub Invoke(grid As VGridControl, width As Integer)
        grid.RowHeaderWidth = width
    End Sub
End Class
