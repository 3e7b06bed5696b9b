' Stands in for DevExpress.XtraBars.Navigation.ElementStyle (DevExpress).
Namespace DevExpress.XtraBars.Navigation
    Public Enum ElementStyle
        Group
        Item
    End Enum
End Namespace
