Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class UriFactory
    Friend Shared Function GetItems(list As CheckedListBoxControl) As CheckedListBoxItemCollection
        Return list.Items
    End Function
    Friend Shared Function Invoke(list As CheckedListBoxControl) As CheckedListBoxItemCollection
        Return list.Items
    End Function
    Friend Shared Function GetItems(list As ListBoxControl) As ListBoxItemCollection
        Return list.Items
    End Function
End Class
