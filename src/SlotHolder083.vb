Imports DevExpress.XtraBars

Friend NotInheritable Class SlotHolder083
    Friend Shared Sub AddToSubItem(parent As BarSubItem, item As BarItem)
        parent.AddItem(item)
    End Sub
End Class
