' Stands in for DevExpress.XtraBars.Docking.Helpers.ResizeDirection (DevExpress).
Namespace DevExpress.XtraBars.Docking.Helpers
    <Flags>
    Public Enum ResizeDirection
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum
End Namespace
