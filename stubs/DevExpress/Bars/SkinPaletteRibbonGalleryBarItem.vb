' Stands in for DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem (DevExpress); palettes are not drawn here.
Namespace DevExpress.XtraBars
    Public Class SkinPaletteRibbonGalleryBarItem
        Inherits RibbonGalleryBarItem
    End Class
End Namespace
