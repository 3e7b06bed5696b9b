Imports DevExpress.XtraBars

Friend NotInheritable Class SharedInstanceHolder051
    Friend Shared Sub AddItemClick(item As BarItem, handler As ItemClickEventHandler)
        AddHandler item.ItemClick, handler
    End Sub
End Class
