Friend NotInheritable Class IngotHolder
    Public Shared Sub Apply(control As DevExpress.XtraBars.BarDockControl, size As Size)
        control.Size = size
    End Sub
End Class
