Friend NotInheritable Class HelpHost
    Public Shared Sub Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl, row As DevExpress.XtraVerticalGrid.Rows.BaseRow, recordIndex As Integer, value As Object)
        grid.SetCellValue(row, recordIndex, value)
    End Sub
    Public Shared Sub c10979748b38de911641157d6c7fb43f4(grid As DevExpress.XtraVerticalGrid.VGridControl, row As DevExpress.XtraVerticalGrid.Rows.BaseRow, recordIndex As Integer, value As Object)
        grid.SetCellValue(row, recordIndex, value)
    End Sub
End Class
