Imports DevExpress.XtraBars

Friend NotInheritable Class Talon
    Friend Shared Sub Apply(item As BarItem, tag As String)
        item.Tag = tag
    End Sub
    Friend Shared Sub SetTag(item As BarItem, tag As String)
        item.Tag = tag
    End Sub
End Class
