Friend NotInheritable Class ScopeStacks
    Friend Shared Function Invoke() As AppDomain
        Return AppDomain.CurrentDomain
    End Function
End Class
