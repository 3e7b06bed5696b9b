Friend NotInheritable Class CameraHost
    Public Shared Sub Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub SetSource(grid As DevExpress.XtraVerticalGrid.VGridControl, source As Object)
        grid.DataSource = source
    End Sub
End Class
