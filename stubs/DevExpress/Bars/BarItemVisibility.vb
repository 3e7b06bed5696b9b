' Stands in for DevExpress.XtraBars.BarItemVisibility (DevExpress).
Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum
End Namespace
