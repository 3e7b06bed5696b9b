Friend NotInheritable Class MenuItemCounter
    Public Shared Function GetCount(menu As DevExpress.XtraBars.PopupMenu) As Integer
        Return menu.ItemLinks.Count
    End Function
End Class
