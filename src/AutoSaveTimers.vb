Friend NotInheritable Class AutoSaveTimers
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, id As Integer)
        item.Id = id
    End Sub
End Class
