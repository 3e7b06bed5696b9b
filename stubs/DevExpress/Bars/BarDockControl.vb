' Stands in for DevExpress.XtraBars.BarDockControl (DevExpress): an edge strip of a BarManager's form.
Namespace DevExpress.XtraBars
    Public Class BarDockControl
        Inherits Control

        Public Property Manager As BarManager
    End Class

    Public Class BarDockControls
        Inherits BarCollection(Of BarDockControl)
    End Class
End Namespace
