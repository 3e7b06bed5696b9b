Friend NotInheritable Class QuartzHolder
    Public Shared Function Invoke(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function IsMissing(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function IsEmpty(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function Run(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function Check(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function Evaluate(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function Execute(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function IsBusy(value As Object) As Boolean
        Return IsNothing(value)
    End Function
    Public Shared Function IsReady(value As Object) As Boolean
        Return IsNothing(value)
    End Function
End Class
