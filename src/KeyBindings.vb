Friend NotInheritable Class KeyBindings
    Public Shared Function InvokeInstance(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties) As Boolean
        Return properties.ReadOnly
    End Function
End Class
