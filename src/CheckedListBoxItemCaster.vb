Friend NotInheritable Class CheckedListBoxItemCaster
    Public Shared Function ToCheckedListBoxItem(value As Object) As DevExpress.XtraEditors.Controls.CheckedListBoxItem
        Return DirectCast(value, DevExpress.XtraEditors.Controls.CheckedListBoxItem)
    End Function
End Class
