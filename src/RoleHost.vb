Friend NotInheritable Class RoleHost
    Public Shared Function Run(text As String) As Integer
        Return CInt(text)
    End Function
End Class
