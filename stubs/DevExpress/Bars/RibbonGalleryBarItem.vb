' Stands in for DevExpress.XtraBars.RibbonGalleryBarItem (DevExpress).
Namespace DevExpress.XtraBars
    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class
End Namespace
