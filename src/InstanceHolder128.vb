Friend NotInheritable Class InstanceHolder128
    Public Shared Function Apply(value As Object) As String
        Return value.ToString()
    End Function
    Public Shared Function FormatValue(value As Object) As String
        Return value.ToString()
    End Function
    Public Shared Function Resolve(value As Object) As String
        Return value.ToString()
    End Function
    Public Shared Function Describe(value As Object) As String
        Return value.ToString()
    End Function
End Class
