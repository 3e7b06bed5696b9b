Friend NotInheritable Class NickelHolder
    Public Shared Function Join2(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Concat(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Join(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Invoke(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Combine(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Map(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function [Call](left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Run(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Apply(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Concat2(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Append(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function JoinText(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
    Public Shared Function Execute(left As String, right As String) As String
        Return String.Concat(left, right)
    End Function
End Class
