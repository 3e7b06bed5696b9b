Friend NotInheritable Class PhotoHolder073
    Public Shared Function Invoke(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function AsBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function Map(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function [Call](value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function ToBool(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function ToFlag(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function Run(value As Object) As Boolean
        Return CBool(value)
    End Function
    Public Shared Function ToBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function
End Class
