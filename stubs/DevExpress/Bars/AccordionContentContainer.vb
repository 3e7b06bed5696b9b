' Stands in for DevExpress.XtraBars.Navigation.AccordionContentContainer (DevExpress): shown under its element while expanded.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionContentContainer
        Inherits Panel
    End Class
End Namespace
