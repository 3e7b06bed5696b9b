' Stands in for DevExpress.XtraBars.BarItemImageOptions (DevExpress).
Namespace DevExpress.XtraBars
    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class
End Namespace
