Friend NotInheritable Class BarButtonItemCaster2
    Public Shared Function ToBarButtonItem(value As Object) As DevExpress.XtraBars.BarButtonItem
        Return DirectCast(value, DevExpress.XtraBars.BarButtonItem)
    End Function
End Class
