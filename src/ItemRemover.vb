Friend NotInheritable Class ItemRemover
    Public Shared Sub Invoke(item As DevExpress.XtraBars.BarItem)
        item.Dispose()
    End Sub
End Class
