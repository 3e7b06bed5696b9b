Friend NotInheritable Class BarSubItemCaster
    Public Shared Function ToBarSubItem(value As Object) As DevExpress.XtraBars.BarSubItem
        Return DirectCast(value, DevExpress.XtraBars.BarSubItem)
    End Function
End Class
