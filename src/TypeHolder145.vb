Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class TypeHolder145
    Friend Shared Sub SetValue(item As CheckedListBoxItem, description As String)
        item.Description = description
    End Sub
End Class
