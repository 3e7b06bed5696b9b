Friend NotInheritable Class ProtectedHolder107
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarEditItem, width As Integer)
        item.EditWidth = width
    End Sub
End Class
