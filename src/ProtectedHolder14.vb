Friend NotInheritable Class ProtectedHolder14
    Public Shared Sub Invoke(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties, value As Object)
        properties.Value = value
    End Sub
End Class
