Friend NotInheritable Class ProtectedHolder56
    Public Shared Function Invoke(item As DevExpress.XtraBars.BarItem) As String
        Return item.Caption
    End Function
End Class
