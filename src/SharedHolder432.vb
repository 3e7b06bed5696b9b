Friend NotInheritable Class SharedHolder432
    Friend Shared Function Apply(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Combine(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Concat(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Concat4(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Execute(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Invoke(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Join(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function JoinText(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Map(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
    Friend Shared Function Run(first As String, second As String, third As String, fourth As String) As String
        Return String.Concat(first, second, third, fourth)
    End Function
End Class
