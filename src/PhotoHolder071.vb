Friend NotInheritable Class PhotoHolder071
    Public Shared Sub SetDescription(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem, description As String)
        item.Description = description
    End Sub
End Class
