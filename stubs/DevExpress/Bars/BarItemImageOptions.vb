' Stands in for DevExpress.XtraBars.BarItemImageOptions (DevExpress).
Namespace DevExpress.XtraBars
    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SvgImage As Object
    End Class
End Namespace
