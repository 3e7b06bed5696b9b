' Stands in for DevExpress.XtraBars.SkinRibbonGalleryBarItem (DevExpress); skins are not drawn here.
Namespace DevExpress.XtraBars
    Public Class SkinRibbonGalleryBarItem
        Inherits RibbonGalleryBarItem
    End Class
End Namespace
