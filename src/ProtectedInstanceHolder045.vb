Friend NotInheritable Class ProtectedInstanceHolder045
    Public Shared Function Invoke(e As DevExpress.XtraBars.ListItemClickEventArgs) As Integer
        Return e.Index
    End Function
End Class
