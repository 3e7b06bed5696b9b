Friend NotInheritable Class Cobalt
    Public Shared Function Join(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function JoinAll(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Invoke(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Concat(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function ConcatAll(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Apply(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Combine(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Run(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Map(parts As String()) As String
        Return String.Concat(parts)
    End Function
    Public Shared Function Build(parts As String()) As String
        Return String.Concat(parts)
    End Function
End Class
