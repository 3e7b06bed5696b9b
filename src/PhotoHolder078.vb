Friend NotInheritable Class PhotoHolder078
    Public Shared Sub Invoke(row As DevExpress.XtraVerticalGrid.Rows.BaseRow, value As Object)
        row.Tag = value
    End Sub
End Class
