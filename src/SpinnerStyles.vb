Imports DevExpress.XtraEditors.Controls

Friend NotInheritable Class SpinnerStyles
    Friend Shared Function CreateItem() As CheckedListBoxItem
        Return New CheckedListBoxItem()
    End Function
End Class
