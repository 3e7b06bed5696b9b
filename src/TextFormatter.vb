Friend NotInheritable Class TextFormatter
    Friend Shared Function Apply(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function [Call](first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Combine(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Concat(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Execute(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Invoke(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Join(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function JoinPath(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Map(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Run(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
    Friend Shared Function Format(first As String, second As String, third As String) As String
        Return String.Concat(first, second, third)
    End Function
End Class
