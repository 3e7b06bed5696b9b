Friend NotInheritable Class InstanceHolder024
    Public Shared Function GetItem(items As DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection, index As Integer) As DevExpress.XtraEditors.Controls.CheckedListBoxItem
        Return items(index)
    End Function
    Public Shared Function Run(items As DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection, index As Integer) As DevExpress.XtraEditors.Controls.CheckedListBoxItem
        Return items(index)
    End Function
    Public Shared Function Find(items As DevExpress.XtraEditors.Controls.ListBoxItemCollection, value As Object) As Integer
        Return items.IndexOf(value)
    End Function
End Class
