Friend NotInheritable Class GroupKeys
    Public Shared Function Create() As DevExpress.XtraBars.BarButtonItem
        Return New DevExpress.XtraBars.BarButtonItem()
    End Function
End Class
