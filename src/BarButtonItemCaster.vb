Friend NotInheritable Class BarButtonItemCaster
    Public Shared Function [TryCast](value As Object) As DevExpress.XtraBars.BarButtonItem
        Return TryCast(value, DevExpress.XtraBars.BarButtonItem)
    End Function
End Class
