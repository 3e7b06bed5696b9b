Friend NotInheritable Class ListPopulator
    Public Shared Sub Apply(items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection, item As Object)
        items.Add(item)
    End Sub
    Public Shared Sub AddItem(items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection, item As Object)
        items.Add(item)
    End Sub
    Public Shared Sub Invoke(items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection, item As Object)
        items.Add(item)
    End Sub
End Class
