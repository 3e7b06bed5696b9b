Friend NotInheritable Class RulerScales
    Public Shared Sub Invoke(row As DevExpress.XtraVerticalGrid.Rows.BaseRow, value As Boolean)
        row.Visible = value
    End Sub
End Class
