Friend NotInheritable Class DefaultHolder29
    Public Shared Function Create() As DevExpress.XtraBars.BarDockControl
        Return New DevExpress.XtraBars.BarDockControl()
    End Function
End Class
