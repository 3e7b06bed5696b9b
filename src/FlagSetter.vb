Friend NotInheritable Class FlagSetter
    Public Shared Sub Invoke(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties, value As Boolean)
        properties.ReadOnly = value
    End Sub
End Class
