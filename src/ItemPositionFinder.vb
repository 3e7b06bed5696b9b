Friend NotInheritable Class ItemPositionFinder
    Public Shared Function IndexOf(items As DevExpress.XtraBars.BarItems, item As DevExpress.XtraBars.BarItem) As Integer
        Return items.IndexOf(item)
    End Function
End Class
