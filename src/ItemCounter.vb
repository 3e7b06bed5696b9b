Friend NotInheritable Class ItemCounter
    Public Shared Function Count(menu As DevExpress.XtraBars.PopupMenu) As Integer
        Return menu.ItemLinks.Count
    End Function
End Class
