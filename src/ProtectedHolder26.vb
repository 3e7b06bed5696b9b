Friend NotInheritable Class ProtectedHolder26
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, caption As String)
        item.Caption = caption
    End Sub
    Public Shared Sub SetImageName(item As DevExpress.XtraBars.BarItem, caption As String)
        item.Caption = caption
    End Sub
End Class
