' Stands in for DevExpress.XtraBars.BarButtonStyle (DevExpress).
Namespace DevExpress.XtraBars
    Public Enum BarButtonStyle
        [Default]
        DropDown
        Check
        CheckDropDown
    End Enum
End Namespace
