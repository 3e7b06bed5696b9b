Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class UndoStacks
    Friend Shared Sub Add(items As CheckedListBoxItemCollection, item As CheckedListBoxItem)
        items.Add(item)
    End Sub
End Class
