Friend NotInheritable Class InstanceHolder63
    Public Shared Function Invoke(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties) As Object
        Return properties.Value
    End Function
    Public Shared Function InvokeInstance(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties) As Object
        Return properties.Value
    End Function
    Public Shared Function GetValue(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties) As Object
        Return properties.Value
    End Function
    Public Shared Function Resolve(properties As DevExpress.XtraVerticalGrid.Rows.RowProperties) As Object
        Return properties.Value
    End Function
End Class
