Friend NotInheritable Class InstanceHolder015
    Public Shared Function CreateSubItem() As DevExpress.XtraBars.BarSubItem
        Return New DevExpress.XtraBars.BarSubItem()
    End Function
    Public Shared Function Create() As DevExpress.XtraBars.BarSubItem
        Return New DevExpress.XtraBars.BarSubItem()
    End Function
End Class
