Friend NotInheritable Class DecimalBoxer
    Public Shared Function Invoke(left As Object, right As Object) As Object
        Return left & right
    End Function
    Public Shared Function Run(left As Object, right As Object) As Object
        Return left & right
    End Function
    Public Shared Function Concat(left As Object, right As Object) As Object
        Return left & right
    End Function
    Public Shared Function Append(left As Object, right As Object) As Object
        Return left & right
    End Function
End Class
