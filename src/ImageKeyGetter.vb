Friend NotInheritable Class ImageKeyGetter
    Public Shared Function GetImageOptions(item As DevExpress.XtraBars.BarItem) As DevExpress.XtraBars.BarItemImageOptions
        Return item.ImageOptions
    End Function
    Public Shared Function Apply(item As DevExpress.XtraBars.BarItem) As DevExpress.XtraBars.BarItemImageOptions
        Return item.ImageOptions
    End Function
End Class
