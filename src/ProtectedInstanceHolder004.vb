Friend NotInheritable Class ProtectedInstanceHolder004
    Public Shared Sub Invoke(items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection, values As Object())
        items.AddRange(values)
    End Sub
End Class
