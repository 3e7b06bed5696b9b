Friend NotInheritable Class BarItemArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraBars.BarItem()
        Return New DevExpress.XtraBars.BarItem(length - 1) {}
    End Function
End Class
