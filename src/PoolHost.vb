Friend NotInheritable Class PoolHost
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, value As Boolean)
        item.Enabled = value
    End Sub
End Class
