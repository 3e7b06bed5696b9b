Friend NotInheritable Class ProtectedHolder114
    Public Shared Sub SetName(item As DevExpress.XtraBars.BarItem, name As String)
        item.Name = name
    End Sub
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, name As String)
        item.Name = name
    End Sub
End Class
