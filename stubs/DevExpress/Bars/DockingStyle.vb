' Stands in for DevExpress.XtraBars.Docking.DockingStyle (DevExpress).
Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum
End Namespace
