Friend NotInheritable Class ContentBinder
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarCheckItem, value As Boolean)
        item.Checked = value
    End Sub
End Class
