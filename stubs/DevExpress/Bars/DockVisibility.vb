' Stands in for DevExpress.XtraBars.Docking.DockVisibility (DevExpress).
Namespace DevExpress.XtraBars.Docking
    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum
End Namespace
