Friend NotInheritable Class JadeHolder
    Public Shared Function GetValue(value As Integer?) As Integer
        Return value.Value
    End Function
End Class
