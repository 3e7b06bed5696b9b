Friend NotInheritable Class JobHost
    Public Shared Sub Invoke(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
    Public Shared Sub Invoke(row As DevExpress.XtraVerticalGrid.Rows.BaseRow, value As Boolean)
        row.Enabled = value
    End Sub
End Class
