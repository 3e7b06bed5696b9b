Friend NotInheritable Class InstanceHolder052
    Public Shared Function Invoke(left As Object, right As Object) As Object
        Return CompilerServices.Operators.AndObject(left, right)
    End Function
End Class
