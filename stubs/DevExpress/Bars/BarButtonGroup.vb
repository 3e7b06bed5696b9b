' Stands in for DevExpress.XtraBars.BarButtonGroup (DevExpress): a row of items, shown as a sub-menu.
Namespace DevExpress.XtraBars
    Public Class BarButtonGroup
        Inherits BarSubItem
    End Class
End Namespace
