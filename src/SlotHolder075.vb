Imports DevExpress.XtraBars

Friend NotInheritable Class SlotHolder075
    Friend Shared Sub Apply(item As BarItem, visibility As BarItemVisibility)
        item.Visibility = visibility
    End Sub
End Class
