' Stands in for DevExpress.XtraBars.BarStaticItem (DevExpress).
Namespace DevExpress.XtraBars
    Public Class BarStaticItem
        Inherits BarItem
    End Class
End Namespace
