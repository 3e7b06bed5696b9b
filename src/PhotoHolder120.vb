Friend NotInheritable Class PhotoHolder120
    Public Shared Function Invoke(e As DevExpress.XtraBars.ItemClickEventArgs) As DevExpress.XtraBars.BarItem
        Return e.Item
    End Function
End Class
