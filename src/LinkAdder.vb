Friend NotInheritable Class LinkAdder
    Public Shared Sub AddLink(menu As DevExpress.XtraBars.PopupMenu, item As DevExpress.XtraBars.BarItem)
        menu.AddItem(item)
    End Sub
End Class
