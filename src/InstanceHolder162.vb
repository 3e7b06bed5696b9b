Friend NotInheritable Class InstanceHolder162
    Public Shared Function Concat(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Invoke(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Join(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Combine(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Append(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function ConcatObject(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Map(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Apply(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Execute(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function Run(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
    Public Shared Function GetValue(left As Object, right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
End Class
