Friend NotInheritable Class PhotoHolder074
    Public Shared Function GetName(item As DevExpress.XtraBars.BarItem) As String
        Return item.Name
    End Function
    Public Shared Function Invoke(item As DevExpress.XtraBars.BarItem) As String
        Return item.Name
    End Function
End Class
