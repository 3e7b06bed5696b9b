Friend NotInheritable Class ProtectedInstanceHolder055
    Public Shared Sub SetCaption(item As DevExpress.XtraBars.BarItem, caption As String)
        item.Caption = caption
    End Sub
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, caption As String)
        item.Caption = caption
    End Sub
End Class
